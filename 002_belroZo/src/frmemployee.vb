''' <summary>
''' Employee rights. Each label's text names a right; the main window and the product forms put it
''' into the message shown when the right is refused (MCu2, MCu14, MCu20 = "0").
''' </summary>
Public Class frmemployee

End Class
