' Report of the program on the Crystal Reports stand-in (stubs/CrystalReports):
' the stock-in receipt, from dtStockIn (one row a line, the receipt's header and totals on each).
Public Class rptStockIn
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        MyBase.New("dtStockIn")
    End Sub
End Class
