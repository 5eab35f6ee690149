' Report of the program on the Crystal Reports stand-in (stubs/CrystalReports): the quotation, from dtQu
' (frmQU Bprint: one row per line, with the shop, customer, totals and remarks on each).
Public Class rptQU
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        MyBase.New("dtQu")
    End Sub
End Class
