' Report of the program on the Crystal Reports stand-in (stubs/CrystalReports):
' the product list by type, from dtProductType.
Public Class rptDataProductType
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        MyBase.New("dtProductType")
    End Sub
End Class
