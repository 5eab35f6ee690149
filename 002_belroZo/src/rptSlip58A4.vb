' Report of the program on the Crystal Reports stand-in (stubs/CrystalReports):
' the 58 mm receipt slip, from dtSlip58; the parameter ThankYou carries the footer text.
Public Class rptSlip58A4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New()
        MyBase.New("dtSlip58")
    End Sub
End Class
