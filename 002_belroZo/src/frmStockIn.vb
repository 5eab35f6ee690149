Imports MySql.Data.MySqlClient
Partial Public Class frmStockIn
    Inherits System.Windows.Forms.Form

    Friend WithEvents Luser As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Ccode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctype_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccostsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Clot_id As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents PstockWarning As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BshowPproduct As System.Windows.Forms.Button
    Friend WithEvents PanelUCproduct As System.Windows.Forms.Panel

    Private Sub frmStockIn_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception

        End Try
    End Sub
    Sub db_conn_now()
        Try
            ' Any open connection is closed first so the connection string can be reassigned.
            ' Failures are swallowed, so the connection may stay closed without notice.
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmAddStockIn_Load(ByVal sender As Object, ByVal e As EventArgs)
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        ' Controls start disabled until ready() is called.
        standby()

        For c As Integer = 0 To dgvData.ColumnCount - 1
            dgvData.Columns(c).HeaderCell.Style.Font = fontdgv
        Next

        dis_type.Items.AddRange(DisType)
        ' The first DisType entry is the default discount type.
        dis_type.Text = DisType(0)
    End Sub

    Sub run_id()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' RIGHT(Rid,6) takes the running number from every receipt, whatever its yyMM
                ' part, so numbering never restarts each month. The six-digit zero padding makes
                ' string MAX match numeric order.
                .CommandText = "SELECT MAX((RIGHT(Rid,6))) FROM orderrec"

                Dim run_no As Double
                Dim all_id As String
                ' An empty orderrec table gives DBNull, so numbering starts at 000001.
                If IsDBNull(.ExecuteScalar) Then
                    run_no = 1
                    all_id = Bill_RP & Now.Date.ToString("yyMM-", dten) & run_no.ToString("000000")
                    Tid.Text = all_id
                Else
                    ' If the highest suffix is "000041", run_no becomes 42 and Tid gets Bill_RP &
                    ' "yyMM-" & "000042".
                    run_no = CDbl(.ExecuteScalar) + 1
                    all_id = Bill_RP & Now.Date.ToString("yyMM-", dten) & run_no.ToString("000000")
                    Tid.Text = all_id
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Bsearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsearch.Click
        frmStockInData.MdiParent = frmMain
        frmStockInData.Show()
        frmStockInData.Activate()
        frmStockInData.WindowState = FormWindowState.Normal
        frmStockInData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Tid_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tid.KeyPress
        ' Pressing Enter with a non-empty id loads that receipt.
        If e.KeyChar = Chr(13) Then
            If Tid.Text <> "" Then
                showRecData(Tid.Text)
            End If
        End If
    End Sub

    Private Sub Tid_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tid.TextChanged

    End Sub
    Public Sub showOrderData(ByVal order_id As String)
        ' PO_ID is set before the query runs, so it holds this order id even if no lines are
        ' found.
        PO_ID = order_id

        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT o.Oid, o.Oorder_date, o.Ocontact, o.Osend_date, o.Ocredit_day, o.Ocondition, o.cid, o.Oaddress, o.Obranch_no, o.Pcode, p.Pname1, o.Oqty, o.Ounit, o.Ocost, o.Odiscount, o.Odis_rate, o.Odis_type, o.Odis, o.Ovattype, o.Ovat FROM product p INNER JOIN orderlist o ON p.Pcode = o.Pcode WHERE (((o.Oid)=@order_id))"
                .Parameters.AddWithValue("@order_id", order_id)
                Dr = .ExecuteReader
                With dgvData2
                    If Dr.HasRows Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        ' The reader is closed before the command is used again, because the
                        ' connection allows only one open reader.
                        Dr.Close()
                        .DataSource = dt

                        ' The header fields (supplier, discount, VAT) are overwritten on every
                        ' line, so the last line's values win. The address is always read from the
                        ' first line.
                        For a As Integer = 0 To dgvData2.RowCount - 1
                            Tcom_id.Text = .Rows(a).Cells("Cid").Value.ToString
                            ' Only "0" (head office) and "1" (branch) are handled. Any other value
                            ' leaves the address options as they were.
                            If dt.Rows(0)("Oaddress").ToString() = "0" Then
                                Raddress_head.Checked = True
                                CBbranch.Text = ""
                            ElseIf dt.Rows(0)("Oaddress").ToString() = "1" Then
                                Raddress_branch.Checked = True
                                CBbranch.Text = dt.Rows(0)("Obranch_no").ToString()
                            End If
                            ' Lines are appended to dgvData, and rows already in the grid are
                            ' kept.
                            dgvData.Rows.Add()
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Ccode").Value = .Rows(a).Cells("Pcode").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cname").Value = .Rows(a).Cells("Pname1").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cqty").Value = .Rows(a).Cells("Oqty").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cunit").Value = .Rows(a).Cells("Ounit").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Ccost").Value = .Rows(a).Cells("Ocost").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cdiscount").Value = .Rows(a).Cells("Odiscount").Value
                            Tdis_rate.Text = .Rows(a).Cells("Odis_rate").Value.ToString
                            dis_type.Text = .Rows(a).Cells("Odis_type").Value.ToString
                            ' A null Odis fails CDbl and ends the load in the Catch, leaving the
                            ' lines added so far.
                            Tdis.Text = CDbl(.Rows(a).Cells("Odis").Value).ToString("#,##0.00")
                            ' VAT type "0" selects VAT-included, and any other value selects
                            ' VAT-excluded.
                            If .Rows(a).Cells("Ovattype").Value.ToString = "0" Then RvatIn.Checked = True Else RvatOut.Checked = True
                            Tvat_rate.Text = CDbl(.Rows(a).Cells("Ovat").Value).ToString("#,##0.00")
                        Next
                        cal_price()
                    Else
                        Dr.Close()
                        MsgBox("ไม่มีข้อมูลเลขที่ใบสั่งซื้อเลขที่ " & order_id, MsgBoxStyle.Information, msgbox_info)
                        dgvData2.DataSource = Nothing
                    End If
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works the totals out from the lines: each line's Ccostsum is quantity times cost less its
    ''' discount; the bill discount (Tdis_rate as a percent of the lines' sum when dis_type is "%",
    ''' else as an amount) goes to Tdis, and what is left to Tsum_row. With VAT included the VAT is
    ''' taken out of that amount through vat_div and the total stays; with VAT apart it is added at
    ''' the rate in Tvat_rate.
    ''' </summary>
    Sub cal_price()
        Try
            Dim sum_all As Double = 0
            For r As Integer = 0 To dgvData.RowCount - 1
                With dgvData.Rows(r)
                    Dim line_sum As Double = num_value(.Cells("Cqty").Value) * (num_value(.Cells("Ccost").Value) - num_value(.Cells("Cdiscount").Value))
                    .Cells("Ccostsum").Value = line_sum
                    sum_all += line_sum
                End With
            Next
            Dim dis As Double = num_value(Tdis_rate.Text)
            If dis_type.Text = "%" Then dis = sum_all * dis / 100
            Dim after_dis As Double = sum_all - dis
            Dim vat As Double
            Dim total As Double
            If RvatIn.Checked = True Then
                vat = after_dis - (after_dis / vat_div) * 100
                total = after_dis
            Else
                vat = after_dis * num_value(Tvat_rate.Text) / 100
                total = after_dis + vat
            End If
            Tdis.Text = dis.ToString("#,##0.00")
            Tsum_row.Text = after_dis.ToString("#,##0.00")
            Tvat.Text = vat.ToString("#,##0.00")
            Ttotal.Text = total.ToString("#,##0.00")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A cell or box as a number; empty or non-numeric text counts as 0.
    ''' </summary>
    Private Function num_value(ByVal value As Object) As Double
        If IsNumeric(value) Then Return CDbl(value) Else Return 0
    End Function

    ''' <summary>
    ''' Loads a saved receipt from orderrec: its header into the boxes and its lines, with their
    ''' lots, into dgvData in place of what the grid held.
    ''' </summary>
    Public Sub showRecData(ByVal rec_id As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT r.Rid, r.Rstock_date, r.Rsend_id, r.Rsend_date, r.RTI, r.cid, c.cname, r.Raddress, r.Rbranch_no, r.Pcode, p.Pname1, r.Rqty, r.Runit, r.Rcost, r.Rdiscount, r.Plot_id, r.Rdis_rate, r.Rdis_type, r.Rdis, r.Rvattype, r.Rvat, r.Raddby " &
                               "FROM (orderrec r INNER JOIN product p ON r.Pcode = p.Pcode) LEFT JOIN company c ON r.cid = c.cid WHERE r.Rid=@rec_id"
                .Parameters.AddWithValue("@rec_id", rec_id)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Load(Dr)
                    Dr.Close()
                    With dt.Rows(0)
                        Tid.Text = .Item("Rid").ToString
                        Tstock_date.Value = CDate(.Item("Rstock_date"))
                        Tsend_id.Text = .Item("Rsend_id").ToString
                        Tsend_date.Value = CDate(.Item("Rsend_date"))
                        TTI.Text = .Item("RTI").ToString
                        Tcom_id.Text = .Item("cid").ToString
                        Tcom_name.Text = .Item("cname").ToString
                        If .Item("Raddress").ToString = "1" Then
                            Raddress_branch.Checked = True
                            CBbranch.Text = .Item("Rbranch_no").ToString
                        Else
                            Raddress_head.Checked = True
                            CBbranch.Text = ""
                        End If
                        Tdis_rate.Text = .Item("Rdis_rate").ToString
                        dis_type.Text = .Item("Rdis_type").ToString
                        If .Item("Rvattype").ToString = "0" Then RvatIn.Checked = True Else RvatOut.Checked = True
                        Tvat_rate.Text = num_value(.Item("Rvat")).ToString("#,##0.00")
                        Luser.Text = .Item("Raddby").ToString
                    End With
                    dgvData.Rows.Clear()
                    For a As Integer = 0 To dt.Rows.Count - 1
                        dgvData.Rows.Add()
                        With dgvData.Rows(dgvData.RowCount - 1)
                            .Cells("Ccode").Value = dt.Rows(a).Item("Pcode")
                            .Cells("Cname").Value = dt.Rows(a).Item("Pname1")
                            .Cells("Cqty").Value = dt.Rows(a).Item("Rqty")
                            .Cells("Cunit").Value = dt.Rows(a).Item("Runit")
                            .Cells("Ccost").Value = dt.Rows(a).Item("Rcost")
                            .Cells("Cdiscount").Value = dt.Rows(a).Item("Rdiscount")
                            .Cells("Clot_id").Value = dt.Rows(a).Item("Plot_id")
                        End With
                    Next
                    cal_price()
                Else
                    Dr.Close()
                    MsgBox("ไม่มีข้อมูลใบรับสินค้าเลขที่ " & rec_id, MsgBoxStyle.Information, msgbox_info)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub


    Sub standby()
        Tsend_id.Enabled = False
        TTI.Enabled = False
        Bsearch.Enabled = True
        BScom.Enabled = False
        Badd_Row.Enabled = False
        Badd_PO.Enabled = False
        Tstock_date.Enabled = False
        Tsend_date.Enabled = False
        RvatIn.Enabled = False
        RvatOut.Enabled = False
        ' Each mode resets the VAT rate to the default MTvat_rate.
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Enabled = False
        Tre2.Enabled = False
        Tre3.Enabled = False
        Raddress_head.Enabled = False
        Raddress_branch.Enabled = False
        cbox_remark.Enabled = False
    End Sub

    Sub ready()
        Tsend_id.Enabled = True
        TTI.Enabled = True
        Bsearch.Enabled = False
        BScom.Enabled = True
        Badd_Row.Enabled = True
        Badd_PO.Enabled = True
        Tstock_date.Enabled = True
        Tsend_date.Enabled = True
        RvatIn.Enabled = True
        RvatOut.Enabled = True
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Enabled = True
        Tre2.Enabled = True
        Tre3.Enabled = True
        Raddress_head.Enabled = True
        Raddress_branch.Enabled = True
    End Sub

    Sub clear_form()
        Tsend_id.Clear()
        TTI.Clear()
        Tstock_date.Value = Now.Date
        Tsend_id.Clear()
        Tsend_date.Value = Now.Date
        ' Supplier code and name go back to the str_unknown placeholders.
        Tcom_id.Text = str_unknown(0)
        Tcom_name.Text = str_unknown(1)
        dgvData.Rows.Clear()
        dgvData2.DataSource = Nothing
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Clear()
        Tre2.Clear()
        Tre3.Clear()
        Raddress_head.Checked = True
        Luser.Text = ""
    End Sub

    Private Sub BS_company_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BScom.Click
        ' Exactly one routing flag, the stock-in one, is set before the company lookup opens.
        com_to_PO = False
        com_to_POData = False
        com_to_stockin = True
        com_to_stockinData = False
        frmCompany.Show()
        frmCompany.Activate()
    End Sub

    Private Sub Badd_Row_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd_Row.Click
        PanelUCproduct.Visible = False
        With dgvData
            Pro_to_sale = False
            Pro_to_PO = False
            Pro_to_StockIn = True
            Pro_to_QU = False
            Pro_to_Barcode = False
            Pro_to_Barcode2 = False
            Pro_to_Barcode_Label = False
            ' On an empty grid this index is -1.
            row_dgv = .RowCount - 1
            frmProduct.Show()
            frmProduct.Activate()
        End With
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        Try
            ' While Bsave is disabled the grid is read-only, and double-clicks are ignored.
            If Bsave.Enabled = False Then Exit Sub
            With dgvData
                If .RowCount > 0 Then
                    If e.ColumnIndex = .Columns("Cdiscount").Index Then
                        Dim sDis As String = InputBox("ชื่อสินค้า: " & .CurrentRow.Cells("Cname").Value.ToString & vbCrLf & vbCrLf & "ใส่เปอร์เซ็นต์ส่วนลด" & vbCrLf & "(เฉพาะตัวเลข ไม่ต้องใส่เครื่องหมาย %)", "ใส่เปอร์เซ็นต์ส่วนลด")
                        ' An empty entry, which is also what Cancel returns, leaves the discount
                        ' unchanged.
                        If sDis = "" Then Exit Sub
                        If IsNumeric(sDis) Then
                            ' The percentage typed is stored as an amount, not as a percent. For
                            ' example, a cost of 250 with 10 entered stores 25.
                            Dim dis As Double = (CDbl(.CurrentRow.Cells("Ccost").Value) / 100) * CDbl(sDis)
                            .CurrentRow.Cells("Cdiscount").Value = dis
                            .EndEdit()
                        Else
                            MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_info)
                            Exit Sub
                        End If
                    Else
                        Pro_to_sale = False
                        Pro_to_PO = False
                        Pro_to_StockIn = True
                        Pro_to_QU = False
                        Pro_to_Barcode = False
                        Pro_to_Barcode2 = False
                        Pro_to_Barcode_Label = False

                        ' The product lookup fills the row that was double-clicked.
                        row_dgv = .CurrentRow.Index
                        frmProduct.Show()
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvData_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvData.CellFormatting
        Try
            If e.ColumnIndex = dgvData.Columns("Cdiscount").Index AndAlso e.Value IsNot Nothing Then
                With dgvData.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    ' This turns the stored amount back into a percent for the tooltip. It divides
                    ' by the column just left of Cdiscount, so Ccost must stay directly before it.
                    ' For example, 25 / 250 * 100 = 10%. A zero cost gives Infinity or NaN rather
                    ' than an exception.
                    Dim percent As Double = (CDbl(e.Value) / CDbl(dgvData.Rows(e.RowIndex).Cells(e.ColumnIndex - 1).Value)) * 100
                    .ToolTipText = percent & "%"
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvData_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvData.CellEndEdit
        Try
            With dgvData
                ' Indexes 3, 5 and 6 are hard-coded and must stay in step with the designer's
                ' column order for quantity, cost and discount.
                If .RowCount > 0 And (e.ColumnIndex = 3 Or e.ColumnIndex = 5 Or e.ColumnIndex = 6) Then
                    If IsNumeric(.CurrentRow.Cells("Cqty").Value) And IsNumeric(.CurrentRow.Cells("Ccost").Value) Then
                    Else
                        MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
                        .CurrentRow.Cells("Cqty").Value = "0"
                        .CurrentRow.Cells("Cprice").Value = "0.00"
                    End If
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvData_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvData.CellValueChanged
        With dgvData
            ' Totals are recalculated on every change to these columns, including each cell filled
            ' while an order is being loaded.
            If .RowCount > 0 And (e.ColumnIndex = 3 Or e.ColumnIndex = 5 Or e.ColumnIndex = 6) Then
                cal_price()
            End If
        End With
    End Sub

End Class
