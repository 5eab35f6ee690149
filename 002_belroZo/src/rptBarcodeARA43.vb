' Report of the program on the ActiveReports stand-in (stubs/ActiveReports):
' barcode labels three to a row (frmBarcode2's preview of layout 1).
' Its layout is not in the source: a line for each row of frmBarcode2's grid, with its labels.
Public Class rptBarcodeARA43
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    Private Sub rptBarcodeARA43_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Document.Lines.AddRange(frmBarcode2.label_rows(3))
    End Sub
End Class
