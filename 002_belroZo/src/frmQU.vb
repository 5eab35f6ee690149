''' <summary>
''' Quotations. A quotation is saved as rows of the quotation table, one per line in the order of
''' the grid (qseq), with its header repeated on each line, and its remarks in remarkqu. Product
''' lines are numbered in Citem; a detail line is free text (no code, quantity or price) that
''' belongs to the line above it.
''' </summary>
Partial Public Class frmQU
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader
    Dim Tr As MySql.Data.MySqlClient.MySqlTransaction
    Dim frmUCpro As New frmUCproductBar
    ''' <summary>
    ''' True while a saved quotation is being edited: saving replaces its rows under the same number.
    ''' </summary>
    Dim edit_mode As Boolean = False
    ''' <summary>
    ''' Quantity, price and discount of the current line before an edit, put back when the edit
    ''' is refused.
    ''' </summary>
    Dim qty_org, price_org, dis_org As Object
    Dim status_QU() As String = {"รอการอนุมัติ", "อนุมัติ", "ไม่อนุมัติ"}
    Dim condition_QU() As String = {"เงินสด", "เครดิต", "โอนเงิน", "เช็ค"}

    Private Sub frmQU_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        For c As Integer = 0 To dgvSale.ColumnCount - 1
            dgvSale.Columns(c).HeaderCell.Style.Font = fontdgv
        Next
        Tprice.Items.AddRange(PriceLevel)
        Tprice.Text = PriceLevel(0)
        dis_type.Items.AddRange(DisType)
        dis_type.Text = DisType(0)
        Tstatus.Items.AddRange(status_QU)
        Tcondition.Items.AddRange(condition_QU)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select emp_name From employee order by emp_id"
                Dr = .ExecuteReader
                While Dr.Read
                    Tsale_name.Items.Add(Dr.Item("emp_name").ToString)
                End While
                Dr.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        standby()
    End Sub

    Private Sub frmQU_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is being entered: the shown quotation (if any) can be edited, copied, deleted,
    ''' printed or sold; a new one can be added.
    ''' </summary>
    Sub standby()
        Dim shown As Boolean = Tid.Text <> ""
        Badd.Enabled = True
        Bsave.Enabled = False
        Bcancel.Enabled = False
        Bedit.Enabled = shown
        Bdel.Enabled = shown
        Bcopy.Enabled = shown
        Bprint.Enabled = shown
        BcopyToSale.Enabled = shown
        Bsearch_id.Enabled = True
        set_entry(False)
    End Sub

    ''' <summary>
    ''' A quotation is being entered (new, copied or edited).
    ''' </summary>
    Sub ready()
        Badd.Enabled = False
        Bsave.Enabled = True
        Bcancel.Enabled = True
        Bedit.Enabled = False
        Bdel.Enabled = False
        Bcopy.Enabled = False
        Bprint.Enabled = False
        BcopyToSale.Enabled = False
        Bsearch_id.Enabled = False
        set_entry(True)
    End Sub

    Private Sub set_entry(ByVal on_entry As Boolean)
        BScus.Enabled = on_entry
        Badd_product.Enabled = on_entry
        dtpdate.Enabled = on_entry
        Tterm.Enabled = on_entry
        Tcondition.Enabled = on_entry
        Tsale_name.Enabled = on_entry
        Tstatus.Enabled = on_entry
        Tprice.Enabled = on_entry
        Tdis_rate.Enabled = on_entry
        dis_type.Enabled = on_entry
        RvatIn.Enabled = on_entry
        RvatOut.Enabled = on_entry
        Tvat_rate.Enabled = on_entry
        cbox_remark.Enabled = on_entry
        Tre1.Enabled = on_entry
        Tre2.Enabled = on_entry
        Tre3.Enabled = on_entry
        dgvSale.Columns("Cqty").ReadOnly = Not on_entry
        dgvSale.Columns("Cprice").ReadOnly = Not on_entry Or MCu31 = "0"
        dgvSale.Columns("Cdiscount").ReadOnly = Not on_entry Or MCu31 = "0"
        If on_entry = False Then PanelUCproduct.Visible = False
    End Sub

    Sub clear_form()
        Tid.Clear()
        dtpdate.Value = Now.Date
        Tterm.Text = "30"
        Tcondition.Text = condition_QU(0)
        set_sale_name(login_name)
        Tstatus.Text = status_QU(0)
        Tprice.Text = PriceLevel(0)
        Tcus_id.Text = str_cash(0)
        dgvSale.Rows.Clear()
        Tdis_rate.Text = "0.00"
        dis_type.Text = DisType(0)
        RvatIn.Checked = True
        Tvat_rate.Text = Val(MTvat_rate).ToString("#,##0.00")
        cbox_remark.Checked = False
        Tre1.Clear()
        Tre2.Clear()
        Tre3.Clear()
        cal_price()
    End Sub

    ''' <summary>
    ''' The salesperson list holds the employees; a name that is not among them (the user, or the
    ''' name a saved quotation holds) is added so that it can be shown.
    ''' </summary>
    Private Sub set_sale_name(ByVal name As String)
        If Not Tsale_name.Items.Contains(name) Then Tsale_name.Items.Add(name)
        Tsale_name.Text = name
    End Sub

    Sub run_id()
        Try
            Cmd.Connection = Conn
            Tid.Text = run_doc_id(Cmd, "SELECT MAX(RIGHT(qid,6)) FROM quotation", Bill_QU)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Sub cal_price()
        Try
            cal_doc(dgvSale, "Cprice", "Cpricesum", Tdis_rate, dis_type, RvatIn, Tvat_rate, Tdis, Tsum_row, Tvat, Ttotal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Cseq numbers every line in grid order; Citem numbers the product lines only.
    ''' </summary>
    Sub run_item()
        Dim item As Integer = 0
        For r As Integer = 0 To dgvSale.RowCount - 1
            With dgvSale.Rows(r)
                .Cells("Cseq").Value = r + 1
                If is_detail(r) Then
                    .Cells("Citem").Value = ""
                Else
                    item += 1
                    .Cells("Citem").Value = item
                End If
            End With
        Next
    End Sub

    Private Function is_detail(ByVal r As Integer) As Boolean
        Return Convert.ToString(dgvSale.Rows(r).Cells("Ccode").Value) = ""
    End Function

    Private Sub Badd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd.Click
        clear_form()
        run_id()
        edit_mode = False
        ready()
        cbox_remark.Checked = True
    End Sub

    Private Sub Bedit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bedit.Click
        If Tid.Text = "" Then Exit Sub
        edit_mode = True
        ready()
    End Sub

    ''' <summary>
    ''' The shown quotation becomes a new one under the next number, dated today, waiting again.
    ''' </summary>
    Private Sub Bcopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcopy.Click
        If Tid.Text = "" Then Exit Sub
        run_id()
        dtpdate.Value = Now.Date
        Tstatus.Text = status_QU(0)
        edit_mode = False
        ready()
    End Sub

    ''' <summary>
    ''' Drops what is being entered: an edited quotation is read back as saved, a new one is cleared.
    ''' </summary>
    Private Sub Bcancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcancel.Click
        If edit_mode Then
            showQUData(Tid.Text)
        Else
            clear_form()
        End If
        edit_mode = False
        standby()
    End Sub

    Private Sub Bdel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bdel.Click
        If Tid.Text = "" Then Exit Sub
        If MsgBox("ต้องการลบใบเสนอราคาเลขที่ " & Tid.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.No Then Exit Sub
        If in_transaction(Sub() delete_rows(Tid.Text)) Then
            clear_form()
            standby()
            MsgBox("ลบข้อมูลเรียบร้อยแล้ว", MsgBoxStyle.Information, msgbox_info)
        End If
    End Sub

    ''' <summary>
    ''' Runs work on Cmd in one transaction: committed when it ends, rolled back (and the error
    ''' shown) when it fails. True when committed.
    ''' </summary>
    Private Function in_transaction(ByVal work As Action) As Boolean
        Try
            Tr = Conn.BeginTransaction
            Cmd.Connection = Conn
            Cmd.Transaction = Tr
            work()
            Tr.Commit()
            Return True
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return False
        Finally
            Cmd.Transaction = Nothing
        End Try
    End Function

    Private Sub delete_rows(ByVal qu_id As String)
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Parameters.AddWithValue("@qid", qu_id)
            .CommandText = "DELETE FROM quotation WHERE qid=@qid"
            .ExecuteNonQuery()
            .CommandText = "DELETE FROM remarkqu WHERE qid=@qid"
            .ExecuteNonQuery()
        End With
    End Sub

    ''' <summary>
    ''' Saves the lines in grid order with the header on each; an edited quotation's rows and
    ''' remarks are replaced. Nothing is saved without a product line.
    ''' </summary>
    Private Sub Bsave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsave.Click
        Dim has_product As Boolean = False
        For r As Integer = 0 To dgvSale.RowCount - 1
            If Not is_detail(r) Then has_product = True
        Next
        If has_product = False Then
            MsgBox("กรุณาเลือกรายการสินค้าก่อนบันทึกใบเสนอราคา", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        dgvSale.EndEdit()
        run_item()
        cal_price()
        If in_transaction(AddressOf save_rows) Then
            edit_mode = False
            standby()
            MsgBox("บันทึกใบเสนอราคาเลขที่ " & Tid.Text & " เรียบร้อยแล้ว", MsgBoxStyle.Information, msgbox_info)
        End If
    End Sub

    Private Sub save_rows()
        If edit_mode Then delete_rows(Tid.Text)
        With Cmd
            .CommandType = CommandType.Text
            .CommandText = "INSERT INTO quotation (qid, qseq, qdate, cus_id, qcontact, qterm, qdateterm, qcondition, qsale_name, qstatus, Pcode, qname, qqty, qunit, qprice, qdiscount, qdis_rate, qdis_type, qdis, qvattype, qvat) " &
                           "VALUES (@qid, @qseq, @qdate, @cus_id, @qcontact, @qterm, @qdateterm, @qcondition, @qsale_name, @qstatus, @Pcode, @qname, @qqty, @qunit, @qprice, @qdiscount, @qdis_rate, @qdis_type, @qdis, @qvattype, @qvat)"
            For r As Integer = 0 To dgvSale.RowCount - 1
                With dgvSale.Rows(r)
                    Cmd.Parameters.Clear()
                    Cmd.Parameters.AddWithValue("@qid", Tid.Text)
                    Cmd.Parameters.AddWithValue("@qseq", r + 1)
                    Cmd.Parameters.AddWithValue("@qdate", dtpdate.Value.Date)
                    Cmd.Parameters.AddWithValue("@cus_id", Tcus_id.Text)
                    Cmd.Parameters.AddWithValue("@qcontact", Tcus_contact.Text)
                    Cmd.Parameters.AddWithValue("@qterm", CInt(Val(Tterm.Text)))
                    Cmd.Parameters.AddWithValue("@qdateterm", dtpterm.Value.Date)
                    Cmd.Parameters.AddWithValue("@qcondition", Tcondition.Text)
                    Cmd.Parameters.AddWithValue("@qsale_name", Tsale_name.Text)
                    Cmd.Parameters.AddWithValue("@qstatus", Tstatus.Text)
                    Cmd.Parameters.AddWithValue("@Pcode", Convert.ToString(.Cells("Ccode").Value))
                    Cmd.Parameters.AddWithValue("@qname", Convert.ToString(.Cells("Cname").Value))
                    Cmd.Parameters.AddWithValue("@qqty", num_value(.Cells("Cqty").Value))
                    Cmd.Parameters.AddWithValue("@qunit", Convert.ToString(.Cells("Cunit").Value))
                    Cmd.Parameters.AddWithValue("@qprice", num_value(.Cells("Cprice").Value))
                    Cmd.Parameters.AddWithValue("@qdiscount", num_value(.Cells("Cdiscount").Value))
                    Cmd.Parameters.AddWithValue("@qdis_rate", num_value(CommaCut(Tdis_rate.Text)))
                    Cmd.Parameters.AddWithValue("@qdis_type", dis_type.Text)
                    Cmd.Parameters.AddWithValue("@qdis", num_value(CommaCut(Tdis.Text)))
                    Cmd.Parameters.AddWithValue("@qvattype", If(RvatIn.Checked, 0, 1))
                    Cmd.Parameters.AddWithValue("@qvat", num_value(CommaCut(Tvat_rate.Text)))
                    Cmd.ExecuteNonQuery()
                End With
            Next
            .Parameters.Clear()
            .CommandText = "INSERT INTO remarkqu (qid, re_row1, re_row2, re_row3) VALUES (@qid, @re_row1, @re_row2, @re_row3)"
            .Parameters.AddWithValue("@qid", Tid.Text)
            .Parameters.AddWithValue("@re_row1", Tre1.Text)
            .Parameters.AddWithValue("@re_row2", Tre2.Text)
            .Parameters.AddWithValue("@re_row3", Tre3.Text)
            .ExecuteNonQuery()
        End With
    End Sub

    ''' <summary>
    ''' Shows a saved quotation (its lines in the saved order and its remarks), read-only; the
    ''' quotation list (frmQUData) calls it with the chosen number.
    ''' </summary>
    Public Sub showQUData(ByVal qu_id As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT * FROM quotation WHERE qid=@qid ORDER BY qseq"
                .Parameters.AddWithValue("@qid", qu_id)
                Dr = .ExecuteReader
                If Dr.HasRows = False Then
                    Dr.Close()
                    MsgBox("ไม่มีข้อมูลใบเสนอราคาเลขที่ " & qu_id, MsgBoxStyle.Information, msgbox_info)
                    Exit Sub
                End If
                Dim dt As New DataTable
                dt.Load(Dr)
                Dr.Close()
                With dt.Rows(0)
                    Tid.Text = .Item("qid").ToString
                    dtpdate.Value = CDate(.Item("qdate"))
                    Tcus_id.Text = .Item("cus_id").ToString
                    Tcus_contact.Text = .Item("qcontact").ToString
                    Tterm.Text = .Item("qterm").ToString
                    dtpterm.Value = CDate(.Item("qdateterm"))
                    Tcondition.Text = .Item("qcondition").ToString
                    set_sale_name(.Item("qsale_name").ToString)
                    Tstatus.Text = .Item("qstatus").ToString
                    Tdis_rate.Text = num_value(.Item("qdis_rate")).ToString("#,##0.00")
                    dis_type.Text = .Item("qdis_type").ToString
                    If .Item("qvattype").ToString = "0" Then RvatIn.Checked = True Else RvatOut.Checked = True
                    Tvat_rate.Text = num_value(.Item("qvat")).ToString("#,##0.00")
                End With
                dgvSale.Rows.Clear()
                For Each row As DataRow In dt.Rows
                    If row.Item("Pcode").ToString = "" Then
                        add_line("", row.Item("qname").ToString, Nothing, "", Nothing, Nothing)
                    Else
                        add_line(row.Item("Pcode").ToString, row.Item("qname").ToString, row.Item("qqty"), row.Item("qunit").ToString, row.Item("qprice"), row.Item("qdiscount"))
                    End If
                Next
                cal_price()

                .Parameters.Clear()
                .CommandText = "Select re_row1,re_row2,re_row3 From remarkqu where qid=@qid"
                .Parameters.AddWithValue("@qid", qu_id)
                Dim dtRe As New DataTable
                dtRe.Load(.ExecuteReader)
                cbox_remark.Checked = False
                If dtRe.Rows.Count > 0 Then
                    Tre1.Text = dtRe.Rows(0).Item("re_row1").ToString
                    Tre2.Text = dtRe.Rows(0).Item("re_row2").ToString
                    Tre3.Text = dtRe.Rows(0).Item("re_row3").ToString
                Else
                    Tre1.Clear()
                    Tre2.Clear()
                    Tre3.Clear()
                End If
            End With
            edit_mode = False
            standby()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a line at the end of the grid (index -1) or at the given index: a product line, or a
    ''' detail line when code is empty (then quantity, price and discount stay empty).
    ''' </summary>
    Private Sub add_line(ByVal code As String, ByVal name As String, ByVal qty As Object, ByVal unit As String, ByVal price As Object, ByVal discount As Object, Optional ByVal index As Integer = -1)
        If index < 0 Or index > dgvSale.RowCount Then index = dgvSale.RowCount
        dgvSale.Rows.Insert(index, Nothing, Nothing, code, "", name, qty, unit, price, discount, Nothing)
        dgvSale.CurrentCell = dgvSale.Rows(index).Cells("Cname")
    End Sub

    ''' <summary>
    ''' Adds the product as a new line of one unit at the price level chosen in Tprice; frmProduct
    ''' and the side product bar call it when Pro_to_QU is set.
    ''' </summary>
    Public Sub product_to_QU(ByVal code As String)
        If Bsave.Enabled = False Then Exit Sub
        If code = "" Then Exit Sub
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT Pcode, Pname1, Punit, Pprice, Pprice1, Pprice2, Pprice3, Pprice4, Pnosale FROM product WHERE Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", code)
                dt.Load(.ExecuteReader)
            End With
            If dt.Rows.Count = 0 Then
                MsgBox("ไม่มีรหัสสินค้า : " & code & " อยู่ในระบบ", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            With dt.Rows(0)
                If .Item("Pnosale").ToString = "1" Then
                    MsgBox("สินค้า : " & .Item("Pname1").ToString & " ยกเลิกการจำหน่ายแล้ว", MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End If
                ' PriceLevel(0) quotes Pprice, PriceLevel(1) to (4) Pprice1 to Pprice4.
                Dim level As Integer = Array.IndexOf(PriceLevel, Tprice.Text)
                Dim price As Double = CDbl(.Item(If(level < 1, "Pprice", "Pprice" & level.ToString)))
                add_line(.Item("Pcode").ToString, .Item("Pname1").ToString, 1.0, .Item("Punit").ToString, price, 0.0)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub BScus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BScus.Click
        ' Only cus_to_QU is left True, so frmCustomer writes its choice here.
        cus_to_sale = False : cus_to_sale_data = False : cus_to_sale_credit = False : cus_to_QU = True : cus_to_QU_data = False
        cus_to_INVbill = False : cus_to_INVbill_data = False : cus_to_cheque_data = False : cus_to_sale_list = False
        frmCustomer.Show() : frmCustomer.Activate()
    End Sub

    Private Sub Tcus_id_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tcus_id.TextChanged
        ' The designer sets the text before the form has a connection.
        If Conn.State <> ConnectionState.Open Then Exit Sub
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select cus_name, cus_address1, cus_address2, cus_tel, cus_fax, cus_contact From customer where cus_id=@cus_id"
                .Parameters.AddWithValue("@cus_id", Tcus_id.Text)
                Dim dt As New DataTable
                dt.Load(.ExecuteReader)
                If dt.Rows.Count > 0 Then
                    With dt.Rows(0)
                        Tcus_name.Text = .Item("cus_name").ToString
                        Tcus_address1.Text = .Item("cus_address1").ToString
                        Tcus_address2.Text = .Item("cus_address2").ToString
                        Tcus_tel.Text = .Item("cus_tel").ToString
                        Tcus_fax.Text = .Item("cus_fax").ToString
                        Tcus_contact.Text = .Item("cus_contact").ToString
                    End With
                Else
                    Tcus_name.Clear()
                    Tcus_address1.Clear()
                    Tcus_address2.Clear()
                    Tcus_tel.Clear()
                    Tcus_fax.Clear()
                    Tcus_contact.Clear()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Bsearch_id_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsearch_id.Click
        frmQUData.MdiParent = frmMain
        frmQUData.Show()
        frmQUData.Activate()
        frmQUData.WindowState = FormWindowState.Normal
        frmQUData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Tterm_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tterm.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar)) Or e.KeyChar = "."c
    End Sub

    ''' <summary>
    ''' The prices hold for Tterm days from the quotation's date: dtpterm shows the last day.
    ''' </summary>
    Private Sub Tterm_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tterm.TextChanged, dtpdate.ValueChanged
        Try
            dtpterm.Value = dtpdate.Value.Date.AddDays(Val(Tterm.Text))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Tre1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tre1.KeyPress
        If e.KeyChar = Chr(13) Then Tre2.Focus()
    End Sub

    Private Sub Tre2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tre2.KeyPress
        If e.KeyChar = Chr(13) Then Tre3.Focus()
    End Sub

    ''' <summary>
    ''' Checked, the remarks take the shop's default quotation remarks; unchecked, they are cleared.
    ''' </summary>
    Private Sub cbox_remark_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbox_remark.CheckedChanged
        If cbox_remark.Enabled = False Then Exit Sub
        If cbox_remark.Checked Then
            Tre1.Text = remark_def_QU(0)
            Tre2.Text = remark_def_QU(1)
            Tre3.Text = remark_def_QU(2)
        Else
            Tre1.Clear()
            Tre2.Clear()
            Tre3.Clear()
        End If
    End Sub

    Private Sub Badd_product_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd_product.Click
        PanelUCproduct.Visible = False
        set_pro_to_QU()
        frmProduct.Show()
        frmProduct.Activate()
    End Sub

    Private Sub BshowPproduct_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BshowPproduct.Click
        show_product_bar(Me, PanelUCproduct, BshowPproduct, frmUCpro)
        set_pro_to_QU()
    End Sub

    Private Sub set_pro_to_QU()
        ' Only Pro_to_QU is left True, so the product list and the side bar add to this screen.
        Pro_to_sale = False : Pro_to_PO = False : Pro_to_StockIn = False : Pro_to_QU = True : Pro_to_Barcode = False : Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False
    End Sub

    Private Sub CMS_QU_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_QU.Opening
        ' The line menu works only while a quotation is being entered.
        If Bsave.Enabled = False Then
            e.Cancel = True
            Exit Sub
        End If
        Dim has_row As Boolean = dgvSale.CurrentRow IsNot Nothing
        CMS_pro_name.Text = If(has_row, Convert.ToString(dgvSale.CurrentRow.Cells("Cname").Value), "")
        CMS_up.Enabled = has_row AndAlso dgvSale.CurrentRow.Index > 0
        CMS_down.Enabled = has_row AndAlso dgvSale.CurrentRow.Index < dgvSale.RowCount - 1
        CMS_del.Enabled = has_row
    End Sub

    Private Sub CMS_up_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CMS_up.Click
        move_line(-1)
    End Sub

    Private Sub CMS_down_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CMS_down.Click
        move_line(1)
    End Sub

    ''' <summary>
    ''' Moves the current line one place up (-1) or down (1), and keeps it current.
    ''' </summary>
    Private Sub move_line(ByVal stepRow As Integer)
        If dgvSale.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = dgvSale.CurrentRow.Index
        Dim c As Integer = dgvSale.CurrentCell.ColumnIndex
        If r + stepRow < 0 Or r + stepRow > dgvSale.RowCount - 1 Then Exit Sub
        Dim row As DataGridViewRow = dgvSale.Rows(r)
        dgvSale.Rows.RemoveAt(r)
        dgvSale.Rows.Insert(r + stepRow, row)
        run_item()
        dgvSale.CurrentCell = dgvSale.Rows(r + stepRow).Cells(c)
    End Sub

    ''' <summary>
    ''' Adds a detail line of free text under the current line (at the end when there is none).
    ''' </summary>
    Private Sub CMS_addrow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CMS_addrow.Click
        Dim detail As String = InputBox("ใส่รายละเอียด", "เพิ่มรายละเอียด", "").Trim
        If detail = "" Then Exit Sub
        Dim index As Integer = -1
        If dgvSale.CurrentRow IsNot Nothing Then index = dgvSale.CurrentRow.Index + 1
        add_line("", detail, Nothing, "", Nothing, Nothing, index)
    End Sub

    Private Sub CMS_del_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CMS_del.Click
        If dgvSale.CurrentRow Is Nothing Then Exit Sub
        dgvSale.Rows.RemoveAt(dgvSale.CurrentRow.Index)
        run_item()
        cal_price()
    End Sub

    Private Sub dgvSale_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles dgvSale.RowsAdded
        run_item()
        cal_price()
    End Sub

    Private Sub dgvSale_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellContentClick

    End Sub

    Private Sub dgvSale_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvSale.CellMouseDown
        ' A right click makes the clicked cell current, so the line menu acts on that line.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
            dgvSale.CurrentCell = dgvSale(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    Private Sub dgvSale_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvSale.SelectionChanged
        If dgvSale.CurrentRow Is Nothing Then Exit Sub
        With dgvSale.CurrentRow
            qty_org = .Cells("Cqty").Value
            price_org = .Cells("Cprice").Value
            dis_org = .Cells("Cdiscount").Value
        End With
    End Sub

    ''' <summary>
    ''' A detail line keeps no quantity or price. On a product line the quantity must be a number
    ''' above 0, the price a number and the discount a number not above the price; otherwise the
    ''' line gets its values from before the edit back.
    ''' </summary>
    Private Sub dgvSale_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellEndEdit
        Try
            With dgvSale.Rows(e.RowIndex)
                If e.ColumnIndex <> Cqty.Index And e.ColumnIndex <> Cprice.Index And e.ColumnIndex <> Cdiscount.Index Then Exit Sub
                If is_detail(e.RowIndex) Then
                    .Cells(e.ColumnIndex).Value = Nothing
                    Exit Sub
                End If
                Dim msg As String = ""
                If Not (IsNumeric(.Cells("Cqty").Value) And IsNumeric(.Cells("Cprice").Value) And IsNumeric(.Cells("Cdiscount").Value)) Then
                    msg = "ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข"
                ElseIf CDbl(.Cells("Cqty").Value) <= 0 Then
                    msg = "จำนวนสินค้าต้องมากกว่า 0"
                ElseIf CDbl(.Cells("Cdiscount").Value) > CDbl(.Cells("Cprice").Value) Then
                    msg = "ส่วนลดต่อหน่วยต้องไม่เกินราคาต่อหน่วย"
                End If
                If msg <> "" Then
                    MsgBox(msg, MsgBoxStyle.Exclamation, msgbox_warning)
                    .Cells("Cqty").Value = qty_org
                    .Cells("Cprice").Value = price_org
                    .Cells("Cdiscount").Value = dis_org
                Else
                    qty_org = .Cells("Cqty").Value
                    price_org = .Cells("Cprice").Value
                    dis_org = .Cells("Cdiscount").Value
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvSale_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = Cqty.Index Or e.ColumnIndex = Cprice.Index Or e.ColumnIndex = Cdiscount.Index Then cal_price()
    End Sub

    ''' <summary>
    ''' While entering: on the discount a percent of the price is asked for and stored as an amount
    ''' per unit; on a detail line its text can be changed; elsewhere the product list opens.
    ''' </summary>
    Private Sub dgvSale_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellDoubleClick
        If Bsave.Enabled = False Or e.RowIndex < 0 Then Exit Sub
        With dgvSale.Rows(e.RowIndex)
            If is_detail(e.RowIndex) Then
                Dim detail As String = InputBox("ใส่รายละเอียด", "แก้ไขรายละเอียด", Convert.ToString(.Cells("Cname").Value)).Trim
                If detail <> "" Then .Cells("Cname").Value = detail
            ElseIf e.ColumnIndex = Cdiscount.Index And MCu31 <> "0" Then
                Dim sDis As String = InputBox("ชื่อสินค้า: " & .Cells("Cname").Value.ToString & vbCrLf & vbCrLf & "ใส่เปอร์เซ็นต์ส่วนลด" & vbCrLf & "(เฉพาะตัวเลข ไม่ต้องใส่เครื่องหมาย %)", "ใส่เปอร์เซ็นต์ส่วนลด")
                If sDis = "" Then Exit Sub
                If IsNumeric(sDis) AndAlso CDbl(sDis) >= 0 AndAlso CDbl(sDis) <= 100 Then
                    .Cells("Cdiscount").Value = num_value(.Cells("Cprice").Value) / 100 * CDbl(sDis)
                Else
                    MsgBox("กรุณาระบุเปอร์เซ็นต์ส่วนลดเป็นตัวเลข 0 - 100", MsgBoxStyle.Exclamation, msgbox_warning)
                End If
            ElseIf e.ColumnIndex <> Cqty.Index And e.ColumnIndex <> Cprice.Index And e.ColumnIndex <> Cdiscount.Index Then
                Badd_product.PerformClick()
            End If
        End With
    End Sub

    Private Sub dgvSale_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvSale.CellFormatting
        ' The discount's tooltip shows it as a percent of the line's price.
        If e.RowIndex < 0 Or e.ColumnIndex <> Cdiscount.Index Then Exit Sub
        Dim price As Double = num_value(dgvSale.Rows(e.RowIndex).Cells("Cprice").Value)
        If price = 0 Then Exit Sub
        dgvSale.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = Math.Round(num_value(e.Value) / price * 100, 2) & "%"
    End Sub

    Private Sub dis_type_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dis_type.SelectedIndexChanged, Tdis_rate.TextChanged, Tvat_rate.TextChanged, RvatIn.CheckedChanged
        cal_price()
    End Sub

    Private Sub Tdis_rate_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tdis_rate.KeyPress, Tvat_rate.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' Prints the shown quotation through the report preview (dtQu, one row per line with the
    ''' header, totals and remarks on each).
    ''' </summary>
    Private Sub Bprint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bprint.Click
        If Tid.Text = "" Or dgvSale.RowCount < 1 Then Exit Sub
        Try
            Dim sum_all As Double = cal_doc(dgvSale, "Cprice", "Cpricesum", Tdis_rate, dis_type, RvatIn, Tvat_rate, Tdis, Tsum_row, Tvat, Ttotal)
            Dim total As Double = num_value(CommaCut(Ttotal.Text))
            Dim ds As New DSSALE
            For r As Integer = 0 To dgvSale.RowCount - 1
                With dgvSale.Rows(r)
                    Dim detail As Boolean = is_detail(r)
                    ds.dtQu.AdddtQuRow(MTname, MTaddress1, MTaddress2, MTtel, MTvat_no,
                                       Tcus_name.Text, Tcus_address1.Text, Tcus_address2.Text, Tcus_tel.Text, Tcus_fax.Text, Tcus_contact.Text,
                                       Tid.Text, "*" & Tid.Text & "*", dtpdate.Value.ToString(format_dateDMY, dten), Tterm.Text,
                                       dtpterm.Value.ToString(format_dateDMY, dten), Tcondition.Text,
                                       Convert.ToString(.Cells("Citem").Value), Convert.ToString(.Cells("Cname").Value),
                                       If(detail, "", num_value(.Cells("Cqty").Value).ToString("#,##0.##")), Convert.ToString(.Cells("Cunit").Value),
                                       If(detail, "", num_value(.Cells("Cprice").Value).ToString("#,##0.00")),
                                       If(detail, "", num_value(.Cells("Cdiscount").Value).ToString("#,##0.00")),
                                       If(detail, "", num_value(.Cells("Cpricesum").Value).ToString("#,##0.00")),
                                       sum_all, num_value(CommaCut(Tsum_row.Text)), num_value(CommaCut(Tdis_rate.Text)), dis_type.Text,
                                       num_value(CommaCut(Tdis.Text)), num_value(CommaCut(Tvat_rate.Text)), num_value(CommaCut(Tvat.Text)), total,
                                       "(" & ThaiBaht(total) & ")", Tre1.Text, Tre2.Text, Tre3.Text, Logo_Path)
                End With
            Next
            Dim rpt As New rptQU
            rpt.SetDataSource(ds)
            Dim frm As New rptfrmPreview
            frm.crvPreview.ReportSource = rpt
            frm.Show()
        Catch ex As Exception
            MsgBox(str_print_error & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Sells the shown quotation: opens a bill on the sale screen when none is open, sets its
    ''' customer, price level, bill discount and VAT, and adds each product line through the sale
    ''' screen's own product_to_sale (which checks the product and its stock), then sets the line's
    ''' quantity, price and discount as quoted. Detail lines are not sold.
    ''' </summary>
    Private Sub BcopyToSale_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BcopyToSale.Click
        If Tid.Text = "" Or dgvSale.RowCount < 1 Then Exit Sub
        Try
            frmSale.MdiParent = frmMain
            frmSale.Show()
            frmSale.Activate()
            frmSale.WindowState = FormWindowState.Maximized
            If frmSale.Bsave.Enabled = False Then frmSale.Bopen.PerformClick()
            If frmSale.Bsave.Enabled = False Then Exit Sub
            frmSale.Tcus_id.Text = Tcus_id.Text
            frmSale.Tcus_name.Text = Tcus_name.Text
            frmSale.Tprice.Text = Tprice.Text
            For r As Integer = 0 To dgvSale.RowCount - 1
                If is_detail(r) Then Continue For
                Dim code As String = dgvSale.Rows(r).Cells("Ccode").Value.ToString
                Dim rows_before As Integer = frmSale.dgvSale.RowCount
                frmSale.product_to_sale(code)
                Dim row As DataGridViewRow = frmSale.dgvSale.CurrentRow
                If row Is Nothing OrElse Convert.ToString(row.Cells("Ccode").Value) <> code Then Continue For
                Dim qty As Double = num_value(dgvSale.Rows(r).Cells("Cqty").Value)
                ' A product already on the bill got one more unit there.
                If frmSale.dgvSale.RowCount = rows_before Then qty += num_value(row.Cells("Cqty").Value) - 1
                Dim price As Double = num_value(dgvSale.Rows(r).Cells("Cprice").Value)
                Dim discount As Double = num_value(dgvSale.Rows(r).Cells("Cdiscount").Value)
                row.Cells("Cqty").Value = qty
                row.Cells("Cprice").Value = price
                row.Cells("Cdiscount").Value = discount
                row.Cells("Cpricesum").Value = qty * (price - discount)
                row.Cells("Ccostsum").Value = qty * num_value(row.Cells("Ccost").Value)
            Next
            frmSale.Tdis_rate.Text = Tdis_rate.Text
            frmSale.dis_type.Text = dis_type.Text
            If RvatIn.Checked Then frmSale.RvatIn.Checked = True Else frmSale.RvatOut.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves the buttons, so each clip is redone at its paint after a resize.
    ''' </summary>
    Private Sub Bsave_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles _
                            Badd.Paint, Badd_product.Paint, Bcancel.Paint, Bcopy.Paint, Bdel.Paint, Bedit.Paint, Bsave.Paint, _
                            Bprint.Paint, BcopyToSale.Paint, BshowPproduct.Paint, PanelUCproduct.Paint
        BorderRadius5(sender)
    End Sub

End Class
