' Report of the program on the ActiveReports stand-in (stubs/ActiveReports):
' the product list that frmProduct previews and prints.
' Its layout is not in the source: the headings of frmProduct's shown columns, then a line for each product it lists.
Public Class rptDataProductAR
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    Private Sub rptDataProductAR_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Dim cols = frmProduct.dgvData.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso TypeOf c IsNot DataGridViewButtonColumn).OrderBy(Function(c) c.DisplayIndex).ToList()
        Document.Lines.Add(String.Join("  ", cols.Select(Function(c) c.HeaderText)))
        For Each r As DataGridViewRow In frmProduct.dgvData.Rows
            Document.Lines.Add(String.Join("  ", cols.Select(Function(c) Convert.ToString(r.Cells(c.Index).FormattedValue))))
        Next
    End Sub
End Class
