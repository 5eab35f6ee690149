''' <summary>
''' Pieces the document screens share (quotation and purchase order; the sale and stock-in screens take
''' the numbering and the bill's totals): document numbers, the totals of a document's lines, the side
''' product bar and the rounded buttons.
''' </summary>
Public Module ModuleDoc

    ''' <summary>
    ''' A cell or box as a number; empty or non-numeric text counts as 0.
    ''' </summary>
    Public Function num_value(ByVal value As Object) As Double
        If IsNumeric(value) Then Return CDbl(value) Else Return 0
    End Function

    ''' <summary>
    ''' The next number of a document kind: prefix & yyMM- & six digits, one more than the highest
    ''' running number that sql (SELECT MAX(RIGHT(id,6)) FROM table) finds; 000001 when the table
    ''' is empty. The running number does not restart each month.
    ''' </summary>
    Public Function run_doc_id(ByVal Cmd As MySql.Data.MySqlClient.MySqlCommand, ByVal sql As String, ByVal prefix As String) As String
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .CommandText = sql
            Dim max_no As Object = .ExecuteScalar
            Dim run_no As Double = 1
            If Not IsDBNull(max_no) Then run_no = CDbl(max_no) + 1
            Return prefix & Now.Date.ToString("yyMM-", dten) & run_no.ToString("000000")
        End With
    End Function

    ''' <summary>
    ''' Works the totals out from the lines: each line with a numeric quantity gets in sum_col its
    ''' quantity times (price less its per-unit discount); lines without a quantity (detail text)
    ''' are left out. The bill's totals then follow from the lines' sum (cal_bill), with the
    ''' discount of Tdis_rate and dis_type and the VAT rate of Tvat_rate. Returns the lines' sum.
    ''' </summary>
    Public Function cal_doc(ByVal dgv As DataGridView, ByVal price_col As String, ByVal sum_col As String,
                            ByVal Tdis_rate As TextBox, ByVal dis_type As ComboBox, ByVal RvatIn As RadioButton, ByVal Tvat_rate As TextBox,
                            ByVal Tdis As TextBox, ByVal Tsum_row As TextBox, ByVal Tvat As TextBox, ByVal Ttotal As TextBox) As Double
        Dim sum_all As Double = 0
        For r As Integer = 0 To dgv.RowCount - 1
            With dgv.Rows(r)
                If IsNumeric(.Cells("Cqty").Value) Then
                    Dim line_sum As Double = CDbl(.Cells("Cqty").Value) * (num_value(.Cells(price_col).Value) - num_value(.Cells("Cdiscount").Value))
                    .Cells(sum_col).Value = line_sum
                    sum_all += line_sum
                End If
            End With
        Next
        cal_bill(sum_all, num_value(CommaCut(Tdis_rate.Text)), dis_type.Text = DisType(0), RvatIn.Checked, num_value(CommaCut(Tvat_rate.Text)), Tdis, Tsum_row, Tvat, Ttotal)
        Return sum_all
    End Function

    ''' <summary>
    ''' A bill's totals from its lines' sum, as the sale, stock-in, PO and quotation screens show them:
    ''' the bill discount (dis, a percent of the sum when dis_percent, else an amount) goes to Tdis and
    ''' what is left to Tsum_row. With VAT included the VAT is taken out of that amount through vat_div
    ''' and the total stays; with VAT apart it is added at vat_rate.
    ''' </summary>
    Public Sub cal_bill(ByVal sum_all As Double, ByVal dis As Double, ByVal dis_percent As Boolean, ByVal vat_in As Boolean, ByVal vat_rate As Double,
                        ByVal Tdis As TextBox, ByVal Tsum_row As TextBox, ByVal Tvat As TextBox, ByVal Ttotal As TextBox)
        If dis_percent Then dis = sum_all * dis / 100
        Dim after_dis As Double = sum_all - dis
        Dim vat As Double
        Dim total As Double
        If vat_in Then
            vat = after_dis - (after_dis / vat_div) * 100
            total = after_dis
        Else
            vat = after_dis * vat_rate / 100
            total = after_dis + vat
        End If
        Tdis.Text = dis.ToString("#,##0.00")
        Tsum_row.Text = after_dis.ToString("#,##0.00")
        Tvat.Text = vat.ToString("#,##0.00")
        Ttotal.Text = total.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Opens the side product list in the screen's panel (the panel takes the form's width less
    ''' 1018) and puts its search box in focus; the caller sets its Pro_to_* flag.
    ''' </summary>
    Public Sub show_product_bar(ByVal host As Form, ByVal panel As Panel, ByVal button As Button, ByVal bar As frmUCproductBar)
        panel.Visible = True
        panel.Width = host.Width - 1018
        panel.Controls.Add(bar)
        bar.Width = panel.Width
        bar.Dock = DockStyle.Fill
        button.SendToBack()
        bar.Pcode_name.Focus()
    End Sub

    ''' <summary>
    ''' Clips the control to a rectangle with 5-pixel rounded corners, using its current size; a
    ''' Paint handler calls it so the clip follows a resize.
    ''' </summary>
    Public Sub BorderRadius5(ByVal obj As Control)
        With obj
            Dim path As New System.Drawing.Drawing2D.GraphicsPath
            path.StartFigure()
            path.AddArc(New Rectangle(0, 0, 5, 5), 180, 90)
            path.AddLine(5, 0, .Width - 5, 0)
            path.AddArc(New Rectangle(.Width - 5, 0, 5, 5), -90, 90)
            path.AddLine(.Width, 5, .Width, .Height - 5)
            path.AddArc(New Rectangle(.Width - 5, .Height - 5, 5, 5), 0, 90)
            path.AddLine(.Width - 5, .Height, 5, .Height)
            path.AddArc(New Rectangle(0, .Height - 5, 5, 5), 90, 90)
            path.CloseFigure()
            Dim oldRegion As Region = .Region
            .Region = New Region(path)
            If oldRegion IsNot Nothing Then oldRegion.Dispose()
            path.Dispose()
        End With
    End Sub

End Module
