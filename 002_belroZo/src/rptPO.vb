' Report of the program on the Crystal Reports stand-in (stubs/CrystalReports):
' the purchase order, from dtPO.
Public Class rptPO
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        MyBase.New("dtPO")
    End Sub
End Class
