''' <summary>
''' Dim full-screen background shown behind a dialog (frmMsgBox over frmSale, frmAddProduct); the
''' form in front closes or disposes it.
''' </summary>
Public Class frmBackground

End Class
