''' <summary>
''' Opened only from a menu or button; its screen is not in the source.
''' </summary>
Public Class frmSNTrans

End Class
