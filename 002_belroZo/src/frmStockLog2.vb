''' <summary>
''' Opened only from a menu or button of the first commit; its screen is not in the source.
''' </summary>
Public Class frmStockLog2

End Class
