' Runs the goods-received screen for stock coming in from suppliers. It shows, writes, edits,
' deletes and prints a receipt. The receipt is stored in orderrec as one row per line, with the
' header repeated on each row, and each line brings its quantity into stocklog as a lot. Every
' query here goes through the same Cmd on Conn and reads through Dr, so a handler fired in the
' middle of another method changes Cmd's text and parameters under it; setting Tcom_id, for
' example, runs Tcom_id_TextChanged. The form has two modes: standby shows a receipt read-only and
' ready opens it for writing, and Bsave.Enabled serves as the test for the writing mode in the
' grid, menu and product handlers. A new receipt goes through Badd, then lines from products or a
' purchase order, then totals through cal_price, then one transaction in Bsave; Bedit keeps the
' number, and Bsave deletes the old rows before writing them again.
Imports MySql.Data.MySqlClient
Partial Public Class frmStockIn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the name of the user who added the receipt. Badd sets it from login_name and
    ''' showRecData sets it from Raddby; on save it is written as Raddby in orderrec and as Paddby
    ''' in stocklog.
    ''' </summary>
    Friend WithEvents Luser As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' product_to_stockin's Rows.Add fills the grid's first eight columns by position: code, type
    ''' name, name, quantity, unit, cost, per-unit discount and line sum. The column order must stay
    ''' as that call expects, and dgvData_CellFormatting also reads the cost from the column just
    ''' left of the discount.
    ''' </summary>
    Friend WithEvents Ccode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctype_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccostsum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Holds the stock lot a saved line brought in. It is empty for lines not yet saved, which is
    ''' how Bsave tells a line needing a new lot from one being written again.
    ''' </summary>
    Friend WithEvents Clot_id As System.Windows.Forms.DataGridViewLinkColumn
    ''' <summary>
    ''' ready and clear_form always hide this panel.
    ''' </summary>
    Friend WithEvents PstockWarning As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BshowPproduct As System.Windows.Forms.Button
    Friend WithEvents PanelUCproduct As System.Windows.Forms.Panel

    ''' <summary>
    ''' Closing the form closes the connection; any error while closing is ignored.
    ''' </summary>
    Private Sub frmStockIn_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reopens Conn from strconn, closing it first if it is open; a failure is swallowed without a
    ''' message, unlike the load handler, which reports it.
    ''' </summary>
    Sub db_conn_now()
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmStockIn_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' The connection is closed and opened afresh. On failure the message is shown and the
            ' form still loads, and Tcom_id_TextChanged then skips its lookups because Conn is not
            ' open.
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        ' Tid is still empty at this point, so standby leaves edit, delete and print disabled
        ' until a receipt is shown.
        standby()

        For c As Integer = 0 To dgvData.ColumnCount - 1
            dgvData.Columns(c).HeaderCell.Style.Font = fontdgv
        Next

        ' The first discount type is the default, and clear_form restores it; cal_price treats the
        ' text "%" as a percentage.
        dis_type.Items.AddRange(DisType)
        dis_type.Text = DisType(0)
    End Sub

    ''' <summary>
    ''' Builds the next receipt number: Bill_RP, then the current year and month as yyMM with a
    ''' dash, then a six-digit run number one above the highest last six characters of any Rid in
    ''' orderrec.
    ''' </summary>
    Sub run_id()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT MAX((RIGHT(Rid,6))) FROM orderrec"

                Dim run_no As Double
                ' With no receipts at all, MAX gives NULL and the run starts at 1. The MAX covers
                ' every Rid, so the run number carries on across months rather than restarting.
                If IsDBNull(.ExecuteScalar) Then
                    run_no = 1
                    Tid.Text = Bill_RP & Now.Date.ToString("yyMM-", dten) & run_no.ToString("000000")
                Else
                    ' The scalar is text such as "000041". CDbl makes it 41, run_no becomes 42,
                    ' and "000000" pads it back to "000042" at the end of the number.
                    run_no = CDbl(.ExecuteScalar) + 1
                    Tid.Text = Bill_RP & Now.Date.ToString("yyMM-", dten) & run_no.ToString("000000")
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Bsearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsearch.Click
        ' Opens the receipt search form as an MDI child of frmMain.
        frmStockInData.MdiParent = frmMain
        frmStockInData.Show()
        frmStockInData.Activate()
        frmStockInData.WindowState = FormWindowState.Normal
        ' The state is set to Normal and then to Maximized, so the window ends maximized whatever
        ' state it was left in.
        frmStockInData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Tid_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tid.KeyPress
        ' Enter in Tid loads the typed receipt; showRecData itself reports a number that is not
        ' found.
        If e.KeyChar = Chr(13) Then
            If Tid.Text <> "" Then
                showRecData(Tid.Text)
            End If
        End If
    End Sub

    Private Sub Tid_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tid.TextChanged

    End Sub
    ''' <summary>
    ''' Copies a purchase order's lines from orderlist into dgvData, appending them after any lines
    ''' already there, and takes the supplier, address, bill discount and VAT from the order.
    ''' dgvData2 is bound to the raw rows and serves as the source for the copy.
    ''' </summary>
    Public Sub showOrderData(ByVal order_id As String)
        ' PO_ID is set before the query runs; an order with no lines clears it again.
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
                    ' With no rows, the order number is reported, PO_ID is cleared again and
                    ' dgvData2 is unbound; dgvData keeps its lines.
                    If Dr.HasRows Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        Dr.Close()
                        .DataSource = dt

                        For a As Integer = 0 To dgvData2.RowCount - 1
                            ' Setting Tcom_id runs Tcom_id_TextChanged, which fills Tcom_name and
                            ' reloads CBbranch before the branch text is set below. That handler
                            ' reuses Cmd, which does no harm here because the reader is closed and
                            ' the rows are already in dt.
                            Tcom_id.Text = .Rows(a).Cells("Cid").Value.ToString
                            ' The address is read from the first row on every pass; it is the
                            ' order's header, repeated on each of its lines.
                            If dt.Rows(0)("Oaddress").ToString() = "0" Then
                                Raddress_head.Checked = True
                                CBbranch.Text = ""
                            ElseIf dt.Rows(0)("Oaddress").ToString() = "1" Then
                                Raddress_branch.Checked = True
                                CBbranch.Text = dt.Rows(0)("Obranch_no").ToString()
                            End If
                            ' Lines copied from an order get no lot, so Bsave gives each of them a
                            ' new one.
                            dgvData.Rows.Add()
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Ccode").Value = .Rows(a).Cells("Pcode").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cname").Value = .Rows(a).Cells("Pname1").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cqty").Value = .Rows(a).Cells("Oqty").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cunit").Value = .Rows(a).Cells("Ounit").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Ccost").Value = .Rows(a).Cells("Ocost").Value
                            dgvData.Rows(dgvData.RowCount - 1).Cells("Cdiscount").Value = .Rows(a).Cells("Odiscount").Value
                            ' The bill discount and VAT are repeated on each order line, and each
                            ' pass overwrites them, so the last line's values stand.
                            Tdis_rate.Text = .Rows(a).Cells("Odis_rate").Value.ToString
                            dis_type.Text = .Rows(a).Cells("Odis_type").Value.ToString
                            ' A null Odis or Ovat makes CDbl throw, which ends the copy in the
                            ' catch's message.
                            Tdis.Text = CDbl(.Rows(a).Cells("Odis").Value).ToString("#,##0.00")
                            If .Rows(a).Cells("Ovattype").Value.ToString = "0" Then RvatIn.Checked = True Else RvatOut.Checked = True
                            Tvat_rate.Text = CDbl(.Rows(a).Cells("Ovat").Value).ToString("#,##0.00")
                        Next
                        ' The quantity, cost and discount writes above already run cal_price
                        ' through CellValueChanged; this final call settles the totals once every
                        ' line is in.
                        cal_price()
                    Else
                        Dr.Close()
                        PO_ID = ""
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
                    ' The discount is per unit, so it comes off the cost before the quantity
                    ' multiplies: quantity 3, cost 100 and discount 10 give 3 × 90 = 270.
                    Dim line_sum As Double = num_value(.Cells("Cqty").Value) * (num_value(.Cells("Ccost").Value) - num_value(.Cells("Cdiscount").Value))
                    ' This write does not run cal_price again, because dgvData_CellValueChanged
                    ' reacts only to the quantity, cost and discount columns.
                    .Cells("Ccostsum").Value = line_sum
                    sum_all += line_sum
                End With
            Next
            ' cal_bill receives the lines' sum, the bill discount rate, whether that rate is a
            ' percent, whether VAT is included, the VAT rate, and the four boxes Tdis, Tsum_row,
            ' Tvat and Ttotal. Any error in this method is swallowed without a message.
            cal_bill(sum_all, num_value(Tdis_rate.Text), dis_type.Text = "%", RvatIn.Checked, num_value(Tvat_rate.Text), Tdis, Tsum_row, Tvat, Ttotal)
        Catch ex As Exception
        End Try
    End Sub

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
                ' The product inner join drops lines whose product no longer exists. The company
                ' left join keeps the receipt even without a matching supplier, and cname is then
                ' empty.
                .CommandText = "SELECT r.Rid, r.Rstock_date, r.Rsend_id, r.Rsend_date, r.RTI, r.Oid, r.cid, c.cname, r.Raddress, r.Rbranch_no, r.Pcode, p.Pname1, r.Rqty, r.Runit, r.Rcost, r.Rdiscount, r.Plot_id, r.Rdis_rate, r.Rdis_type, r.Rdis, r.Rvattype, r.Rvat, r.Raddby " &
                               "FROM (orderrec r INNER JOIN product p ON r.Pcode = p.Pcode) LEFT JOIN company c ON r.cid = c.cid WHERE r.Rid=@rec_id"
                .Parameters.AddWithValue("@rec_id", rec_id)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Load(Dr)
                    Dr.Close()
                    ' Header values are taken from the first row, since every row of the receipt
                    ' repeats them.
                    With dt.Rows(0)
                        Tid.Text = .Item("Rid").ToString
                        Tstock_date.Value = CDate(.Item("Rstock_date"))
                        Tsend_id.Text = .Item("Rsend_id").ToString
                        Tsend_date.Value = CDate(.Item("Rsend_date"))
                        TTI.Text = .Item("RTI").ToString
                        ' PO_ID is taken from Oid, so saving the receipt again keeps its link to
                        ' the order.
                        PO_ID = .Item("Oid").ToString
                        ' Setting Tcom_id runs the supplier lookup that fills the branch list;
                        ' Tcom_name is then overwritten with the name from this receipt's join.
                        Tcom_id.Text = .Item("cid").ToString
                        Tcom_name.Text = .Item("cname").ToString
                        ' The radio is set before CBbranch.Text, so the saved branch number
                        ' replaces the first branch that Raddress_CheckedChanged may select.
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
                    ' The lines replace whatever the grid held. Each cell write runs cal_price
                    ' through CellValueChanged, and the call after the loop gives the final
                    ' totals.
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
                            ' The saved lot stays on the line, so an edit followed by a save
                            ' reuses it, and dgvData_CellContentClick can look it up.
                            .Cells("Clot_id").Value = dt.Rows(a).Item("Plot_id")
                        End With
                    Next
                    cal_price()
                    ' The remarks are cleared first, so a receipt without a remarkrp row shows
                    ' empty remarks rather than those of the previous receipt.
                    Tre1.Clear()
                    Tre2.Clear()
                    Tre3.Clear()
                    ' The supplier and branch handlers above use Cmd too: the receipt number is bound again.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@rec_id", rec_id)
                    .CommandText = "SELECT re_row1, re_row2, re_row3 FROM remarkrp WHERE Rid=@rec_id"
                    Dr = .ExecuteReader
                    If Dr.Read Then
                        Tre1.Text = Dr("re_row1").ToString
                        Tre2.Text = Dr("re_row2").ToString
                        Tre3.Text = Dr("re_row3").ToString
                    End If
                    Dr.Close()
                Else
                    Dr.Close()
                    ' When nothing is found, the number is reported and the form keeps its current
                    ' content.
                    MsgBox("ไม่มีข้อมูลใบรับสินค้าเลขที่ " & rec_id, MsgBoxStyle.Information, msgbox_info)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub


    ''' <summary>
    ''' Read-only mode: the inputs and line buttons are off, and search and add are on.
    ''' Bsave.Enabled = False here is what the grid, menu and product handlers test before changing
    ''' lines.
    ''' </summary>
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
        ' The VAT rate goes back to MTvat_rate; a receipt loaded afterwards by showRecData puts
        ' its own rate in.
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Enabled = False
        Tre2.Enabled = False
        Tre3.Enabled = False
        Raddress_head.Enabled = False
        Raddress_branch.Enabled = False
        cbox_remark.Enabled = False
        CBbranch.Enabled = False
        Tdis_rate.Enabled = False
        dis_type.Enabled = False
        Bsave.Enabled = False
        Bcancel.Enabled = False
        Badd.Enabled = True
        ' Edit, delete and print work on the receipt shown on the screen.
        Bedit.Enabled = Tid.Text <> ""
        Bdel.Enabled = Tid.Text <> ""
        Bprint.Enabled = Tid.Text <> ""
    End Sub

    ''' <summary>
    ''' Writing mode, the mirror of standby; it is entered from Badd for a new receipt or from Bedit
    ''' for the receipt on the screen.
    ''' </summary>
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
        ' The VAT rate resets to MTvat_rate here, which is why Bedit saves the receipt's rate
        ' before the call and restores it after.
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Enabled = True
        Tre2.Enabled = True
        Tre3.Enabled = True
        Raddress_head.Enabled = True
        Raddress_branch.Enabled = True
        cbox_remark.Enabled = True
        ' The branch list is usable only with the branch address chosen, the same rule
        ' Raddress_CheckedChanged keeps.
        CBbranch.Enabled = Raddress_branch.Checked
        Tdis_rate.Enabled = True
        dis_type.Enabled = True
        Bsave.Enabled = True
        Bcancel.Enabled = True
        Badd.Enabled = False
        Bedit.Enabled = False
        Bdel.Enabled = False
        Bprint.Enabled = False
        PstockWarning.Visible = False
    End Sub

    Sub clear_form()
        Tsend_id.Clear()
        TTI.Clear()
        Tstock_date.Value = Now.Date
        Tsend_id.Clear()
        Tsend_date.Value = Now.Date
        ' Setting Tcom_id runs the supplier lookup while Conn is open. Tcom_name is set after it,
        ' so the lookup's result is replaced by str_unknown(1).
        Tcom_id.Text = str_unknown(0)
        Tcom_name.Text = str_unknown(1)
        dgvData.Rows.Clear()
        dgvData2.DataSource = Nothing
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Clear()
        Tre2.Clear()
        Tre3.Clear()
        ' Head office is the default address; Raddress_CheckedChanged then clears the branch
        ' selection and its name.
        Raddress_head.Checked = True
        Luser.Text = ""
        Tdis_rate.Text = "0.00"
        dis_type.Text = DisType(0)
        RvatIn.Checked = True
        ' PO_ID is cleared so a new receipt is not tied to the previous order.
        PO_ID = ""
        PstockWarning.Visible = False
    End Sub

    Private Sub BScom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BScom.Click
        ' Of the four com_to_ flags, only com_to_stockin is True before frmCompany opens. The
        ' Pro_to_ flags follow the same pattern below before frmProduct opens.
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
            ' row_dgv is the index of the last line, or -1 when the grid is empty.
            row_dgv = .RowCount - 1
            frmProduct.Show()
            frmProduct.Activate()
        End With
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        Try
            ' Lines can be changed only in writing mode.
            If Bsave.Enabled = False Then Exit Sub
            With dgvData
                If .RowCount > 0 Then
                    If e.ColumnIndex = .Columns("Cdiscount").Index Then
                        ' The discount column asks for a percentage and stores it as a per-unit
                        ' amount. An empty answer, which is also what Cancel gives, leaves the
                        ' discount as it was.
                        Dim sDis As String = InputBox("ชื่อสินค้า: " & .CurrentRow.Cells("Cname").Value.ToString & vbCrLf & vbCrLf & "ใส่เปอร์เซ็นต์ส่วนลด" & vbCrLf & "(เฉพาะตัวเลข ไม่ต้องใส่เครื่องหมาย %)", "ใส่เปอร์เซ็นต์ส่วนลด")
                        If sDis = "" Then Exit Sub
                        If IsNumeric(sDis) Then
                            ' A cost of 200 with 5 entered gives (200 / 100) × 5 = 10 off each
                            ' unit.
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

                        ' Any other column opens frmProduct with row_dgv set to the double-clicked
                        ' line.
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
                    ' The tooltip shows the discount as a percent of the cost in the column to its
                    ' left: 10 on a cost of 200 gives "5%". A value CDbl cannot read throws, and
                    ' the error is swallowed.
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
                If .RowCount > 0 And (e.ColumnIndex = Cqty.Index Or e.ColumnIndex = Ccost.Index Or e.ColumnIndex = Cdiscount.Index) Then
                    ' Only quantity and cost are checked. If either is not a number, both are
                    ' reset, and those writes run cal_price through CellValueChanged.
                    If IsNumeric(.CurrentRow.Cells("Cqty").Value) And IsNumeric(.CurrentRow.Cells("Ccost").Value) Then
                    Else
                        MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
                        .CurrentRow.Cells("Cqty").Value = "0"
                        .CurrentRow.Cells("Ccost").Value = "0.00"
                    End If
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvData_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvData.CellValueChanged
        With dgvData
            ' Only the three inputs to a line's sum trigger a recalculation; leaving out Ccostsum
            ' keeps cal_price from running itself again.
            If .RowCount > 0 And (e.ColumnIndex = Cqty.Index Or e.ColumnIndex = Ccost.Index Or e.ColumnIndex = Cdiscount.Index) Then
                cal_price()
            End If
        End With
    End Sub

    ' True while the receipt on the screen is being edited under its own number (Bedit).
    Dim rec_edit As Boolean = False

    Private Sub Badd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd.Click
        ' The order matters: clear_form drops the old lines and PO_ID, rec_edit = False makes
        ' Bsave insert without deleting, and run_id fills Tid once the form is open for writing.
        clear_form()
        rec_edit = False
        ready()
        run_id()
        Luser.Text = login_name
        ' The handler is called directly because a box that is already checked raises no
        ' CheckedChanged; this refills the default remarks that clear_form emptied.
        If cbox_remark.Checked Then cbox_remark_CheckedChanged(cbox_remark, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The supplier in Tcom_id: its name from company and its branch numbers from companybranch
    ''' into CBbranch.
    ''' </summary>
    Private Sub Tcom_id_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tcom_id.TextChanged
        ' While Conn is not open, such as after a failed connect at load, nothing is looked up.
        If Conn.State <> ConnectionState.Open Then Exit Sub
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT cname FROM company WHERE cid=@cid"
                .Parameters.AddWithValue("@cid", Tcom_id.Text)
                ' Convert.ToString turns a missing supplier (Nothing) into an empty name.
                Tcom_name.Text = Convert.ToString(.ExecuteScalar)
                ' @cid stays bound from the first query, so the branch query reuses it without
                ' binding it again.
                .CommandText = "SELECT cbranch_no FROM companybranch WHERE cid=@cid ORDER BY cbranch_no"
                Dr = .ExecuteReader
                CBbranch.Items.Clear()
                Tbranch_name.Clear()
                While Dr.Read
                    CBbranch.Items.Add(Dr("cbranch_no").ToString)
                End While
                Dr.Close()
            End With
            ' With the branch address chosen, the first branch is preselected, which runs
            ' CBbranch_SelectedIndexChanged to fetch its name.
            If Raddress_branch.Checked And CBbranch.Items.Count > 0 Then CBbranch.SelectedIndex = 0
        Catch ex As Exception
            If Dr IsNot Nothing AndAlso Not Dr.IsClosed Then Dr.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Head office leaves the branch empty; a branch takes the first branch number of the supplier
    ''' until another one is chosen in CBbranch.
    ''' </summary>
    Private Sub Raddress_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Raddress_head.CheckedChanged, Raddress_branch.CheckedChanged
        ' The branch list is enabled only in writing mode, because Raddress_branch.Enabled is
        ' False in standby.
        CBbranch.Enabled = Raddress_branch.Checked And Raddress_branch.Enabled
        If Raddress_head.Checked Then
            ' SelectedIndex = -1 runs CBbranch_SelectedIndexChanged, which returns at once for -1.
            CBbranch.SelectedIndex = -1
            Tbranch_name.Clear()
        ElseIf CBbranch.SelectedIndex < 0 And CBbranch.Items.Count > 0 Then
            CBbranch.SelectedIndex = 0
        End If
    End Sub

    Private Sub CBbranch_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBbranch.SelectedIndexChanged
        If CBbranch.SelectedIndex < 0 Then Exit Sub
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT cbranch_name FROM companybranch WHERE cid=@cid AND cbranch_no=@cbranch_no"
                .Parameters.AddWithValue("@cid", Tcom_id.Text)
                .Parameters.AddWithValue("@cbranch_no", CBbranch.Text)
                ' A branch number with no row gives an empty name.
                Tbranch_name.Text = Convert.ToString(.ExecuteScalar)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the product's line at quantity 1 and the product's cost (from frmProduct and the side
    ''' product bar while Pro_to_StockIn is set). Nothing is added while no receipt is being written.
    ''' </summary>
    Public Sub product_to_stockin(ByVal code As String)
        If Bsave.Enabled = False Then Exit Sub
        If code = "" Then Exit Sub
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The left join keeps products that have no type, and type_name is then empty.
                .CommandText = "SELECT p.Pcode, pt.type_name, p.Pname1, p.Punit, p.Pcost FROM product p LEFT JOIN producttype pt ON p.type_id = pt.type_id WHERE p.Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", code)
                Dr = .ExecuteReader
                dt.Load(Dr)
                Dr.Close()
            End With
            If dt.Rows.Count = 0 Then
                MsgBox("ไม่มีรหัสสินค้า : " & code & " อยู่ในระบบ", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            With dt.Rows(0)
                ' The values go in by column position. The line sum starts equal to the cost
                ' because the quantity is 1 and the discount 0, and the lot is left empty for
                ' Bsave to assign.
                dgvData.Rows.Add(.Item("Pcode").ToString, .Item("type_name").ToString, .Item("Pname1").ToString, 1.0, .Item("Punit").ToString, CDbl(.Item("Pcost")), 0.0, CDbl(.Item("Pcost")))
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the lines of a saved purchase order: its number is asked for and showOrderData adds
    ''' its lines, supplier, discount and VAT.
    ''' </summary>
    Private Sub Badd_PO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd_PO.Click
        Dim order_id As String = InputBox("ใส่เลขที่ใบสั่งซื้อที่ต้องการรับสินค้า", "รับสินค้าจากใบสั่งซื้อ", "")
        ' Cancel or a blank answer does nothing; the number is trimmed before the lookup.
        If order_id.Trim = "" Then Exit Sub
        showOrderData(order_id.Trim)
    End Sub

    Private Sub Tdis_rate_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Tdis_rate.GotFocus
        ' The text goes through CommaCut for editing and is all selected, so typing replaces it.
        Tdis_rate.Text = CommaCut(Tdis_rate.Text)
        Tdis_rate.SelectAll()
    End Sub

    Private Sub Tdis_rate_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tdis_rate.KeyPress
        ' CheckDigitOnly's result becomes e.Handled, and True swallows the key. Enter recalculates
        ' the totals at once.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
        If e.KeyChar = Chr(13) Then cal_price()
    End Sub

    Private Sub Tdis_rate_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Tdis_rate.LostFocus
        ' The rate is reformatted with thousands separators and two decimals, so 1250.5 shows as
        ' "1,250.50", and the totals are worked out again.
        Tdis_rate.Text = num_value(CommaCut(Tdis_rate.Text)).ToString("#,##0.00")
        cal_price()
    End Sub

    ''' <summary>
    ''' This also fires when showRecData, showOrderData or clear_form set the discount type or VAT
    ''' mode, and each time the totals are recalculated.
    ''' </summary>
    Private Sub totals_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles dis_type.SelectedIndexChanged, RvatIn.CheckedChanged, RvatOut.CheckedChanged
        cal_price()
    End Sub

    Private Sub cbox_remark_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbox_remark.CheckedChanged
        ' Unchecking the box leaves the remark text as it is.
        If cbox_remark.Checked Then
            Tre1.Text = remark_def_RP(0)
            Tre2.Text = remark_def_RP(1)
            Tre3.Text = remark_def_RP(2)
        End If
    End Sub

    Private Sub Tre1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tre1.KeyPress
        If e.KeyChar = Chr(13) Then Tre2.Focus()
    End Sub

    Private Sub Tre2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tre2.KeyPress
        If e.KeyChar = Chr(13) Then Tre3.Focus()
    End Sub

    ''' <summary>
    ''' A click on a line's LOT NO. tells how much of that lot is still in stock.
    ''' </summary>
    Private Sub dgvData_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvData.CellContentClick
        ' Clicks on the header row or on other columns are ignored, as are lines not yet saved,
        ' which have no lot.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> dgvData.Columns("Clot_id").Index Then Exit Sub
        Dim code As String = Convert.ToString(dgvData.Rows(e.RowIndex).Cells("Ccode").Value)
        Dim lot As String = Convert.ToString(dgvData.Rows(e.RowIndex).Cells("Clot_id").Value)
        If lot = "" Then Exit Sub
        Try
            ' The message says the lot was removed unless stocklog still has a row for that
            ' product and lot.
            Dim msg As String = "LOT NO. " & lot & " ถูกลบออกจากระบบแล้ว"
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT Pqty_in, Pqty_balance FROM stocklog WHERE Pcode=@Pcode AND Plot_id=@Plot_id"
                .Parameters.AddWithValue("@Pcode", code)
                .Parameters.AddWithValue("@Plot_id", lot)
                Dr = .ExecuteReader
                ' "#,##0.##" drops trailing zeros: 12.5 shows as "12.5" and 1200 as "1,200".
                If Dr.Read Then msg = "LOT NO. " & lot & " รับเข้า " & CDbl(Dr("Pqty_in")).ToString("#,##0.##") & " คงเหลือ " & CDbl(Dr("Pqty_balance")).ToString("#,##0.##")
                Dr.Close()
            End With
            MsgBox(msg, MsgBoxStyle.Information, msgbox_info)
        Catch ex As Exception
            ' The reader is closed on error, since a connection can have only one open reader and
            ' the next ExecuteReader on Conn would fail.
            If Dr IsNot Nothing AndAlso Not Dr.IsClosed Then Dr.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvData_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseDown
        ' A right click makes the clicked cell current, so the menu's delete takes that line.
        If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            dgvData.CurrentCell = dgvData(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    Private Sub CMS_Data_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_Data.Opening
        ' The menu opens only in writing mode and with a current line, whose product name heads
        ' it.
        If Bsave.Enabled = False Or dgvData.CurrentRow Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        CMS_pro_name.Text = Convert.ToString(dgvData.CurrentRow.Cells("Cname").Value)
    End Sub

    Private Sub CMS_del_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CMS_del.Click
        If Bsave.Enabled = False Or dgvData.CurrentRow Is Nothing Then Exit Sub
        dgvData.Rows.Remove(dgvData.CurrentRow)
        ' The totals are recalculated after removing a line, because removing a row raises no
        ' CellValueChanged for the remaining lines.
        cal_price()
    End Sub

    ''' <summary>
    ''' Edits the receipt on the screen, only while check_compare_qty finds all its lots untouched
    ''' (otherwise its warning panel tells which lines were sold from or deleted).
    ''' </summary>
    Private Sub Bedit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bedit.Click
        If Tid.Text = "" Or dgvData.RowCount = 0 Then Exit Sub
        ' check_compare_qty runs first, and when show_warn_lot is True the receipt is not opened
        ' for editing.
        check_compare_qty()
        If show_warn_lot Then Exit Sub
        ' ready puts the shop's VAT rate back; the receipt keeps its own.
        Dim vat_rate As String = Tvat_rate.Text
        ' rec_edit = True makes Bsave delete the saved receipt before writing it again.
        rec_edit = True
        ready()
        Tvat_rate.Text = vat_rate
    End Sub

    ''' <summary>
    ''' Removes the receipt in Tid: the stock lots it brought in, its lines and its remarks.
    ''' </summary>
    Sub delete_rec()
        ' These statements run in the transaction the caller has put on Cmd; both Bdel and Bsave
        ' set one first.
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            ' @Rid is bound once and serves all three statements.
            .Parameters.AddWithValue("@Rid", Tid.Text)
            ' The stock lots go first because they are found by joining orderrec on product and
            ' lot, and the next statement deletes those orderrec rows.
            .CommandText = "DELETE s FROM stocklog s INNER JOIN orderrec r ON s.Pcode = r.Pcode AND s.Plot_id = r.Plot_id WHERE r.Rid=@Rid"
            .ExecuteNonQuery()
            .CommandText = "DELETE FROM orderrec WHERE Rid=@Rid"
            .ExecuteNonQuery()
            .CommandText = "DELETE FROM remarkrp WHERE Rid=@Rid"
            .ExecuteNonQuery()
        End With
    End Sub

    Private Sub Bdel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bdel.Click
        If Tid.Text = "" Or dgvData.RowCount = 0 Then Exit Sub
        ' check_compare_qty runs first; when show_warn_lot is True nothing is deleted.
        check_compare_qty()
        If show_warn_lot Then Exit Sub
        ' DefaultButton2 makes No the default answer.
        If MsgBox("ต้องการลบใบรับสินค้าเลขที่ " & Tid.Text & " ใช่หรือไม่", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, msgbox_confirm) <> MsgBoxResult.Yes Then Exit Sub
        Dim Tr As MySqlTransaction = Nothing
        Try
            ' The three deletes commit together or not at all.
            Tr = Conn.BeginTransaction
            Cmd.Transaction = Tr
            delete_rec()
            Tr.Commit()
            ' Cmd.Transaction is reset, so later queries on Cmd run outside the finished
            ' transaction.
            Cmd.Transaction = Nothing
            ' The form is cleared only after the commit; Tid is emptied, so standby turns edit,
            ' delete and print off.
            clear_form()
            Tid.Clear()
            standby()
        Catch ex As Exception
            ' On failure everything is rolled back and the receipt stays on the screen.
            rollback_tr(Tr)
            Cmd.Transaction = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Bcancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcancel.Click
        If rec_edit Then
            ' An edit is dropped: the saved receipt comes back.
            rec_edit = False
            standby()
            showRecData(Tid.Text)
        Else
            ' A new receipt is dropped: the form is cleared and Tid emptied, so standby leaves
            ' edit, delete and print off.
            clear_form()
            Tid.Clear()
            standby()
        End If
    End Sub

    ''' <summary>
    ''' The next lot number of a product, as the other stock code numbers its lots (highest + 1).
    ''' </summary>
    Function next_lot(ByVal code As String) As String
        ' Called inside Bsave's transaction, so lots inserted by earlier lines of the same save
        ' are counted, and two new lines of one product get consecutive lots.
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT MAX(Plot_id) FROM stocklog WHERE Pcode=@Pcode"
            .Parameters.AddWithValue("@Pcode", code)
            Dim max_lot As Object = .ExecuteScalar
            ' A product with no lots starts at "00001".
            If IsDBNull(max_lot) OrElse max_lot Is Nothing Then Return "00001"
            ' The highest lot is read as a number and padded back to five digits: "00007" becomes
            ' 8 and then "00008".
            Return (CDbl(max_lot) + 1).ToString("00000")
        End With
    End Function

    ''' <summary>
    ''' Writes the receipt to orderrec (one row a line, the header on each) and its remarks to
    ''' remarkrp; each line brings its quantity into stock as a lot of its own in stocklog at the
    ''' line's cost less its discount. An edited receipt is written anew under its number; its lines
    ''' keep their lots.
    ''' </summary>
    Private Sub Bsave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsave.Click
        If dgvData.RowCount = 0 Then
            MsgBox("กรุณาเลือกรายการสินค้าก่อนบันทึกใบรับสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        ' EndEdit commits the cell still being typed, so its value is checked and saved.
        dgvData.EndEdit()
        For r As Integer = 0 To dgvData.RowCount - 1
            ' A line whose quantity is zero or less stops the save and names the product.
            If num_value(dgvData.Rows(r).Cells("Cqty").Value) <= 0 Then
                MsgBox("กรุณาใส่จำนวนสินค้าที่รับเข้า : " & Convert.ToString(dgvData.Rows(r).Cells("Cname").Value), MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
        Next
        ' The totals are recalculated so the stored Tdis matches the lines.
        cal_price()
        Dim Tr As MySqlTransaction = Nothing
        Try
            Tr = Conn.BeginTransaction
            Cmd.Transaction = Tr
            ' For an edited receipt, the old rows are removed in the same transaction, so a
            ' failure later in the save brings them back.
            If rec_edit Then delete_rec()
            For r As Integer = 0 To dgvData.RowCount - 1
                Dim row As DataGridViewRow = dgvData.Rows(r)
                Dim code As String = Convert.ToString(row.Cells("Ccode").Value)
                Dim lot As String = Convert.ToString(row.Cells("Clot_id").Value)
                ' Lines loaded by showRecData keep their lot, and new lines get the next one.
                ' next_lot clears Cmd's parameters itself, so it must run before the binding
                ' below.
                If lot = "" Then lot = next_lot(code)
                Dim qty As Double = num_value(row.Cells("Cqty").Value)
                With Cmd
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Rid", Tid.Text)
                    .Parameters.AddWithValue("@Rstock_date", Tstock_date.Value.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Rsend_id", Tsend_id.Text)
                    .Parameters.AddWithValue("@Rsend_date", Tsend_date.Value.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@RTI", TTI.Text)
                    .Parameters.AddWithValue("@Oid", PO_ID)
                    .Parameters.AddWithValue("@cid", Tcom_id.Text)
                    ' The address is stored as "1" for a branch and "0" for head office, the
                    ' values showRecData tests.
                    .Parameters.AddWithValue("@Raddress", If(Raddress_branch.Checked, "1", "0"))
                    .Parameters.AddWithValue("@Rbranch_no", If(Raddress_branch.Checked, CBbranch.Text, ""))
                    .Parameters.AddWithValue("@Pcode", code)
                    .Parameters.AddWithValue("@Plot_id", lot)
                    .Parameters.AddWithValue("@Rqty", qty)
                    .Parameters.AddWithValue("@Runit", Convert.ToString(row.Cells("Cunit").Value))
                    .Parameters.AddWithValue("@Rcost", num_value(row.Cells("Ccost").Value))
                    .Parameters.AddWithValue("@Rdiscount", num_value(row.Cells("Cdiscount").Value))
                    .Parameters.AddWithValue("@Rdis_rate", num_value(Tdis_rate.Text))
                    .Parameters.AddWithValue("@Rdis_type", dis_type.Text)
                    .Parameters.AddWithValue("@Rdis", num_value(Tdis.Text))
                    ' The VAT type is stored as 0 for included and 1 for apart, matching
                    ' showRecData's test for "0".
                    .Parameters.AddWithValue("@Rvattype", If(RvatIn.Checked, 0, 1))
                    .Parameters.AddWithValue("@Rvat", num_value(Tvat_rate.Text))
                    .Parameters.AddWithValue("@Raddby", Luser.Text)
                    ' The lot's cost is the per-unit cost less the line discount, so 100 with 10
                    ' off is stored as 90; the bill discount is not included.
                    .Parameters.AddWithValue("@Pcost", num_value(row.Cells("Ccost").Value) - num_value(row.Cells("Cdiscount").Value))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                    ' Every line row repeats the whole header: dates, supplier, address, bill
                    ' discount and VAT.
                    .CommandText = "INSERT INTO orderrec (Rid, Rstock_date, Rsend_id, Rsend_date, RTI, Oid, cid, Raddress, Rbranch_no, Pcode, Plot_id, Rqty, Runit, Rcost, Rdiscount, Rdis_rate, Rdis_type, Rdis, Rvattype, Rvat, Raddby) " &
                                   "VALUES (@Rid, @Rstock_date, @Rsend_id, @Rsend_date, @RTI, @Oid, @cid, @Raddress, @Rbranch_no, @Pcode, @Plot_id, @Rqty, @Runit, @Rcost, @Rdiscount, @Rdis_rate, @Rdis_type, @Rdis, @Rvattype, @Rvat, @Raddby)"
                    .ExecuteNonQuery()
                    ' A new lot starts with its balance equal to the quantity received, since
                    ' @Rqty fills both columns.
                    .CommandText = "INSERT INTO stocklog (Pcode, Plot_id, Pqty_in, Pcost, Pqty_balance, Paddby, Pdate, Ptime, Pstatus) " &
                                   "VALUES (@Pcode, @Plot_id, @Rqty, @Pcost, @Rqty, @Raddby, @Rstock_date, @Ptime, '0')"
                    .ExecuteNonQuery()
                End With
            Next
            With Cmd
                .Parameters.Clear()
                ' One remarkrp row is written per receipt, even when the remarks are empty.
                .CommandText = "INSERT INTO remarkrp (Rid, re_row1, re_row2, re_row3) VALUES (@Rid, @re_row1, @re_row2, @re_row3)"
                .Parameters.AddWithValue("@Rid", Tid.Text)
                .Parameters.AddWithValue("@re_row1", Tre1.Text)
                .Parameters.AddWithValue("@re_row2", Tre2.Text)
                .Parameters.AddWithValue("@re_row3", Tre3.Text)
                .ExecuteNonQuery()
            End With
            Tr.Commit()
            Cmd.Transaction = Nothing
            rec_edit = False
            ' standby and then showRecData reload the receipt from the database, so the screen
            ' shows what was stored, including the assigned lots.
            standby()
            showRecData(Tid.Text)
            MsgBox("บันทึกใบรับสินค้าเลขที่ " & Tid.Text & " เรียบร้อยแล้ว", MsgBoxStyle.Information, msgbox_info)
        Catch ex As Exception
            ' On failure nothing is kept, and the form stays in writing mode with its lines.
            rollback_tr(Tr)
            Cmd.Transaction = Nothing
            MsgBox("บันทึกใบรับสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The receipt on the screen through the Crystal report rptStockIn (one dtStockIn row a line,
    ''' the header and totals on each) in the preview window.
    ''' </summary>
    Private Sub Bprint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bprint.Click
        If dgvData.RowCount = 0 Then Exit Sub
        Try
            Dim comSet As New DSSALE
            ' The lines' plain sum, before the bill discount, is passed separately from Tsum_row.
            Dim sum_all As Double = 0
            For r As Integer = 0 To dgvData.RowCount - 1
                sum_all += num_value(dgvData.Rows(r).Cells("Ccostsum").Value)
            Next
            For r As Integer = 0 To dgvData.RowCount - 1
                With dgvData.Rows(r)
                    ' One dataset row per line, each repeating the shop details, the header and
                    ' the totals. The receipt number is also passed framed in asterisks, and dates
                    ' are formatted with format_dateDMY and dten.
                    comSet.dtStockIn.AdddtStockInRow(MTname, MTaddress1, MTaddress2, MTtel, MTvat_no, Tsend_id.Text, TTI.Text, Tsend_date.Value.ToString(format_dateDMY, dten), Tcom_name.Text,
                                                     If(Raddress_head.Checked, Raddress_head.Text, ""), If(Raddress_branch.Checked, Raddress_branch.Text, ""), If(Raddress_branch.Checked, CBbranch.Text, ""),
                                                     Tid.Text, "*" & Tid.Text & "*", Tstock_date.Value.ToString(format_dateDMY, dten), Luser.Text,
                                                     Convert.ToString(.Cells("Ccode").Value), Convert.ToString(.Cells("Cname").Value), num_value(.Cells("Cqty").Value).ToString("#,##0.##"), Convert.ToString(.Cells("Cunit").Value),
                                                     num_value(.Cells("Ccost").Value), num_value(.Cells("Cdiscount").Value), num_value(.Cells("Ccostsum").Value),
                                                     sum_all, num_value(Tsum_row.Text), num_value(Tdis_rate.Text), dis_type.Text, num_value(Tdis.Text), num_value(Tvat_rate.Text), num_value(Tvat.Text), num_value(Ttotal.Text),
                                                     ThaiBaht(num_value(Ttotal.Text)), Tre1.Text, Tre2.Text, Tre3.Text, Logo_Path)
                End With
            Next
            ' The report is bound to the filled dataset and shown in a new preview window.
            Dim report As New rptStockIn
            report.SetDataSource(comSet)
            Dim frm1 As New rptfrmPreview
            frm1.crvPreview.ReportSource = report
            frm1.Show()
        Catch ex As Exception
            MsgBox(str_print_error & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

End Class
