' Report of the program on the ActiveReports stand-in (stubs/ActiveReports):
' barcode labels four to a row (frmBarcode2's preview of layout 2).
' Its layout is not in the source: a line for each row of frmBarcode2's grid, with its labels.
Public Class rptBarcodeARA44
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    Private Sub rptBarcodeARA44_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Document.Lines.AddRange(frmBarcode2.label_rows(4))
    End Sub
End Class
