''' <summary>
''' Purchase orders. A PO is kept in orderlist, one row a line with the header on each line, as
''' frmStockIn.showOrderData reads it to receive the goods; its remarks in remarkpo. Badd starts a
''' new number, Bedit and Bcopy take the PO on the screen, Bsave writes it; writing a number into Tid
''' while nothing is being edited shows that PO.
''' </summary>
Partial Public Class frmPO
    ''' <summary>
    ''' The form's own connection. Load opens it with strconn and FormClosed closes it. get_table,
    ''' delete_PO and Bsave all run on it, and show_company does nothing until it is open.
    ''' </summary>
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    ''' <summary>
    ''' One command shared by every query on this form. Each user clears its Parameters and sets
    ''' CommandText before running it. Bsave attaches its transaction here, so the transaction must
    ''' be set back to Nothing after a commit or a rollback.
    ''' </summary>
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    ''' <summary>
    ''' The reader get_table opens. It must be closed before Cmd runs again on the same connection,
    ''' and the Finally in get_table makes sure of that.
    ''' </summary>
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader
    ''' <summary>
    ''' A single product-bar instance, handed to show_product_bar on every BshowPproduct click, so
    ''' the bar is reused rather than rebuilt.
    ''' </summary>
    Dim frmUCpro As New frmUCproductBar
    ' True while the PO on the screen is being edited under its own number (Bedit); a new or copied
    ' PO has a new number.
    Dim PO_edit As Boolean = False
    ''' <summary>
    ''' Quantity, cost and discount of the line being edited, as captured by CellBeginEdit.
    ''' CellEndEdit puts them back when the new values fail its checks. They only ever hold the row
    ''' whose edit began last.
    ''' </summary>
    Dim qty_org, cost_org, dis_org As Object

    ''' <summary>
    ''' Opens the connection first, because clear_form already queries the supplier through Tcom_id.
    ''' A failed open only shows a message, and the form still loads.
    ''' </summary>
    Private Sub frmPO_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' ConnectionString cannot be changed while the connection is open, so any open
                ' connection is closed before the string is set.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        ' Gives every column header the shared grid font.
        For c As Integer = 0 To dgvSale.ColumnCount - 1
            dgvSale.Columns(c).HeaderCell.Style.Font = fontdgv
        Next
        ' The discount-type list is filled from DisType, and its first entry is the default.
        ' clear_form sets that default again for each new PO.
        dis_type.Items.AddRange(DisType)
        dis_type.Text = DisType(0)
        ' clear_form runs before standby because input_enabled reads Tid.Text. With Tid empty,
        ' Bedit, Bcopy, Bdel and Bprint start disabled.
        clear_form()
        standby()
    End Sub

    ''' <summary>
    ''' Closing errors are ignored so the form can always close.
    ''' </summary>
    Private Sub frmPO_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Passes the highest last six characters of Oid in orderlist, with Bill_PO, to run_doc_id, and
    ''' shows its result in Tid. Badd and Bcopy call ready() first: with Bsave enabled,
    ''' Tid_TextChanged does not try to load this new number as a saved PO.
    ''' </summary>
    Sub run_id()
        Try
            Cmd.Connection = Conn
            Tid.Text = run_doc_id(Cmd, "SELECT MAX(RIGHT(Oid,6)) FROM orderlist", Bill_PO)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The rows of a query on the form's connection; the arguments after the SQL are pairs of a
    ''' parameter name and its value.
    ''' </summary>
    Function get_table(ByVal sql As String, ByVal ParamArray name_value() As Object) As DataTable
        ' Parameter names and values come in pairs. For example, ("@cid", "C1") adds one
        ' parameter, and four arguments add two. With an odd count, the loop bound Length-2 leaves
        ' the last argument unused.
        Dim dt As New DataTable
        With Cmd
            .CommandType = CommandType.Text
            ' Parameters are cleared first so values from the previous query on the shared Cmd are
            ' not sent again.
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = sql
            For i As Integer = 0 To name_value.Length - 2 Step 2
                .Parameters.AddWithValue(name_value(i), name_value(i + 1))
            Next
            ' The whole result is loaded into the DataTable, so callers work on rows after the
            ' reader is already closed.
            Dr = .ExecuteReader
            Try
                dt.Load(Dr)
            Finally
                Dr.Close()
            End Try
        End With
        Return dt
    End Function

    ''' <summary>
    ''' Switches the form between writing and standby. product_to_PO, Tid_TextChanged,
    ''' CellBeginEdit, CellDoubleClick and CMS_PO_Opening all treat Bsave.Enabled as the writing
    ''' flag, so Bsave must stay under this switch.
    ''' </summary>
    Sub input_enabled(ByVal on_edit As Boolean)
        BScom.Enabled = on_edit
        Badd_Row.Enabled = on_edit
        Torder_date.Enabled = on_edit
        Tsend_date.Enabled = on_edit
        Tcontact.Enabled = on_edit
        Tcredit_day.Enabled = on_edit
        Tcondition.Enabled = on_edit
        Raddress_head.Enabled = on_edit
        Raddress_branch.Enabled = on_edit
        ' The branch list is usable only while writing with the branch address chosen.
        CBbranch.Enabled = on_edit And Raddress_branch.Checked
        Tdis_rate.Enabled = on_edit
        dis_type.Enabled = on_edit
        RvatIn.Enabled = on_edit
        RvatOut.Enabled = on_edit
        Tvat_rate.Enabled = on_edit
        Tre1.Enabled = on_edit
        Tre2.Enabled = on_edit
        Tre3.Enabled = on_edit
        cbox_remark.Enabled = on_edit
        Bsave.Enabled = on_edit
        Bcancel.Enabled = on_edit
        ' Starting a new PO and opening the PO list are only possible outside writing.
        Badd.Enabled = Not on_edit
        Bsearch_id.Enabled = Not on_edit
        ' Edit, copy, delete and print work on a PO shown on the screen.
        Bedit.Enabled = Not on_edit And Tid.Text <> ""
        Bcopy.Enabled = Bedit.Enabled
        Bdel.Enabled = Bedit.Enabled
        Bprint.Enabled = Bedit.Enabled
    End Sub

    Sub standby()
        input_enabled(False)
    End Sub

    Sub ready()
        input_enabled(True)
    End Sub

    ''' <summary>
    ''' Resets the screen to an empty PO. Setting Tcom_id runs show_company through
    ''' Tcom_id_TextChanged, but only if the text actually changes. Tcom_name is then overwritten
    ''' with str_unknown(1), whatever show_company wrote.
    ''' </summary>
    Sub clear_form()
        Tid.Clear()
        Torder_date.Value = Now.Date
        Tsend_date.Value = Now.Date
        Tcontact.Clear()
        Tcredit_day.Text = ""
        Tcondition.Clear()
        Tcom_id.Text = str_unknown(0)
        Tcom_name.Text = str_unknown(1)
        ' If head office was not already chosen, this runs Raddress_CheckedChanged, which reloads
        ' the supplier's head-office address.
        Raddress_head.Checked = True
        dgvSale.Rows.Clear()
        Tdis_rate.Text = "0.00"
        dis_type.Text = DisType(0)
        RvatIn.Checked = True
        ' The VAT rate starts from MTvat_rate with two decimals; for example, 7 shows as "7.00".
        Tvat_rate.Text = CDbl(MTvat_rate).ToString("#,##0.00")
        Tre1.Clear()
        Tre2.Clear()
        Tre3.Clear()
        ' Recomputes the totals for the now empty grid so no earlier figures stay on screen.
        cal_price()
    End Sub

    ''' <summary>
    ''' Passes the grid, the cost and line-sum column names, the discount and VAT controls, and the
    ''' total boxes to cal_doc. Any error is swallowed, so a total that cannot be computed just
    ''' stays as it was.
    ''' </summary>
    Sub cal_price()
        Try
            cal_doc(dgvSale, "Ccost", "Ccostsum", Tdis_rate, dis_type, RvatIn, Tvat_rate, Tdis, Tsum_row, Tvat, Ttotal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds the product's line at quantity 1 and the product's cost (from frmProduct and the side
    ''' product bar while Pro_to_PO is set). Nothing is added while no PO is being written.
    ''' </summary>
    Public Sub product_to_PO(ByVal code As String)
        ' Products are only taken while a PO is being written, which Bsave.Enabled signals.
        If Bsave.Enabled = False Then Exit Sub
        If code = "" Then Exit Sub
        Try
            ' The LEFT JOIN still finds a product that has no type. Its type_name is then DBNull,
            ' which ToString turns into an empty string.
            Dim dt As DataTable = get_table("SELECT p.Pcode, pt.type_name, p.Pname1, p.Punit, p.Pcost FROM product p LEFT JOIN producttype pt ON p.type_id = pt.type_id WHERE p.Pcode=@Pcode", "@Pcode", code)
            If dt.Rows.Count = 0 Then
                MsgBox("ไม่มีรหัสสินค้า : " & code & " อยู่ในระบบ", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            With dt.Rows(0)
                ' Values follow the grid's column order: code, type, name, quantity 1, unit, cost,
                ' discount 0, and a line sum equal to the cost. Adding the row raises RowsAdded,
                ' which recomputes the totals.
                dgvSale.Rows.Add(.Item("Pcode").ToString, .Item("type_name").ToString, .Item("Pname1").ToString, 1.0, .Item("Punit").ToString, CDbl(.Item("Pcost")), 0.0, CDbl(.Item("Pcost")))
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The supplier in Tcom_id: name, head-office address, phone and fax from company, and its
    ''' branch numbers from companybranch into CBbranch.
    ''' </summary>
    Sub show_company()
        ' The designer sets Tcom_id before the form has its connection.
        If Conn.State <> ConnectionState.Open Then Exit Sub
        Try
            ' When the supplier is found, its head-office details fill the boxes. When it is not
            ' found, they are cleared.
            Dim dt As DataTable = get_table("SELECT cname, caddress1, caddress2, ctel, cfax FROM company WHERE cid=@cid", "@cid", Tcom_id.Text)
            If dt.Rows.Count > 0 Then
                Tcom_name.Text = dt.Rows(0).Item("cname").ToString
                Tcom_address1.Text = dt.Rows(0).Item("caddress1").ToString
                Tcom_address2.Text = dt.Rows(0).Item("caddress2").ToString
                Tcom_tel.Text = dt.Rows(0).Item("ctel").ToString
                Tcom_fax.Text = dt.Rows(0).Item("cfax").ToString
            Else
                Tcom_name.Clear()
                Tcom_address1.Clear()
                Tcom_address2.Clear()
                Tcom_tel.Clear()
                Tcom_fax.Clear()
            End If
            ' The branch list is rebuilt for this supplier, which leaves no branch selected.
            ' Tcom_id_TextChanged then picks the first branch when the branch address is chosen.
            CBbranch.Items.Clear()
            Tbranch_name.Clear()
            For Each row As DataRow In get_table("SELECT cbranch_no FROM companybranch WHERE cid=@cid ORDER BY cbranch_no", "@cid", Tcom_id.Text).Rows
                CBbranch.Items.Add(row("cbranch_no").ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Tcom_id_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tcom_id.TextChanged
        show_company()
        ' After show_company cleared the list, the selected index is -1. Setting it to 0 is
        ' therefore a real change, and it loads that branch's address.
        If Raddress_branch.Checked And CBbranch.Items.Count > 0 Then CBbranch.SelectedIndex = 0
    End Sub

    Private Sub BScom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BScom.Click
        ' Only com_to_PO is raised, so the company chosen in frmCompany goes to this PO and to no
        ' other screen.
        com_to_PO = True
        com_to_POData = False
        com_to_stockin = False
        com_to_stockinData = False
        frmCompany.Show()
        frmCompany.Activate()
    End Sub

    ''' <summary>
    ''' Head office shows the supplier's own address; a branch shows the address of the branch
    ''' chosen in CBbranch (the first one to begin with).
    ''' </summary>
    Private Sub Raddress_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Raddress_head.CheckedChanged, Raddress_branch.CheckedChanged
        ' The event fires for both radio buttons. The one being unchecked is skipped so the work
        ' runs once per switch.
        If CType(sender, RadioButton).Checked = False Then Exit Sub
        CBbranch.Enabled = Raddress_branch.Checked And Raddress_branch.Enabled
        If Raddress_head.Checked Then
            show_company()
        ElseIf CBbranch.Items.Count > 0 Then
            ' Setting SelectedIndex to the value it already holds raises no event. At index 0 the
            ' handler is therefore called directly to load the first branch's address; otherwise
            ' setting the index raises the event.
            If CBbranch.SelectedIndex = 0 Then CBbranch_SelectedIndexChanged(CBbranch, EventArgs.Empty) Else CBbranch.SelectedIndex = 0
        End If
    End Sub

    Private Sub CBbranch_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBbranch.SelectedIndexChanged
        ' Nothing is loaded with no branch selected or while the head-office address is chosen.
        If CBbranch.SelectedIndex < 0 Or Raddress_branch.Checked = False Then Exit Sub
        Try
            Dim dt As DataTable = get_table("SELECT cbranch_name, caddress1, caddress2 FROM companybranch WHERE cid=@cid AND cbranch_no=@cbranch_no", "@cid", Tcom_id.Text, "@cbranch_no", CBbranch.Text)
            If dt.Rows.Count > 0 Then
                Tbranch_name.Text = dt.Rows(0).Item("cbranch_name").ToString
                Tcom_address1.Text = dt.Rows(0).Item("caddress1").ToString
                Tcom_address2.Text = dt.Rows(0).Item("caddress2").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. clear_form empties the screen, ready enables Bsave so run_id's number is
    ''' not looked up, and then the default remarks are written again, because clear_form cleared
    ''' Tre1 to Tre3.
    ''' </summary>
    Private Sub Badd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd.Click
        clear_form()
        PO_edit = False
        ready()
        run_id()
        If cbox_remark.Checked Then cbox_remark_CheckedChanged(cbox_remark, EventArgs.Empty)
    End Sub

    Private Sub Bedit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bedit.Click
        If Tid.Text = "" Then Exit Sub
        ' The number and lines stay on screen. Bsave will delete the saved rows and write this PO
        ' again under the same Oid.
        PO_edit = True
        ready()
    End Sub

    ''' <summary>
    ''' The PO on the screen, lines and all, becomes a new PO under a new number dated today.
    ''' </summary>
    Private Sub Bcopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcopy.Click
        ' The header, lines and remarks stay as they are, and only the number and the two dates
        ' change. As in Badd, ready runs before run_id.
        If Tid.Text = "" Then Exit Sub
        PO_edit = False
        ready()
        run_id()
        Torder_date.Value = Now.Date
        Tsend_date.Value = Now.Date
    End Sub

    Private Sub Bcancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcancel.Click
        ' Nothing has been written since Bedit, Badd or Bcopy, so cancelling leaves any saved PO
        ' as it was.
        PO_edit = False
        clear_form()
        standby()
    End Sub

    ''' <summary>
    ''' Deletes the lines and the remarks of the PO in Tid, with one parameter for both statements.
    ''' There is no Catch here, so errors reach the caller. Within Bsave they run inside its
    ''' transaction, while from Bdel they do not.
    ''' </summary>
    Sub delete_PO()
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .Parameters.AddWithValue("@Oid", Tid.Text)
            .CommandText = "DELETE FROM orderlist WHERE Oid=@Oid"
            .ExecuteNonQuery()
            .CommandText = "DELETE FROM remarkpo WHERE Oid=@Oid"
            .ExecuteNonQuery()
        End With
    End Sub

    Private Sub Bdel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bdel.Click
        If Tid.Text = "" Then Exit Sub
        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        If MsgBox("ต้องการลบใบสั่งซื้อเลขที่ " & Tid.Text & " ใช่หรือไม่", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, msgbox_confirm) <> MsgBoxResult.Yes Then Exit Sub
        Try
            delete_PO()
            ' After the delete, the screen is emptied and standby disables the buttons that need a
            ' number.
            clear_form()
            standby()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Bsave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsave.Click
        ' A PO is only saved when it has at least one line.
        If dgvSale.RowCount = 0 Then
            MsgBox("กรุณาเลือกรายการสินค้าก่อนบันทึกใบสั่งซื้อ", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        ' A cell still being typed in is committed first. This runs the CellEndEdit checks before
        ' the totals and values are read.
        dgvSale.EndEdit()
        cal_price()
        Dim Tr As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        Try
            ' The delete of an edited PO, every line and the remarks are committed together or not
            ' at all.
            Tr = Conn.BeginTransaction
            Cmd.Transaction = Tr
            ' An edited PO is written anew under its number.
            If PO_edit Then delete_PO()
            With Cmd
                ' One orderlist row is written per grid line, with the whole header repeated on
                ' each. The SQL is set once, and the parameters are rebuilt for every line.
                .CommandText = "INSERT INTO orderlist (Oid, Oorder_date, Ocontact, Osend_date, Ocredit_day, Ocondition, cid, Oaddress, Obranch_no, Pcode, Oqty, Ounit, Ocost, Odiscount, Odis_rate, Odis_type, Odis, Ovattype, Ovat) " &
                               "VALUES (@Oid, @Oorder_date, @Ocontact, @Osend_date, @Ocredit_day, @Ocondition, @cid, @Oaddress, @Obranch_no, @Pcode, @Oqty, @Ounit, @Ocost, @Odiscount, @Odis_rate, @Odis_type, @Odis, @Ovattype, @Ovat)"
                For r As Integer = 0 To dgvSale.RowCount - 1
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Oid", Tid.Text)
                    .Parameters.AddWithValue("@Oorder_date", Torder_date.Value.Date)
                    .Parameters.AddWithValue("@Ocontact", Tcontact.Text)
                    .Parameters.AddWithValue("@Osend_date", Tsend_date.Value.Date)
                    ' "30 วัน" is kept as 30; cash ("เงินสด") as 0.
                    .Parameters.AddWithValue("@Ocredit_day", CInt(Val(Tcredit_day.Text)))
                    .Parameters.AddWithValue("@Ocondition", Tcondition.Text)
                    .Parameters.AddWithValue("@cid", Tcom_id.Text)
                    ' Branch is stored as "1" and head office as "0", with Obranch_no empty for
                    ' head office. showPOData reads the same codes back.
                    .Parameters.AddWithValue("@Oaddress", If(Raddress_branch.Checked, "1", "0"))
                    .Parameters.AddWithValue("@Obranch_no", If(Raddress_branch.Checked, CBbranch.Text, ""))
                    .Parameters.AddWithValue("@Pcode", dgvSale.Rows(r).Cells("Ccode").Value.ToString)
                    .Parameters.AddWithValue("@Oqty", num_value(dgvSale.Rows(r).Cells("Cqty").Value))
                    .Parameters.AddWithValue("@Ounit", dgvSale.Rows(r).Cells("Cunit").Value.ToString)
                    .Parameters.AddWithValue("@Ocost", num_value(dgvSale.Rows(r).Cells("Ccost").Value))
                    .Parameters.AddWithValue("@Odiscount", num_value(dgvSale.Rows(r).Cells("Cdiscount").Value))
                    ' The discount, discount type, discount amount, VAT type and VAT rate belong
                    ' to the whole PO, but they are stored on every line.
                    .Parameters.AddWithValue("@Odis_rate", num_value(Tdis_rate.Text))
                    .Parameters.AddWithValue("@Odis_type", dis_type.Text)
                    .Parameters.AddWithValue("@Odis", num_value(Tdis.Text))
                    ' RvatIn is stored as 0 and RvatOut as 1. showPOData checks RvatIn when it
                    ' reads "0".
                    .Parameters.AddWithValue("@Ovattype", If(RvatIn.Checked, 0, 1))
                    .Parameters.AddWithValue("@Ovat", num_value(Tvat_rate.Text))
                    .ExecuteNonQuery()
                Next
                .Parameters.Clear()
                ' One remarkpo row is written per save, even when all three remark lines are
                ' empty.
                .CommandText = "INSERT INTO remarkpo (Oid, re_row1, re_row2, re_row3) VALUES (@Oid, @re_row1, @re_row2, @re_row3)"
                .Parameters.AddWithValue("@Oid", Tid.Text)
                .Parameters.AddWithValue("@re_row1", Tre1.Text)
                .Parameters.AddWithValue("@re_row2", Tre2.Text)
                .Parameters.AddWithValue("@re_row3", Tre3.Text)
                .ExecuteNonQuery()
            End With
            Tr.Commit()
            ' Cmd is detached from the finished transaction so later queries on it run without
            ' one.
            Cmd.Transaction = Nothing
            PO_edit = False
            ' standby disables editing. Tid still holds the number, so edit, copy, delete and
            ' print become available.
            standby()
            MsgBox("บันทึกใบสั่งซื้อเลขที่ " & Tid.Text & " เรียบร้อยแล้ว", MsgBoxStyle.Information, msgbox_info)
        Catch ex As Exception
            ' Every write in this save is undone. PO_edit and the writing state are left as they
            ' were, so the user can correct the PO and save again.
            rollback_tr(Tr)
            Cmd.Transaction = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a saved PO: its header, lines and remarks, in place of what the screen held.
    ''' </summary>
    Sub showPOData(ByVal order_id As String)
        Try
            ' The LEFT JOINs keep lines whose product or type is gone. Their name and type then
            ' show empty.
            Dim dt As DataTable = get_table("SELECT o.*, p.Pname1, pt.type_name FROM (orderlist o LEFT JOIN product p ON o.Pcode = p.Pcode) LEFT JOIN producttype pt ON p.type_id = pt.type_id WHERE o.Oid=@Oid", "@Oid", order_id)
            If dt.Rows.Count = 0 Then
                MsgBox("ไม่มีข้อมูลใบสั่งซื้อเลขที่ " & order_id, MsgBoxStyle.Information, msgbox_info)
                Exit Sub
            End If
            ' Every row carries the same header, so the first one is enough to fill it.
            With dt.Rows(0)
                Torder_date.Value = CDate(.Item("Oorder_date"))
                Tsend_date.Value = CDate(.Item("Osend_date"))
                Tcontact.Text = .Item("Ocontact").ToString
                ' A credit of 0 shows as the first item in the Tcredit_day list, and any other
                ' value as the number followed by " วัน". For example, 30 gives "30 วัน", which
                ' Bsave reads back as 30 through Val.
                Tcredit_day.Text = If(CInt(.Item("Ocredit_day")) = 0, Tcredit_day.Items(0).ToString, .Item("Ocredit_day").ToString & " วัน")
                Tcondition.Text = .Item("Ocondition").ToString
                ' This runs show_company and rebuilds the branch list, which the branch selection
                ' just below depends on.
                Tcom_id.Text = .Item("cid").ToString
                If .Item("Oaddress").ToString = "1" Then
                    Raddress_branch.Checked = True
                    ' Checking the branch button first selects the first branch. The saved branch
                    ' is then chosen by its number. If that number is no longer listed, IndexOf
                    ' gives -1 and no branch is selected.
                    CBbranch.SelectedIndex = CBbranch.Items.IndexOf(.Item("Obranch_no").ToString)
                Else
                    Raddress_head.Checked = True
                End If
                Tdis_rate.Text = .Item("Odis_rate").ToString
                dis_type.Text = .Item("Odis_type").ToString
                If .Item("Ovattype").ToString = "0" Then RvatIn.Checked = True Else RvatOut.Checked = True
                ' The stored rate is shown with two decimals, for example 7 as "7.00".
                Tvat_rate.Text = num_value(.Item("Ovat")).ToString("#,##0.00")
            End With
            ' The line sum is added as 0. Each added row raises RowsAdded, and the final cal_price
            ' computes the sums from quantity, cost and discount.
            dgvSale.Rows.Clear()
            For Each row As DataRow In dt.Rows
                dgvSale.Rows.Add(row("Pcode").ToString, row("type_name").ToString, row("Pname1").ToString, row("Oqty"), row("Ounit").ToString, row("Ocost"), row("Odiscount"), 0)
            Next
            ' Without a remarkpo row, all three remark lines are shown empty.
            Dim re As DataTable = get_table("SELECT re_row1, re_row2, re_row3 FROM remarkpo WHERE Oid=@Oid", "@Oid", order_id)
            Tre1.Text = If(re.Rows.Count > 0, re.Rows(0)("re_row1").ToString, "")
            Tre2.Text = If(re.Rows.Count > 0, re.Rows(0)("re_row2").ToString, "")
            Tre3.Text = If(re.Rows.Count > 0, re.Rows(0)("re_row3").ToString, "")
            cal_price()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Tid_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tid.TextChanged
        ' A number written here from outside (the PO list) is shown; the numbers run_id gives a PO
        ' being written are not looked up.
        If Bsave.Enabled = False And Tid.Text <> "" Then
            showPOData(Tid.Text)
            ' With Tid now filled, standby enables edit, copy, delete and print for this PO.
            standby()
        End If
    End Sub

    Private Sub Bsearch_id_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsearch_id.Click
        ' The PO list opens as a child of frmMain. Going through Normal before Maximized makes it
        ' maximized even when it was minimized.
        frmPOData.MdiParent = frmMain
        frmPOData.Show()
        frmPOData.Activate()
        frmPOData.WindowState = FormWindowState.Normal
        frmPOData.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The product list and the side bar send their products to this PO alone.
    ''' </summary>
    Sub set_Pro_to_PO()
        Pro_to_sale = False
        Pro_to_PO = True
        Pro_to_StockIn = False
        Pro_to_QU = False
        Pro_to_Barcode = False
        Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False
    End Sub

    Private Sub Badd_Row_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd_Row.Click
        PanelUCproduct.Visible = False
        set_Pro_to_PO()
        ' row_dgv gets the index of the last line, which is -1 when the grid is empty.
        row_dgv = dgvSale.RowCount - 1
        frmProduct.Show()
        frmProduct.Activate()
    End Sub

    Private Sub BshowPproduct_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BshowPproduct.Click
        show_product_bar(Me, PanelUCproduct, BshowPproduct, frmUCpro)
        ' The flags are set after the bar is shown, so products picked in the bar come to this PO.
        set_Pro_to_PO()
    End Sub

    Private Sub cbox_remark_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbox_remark.CheckedChanged
        ' Checking the box fills the three remark lines from remark_def_PO. Unchecking leaves the
        ' text as it is.
        If cbox_remark.Checked Then
            Tre1.Text = remark_def_PO(0)
            Tre2.Text = remark_def_PO(1)
            Tre3.Text = remark_def_PO(2)
        End If
    End Sub

    Private Sub Tre1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tre1.KeyPress
        ' Enter moves down to the next remark line. Tre3 has no such handler.
        If e.KeyChar = Chr(13) Then Tre2.Focus()
    End Sub

    Private Sub Tre2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tre2.KeyPress
        If e.KeyChar = Chr(13) Then Tre3.Focus()
    End Sub

    ''' <summary>
    ''' Any change to the discount rate, discount type, VAT type or VAT rate recomputes the totals.
    ''' </summary>
    Private Sub totals_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles Tdis_rate.TextChanged, Tvat_rate.TextChanged, dis_type.SelectedIndexChanged, RvatIn.CheckedChanged, RvatOut.CheckedChanged
        cal_price()
    End Sub

    ''' <summary>
    ''' Rows added by product_to_PO or showPOData each recompute the totals.
    ''' </summary>
    Private Sub dgvSale_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles dgvSale.RowsAdded
        cal_price()
    End Sub

    Private Sub dgvSale_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellValueChanged
        ' Header cells (index -1) are ignored, and only the three number columns recompute the
        ' totals.
        If e.RowIndex < 0 Then Exit Sub
        Dim col As String = dgvSale.Columns(e.ColumnIndex).Name
        If col = "Cqty" Or col = "Ccost" Or col = "Cdiscount" Then cal_price()
    End Sub

    Private Sub dgvSale_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles dgvSale.CellBeginEdit
        ' The lines are read-only while no PO is being written.
        If Bsave.Enabled = False Then
            e.Cancel = True
            Exit Sub
        End If
        With dgvSale.Rows(e.RowIndex)
            ' The values are saved before the edit so CellEndEdit can restore them.
            qty_org = .Cells("Cqty").Value
            cost_org = .Cells("Ccost").Value
            dis_org = .Cells("Cdiscount").Value
        End With
    End Sub

    ''' <summary>
    ''' Quantity, cost and discount must be numbers, not below 0, and the discount no more than the
    ''' cost; otherwise the line goes back to its values from before the edit.
    ''' </summary>
    Private Sub dgvSale_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellEndEdit
        With dgvSale.Rows(e.RowIndex)
            Dim qty As Object = .Cells("Cqty").Value
            Dim cost As Object = .Cells("Ccost").Value
            Dim dis As Object = .Cells("Cdiscount").Value
            ' For example, a quantity of "abc" fails IsNumeric. A cost of 100 with a discount of
            ' 120 fails because 120 > 100. A discount of 100 on a cost of 100 passes.
            If IsNumeric(qty) And IsNumeric(cost) And IsNumeric(dis) Then
                If CDbl(qty) >= 0 And CDbl(cost) >= 0 And CDbl(dis) >= 0 And CDbl(dis) <= CDbl(cost) Then Exit Sub
            End If
            MsgBox("ค่านี้ไม่ถูกต้อง กรุณาระบุจำนวนเป็นตัวเลข และส่วนลดต้องไม่เกินราคาต่อหน่วย", MsgBoxStyle.Exclamation, msgbox_warning)
            ' Putting the old values back raises CellValueChanged, which recomputes the totals.
            .Cells("Cqty").Value = qty_org
            .Cells("Ccost").Value = cost_org
            .Cells("Cdiscount").Value = dis_org
        End With
    End Sub

    Private Sub dgvSale_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellDoubleClick
        Try
            ' Double-clicks work only while writing and only on a line, not on the header.
            If Bsave.Enabled = False Or e.RowIndex < 0 Then Exit Sub
            If e.ColumnIndex = dgvSale.Columns("Cdiscount").Index Then
                ' On the discount column, the discount is entered through discount_percent_input
                ' with the cost column. Any other column opens the product list as Badd_Row does.
                discount_percent_input(dgvSale, "Ccost")
            Else
                Badd_Row_Click(Badd_Row, EventArgs.Empty)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvSale_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSale.CellContentClick
        ' The PO grid has no button or link cells.
    End Sub

    Private Sub dgvSale_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvSale.CellFormatting
        ' discount_tooltip is applied to every cell as it is formatted, with the cost column
        ' passed along.
        discount_tooltip(dgvSale, e, "Ccost")
    End Sub

    Private Sub dgvSale_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dgvSale.CellMouseDown
        ' A right click makes the clicked cell current, so the menu's delete takes that line.
        If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            dgvSale.CurrentCell = dgvSale(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    Private Sub CMS_PO_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_PO.Opening
        ' The menu opens only while writing and with a current line. Its first item shows that
        ' line's product name.
        If Bsave.Enabled = False Or dgvSale.CurrentRow Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        CMS_pro_name.Text = dgvSale.CurrentRow.Cells("Cname").Value.ToString
    End Sub

    Private Sub CMS_del_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CMS_del.Click
        If dgvSale.CurrentRow Is Nothing Then Exit Sub
        ' Deleting a row does not run any handler that recomputes, so cal_price is called here.
        dgvSale.Rows.Remove(dgvSale.CurrentRow)
        cal_price()
    End Sub

    ''' <summary>
    ''' The PO on the screen through the Crystal report rptPO (one dtPO row a line, the header on
    ''' each) in the preview window.
    ''' </summary>
    Private Sub Bprint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bprint.Click
        ' An empty PO is not printed.
        If dgvSale.RowCount = 0 Then Exit Sub
        Try
            Dim comSet As New DSSALE
            ' The totals are recomputed so the report gets current figures, and cal_doc's return
            ' value goes into every row as sum_all.
            Dim sum_all As Double = cal_doc(dgvSale, "Ccost", "Ccostsum", Tdis_rate, dis_type, RvatIn, Tvat_rate, Tdis, Tsum_row, Tvat, Ttotal)
            For r As Integer = 0 To dgvSale.RowCount - 1
                With dgvSale.Rows(r)
                    ' Values are passed by position in dtPO's column order. The quantity uses
                    ' "#,##0.##", so 2 prints as "2" and 1.5 as "1.5". The dates use
                    ' format_dateDMY with dten, and the total in words comes from ThaiBaht.
                    comSet.dtPO.AdddtPORow(MTname, MTaddress1, MTaddress2, MTtel, MTvat_no, Tcom_name.Text, Tcom_address1.Text, Tcom_address2.Text, Tcom_tel.Text, Tcom_fax.Text,
                                           If(Raddress_head.Checked, Raddress_head.Text, ""), If(Raddress_branch.Checked, Raddress_branch.Text, ""), If(Raddress_branch.Checked, CBbranch.Text, ""),
                                           Tid.Text, "*" & Tid.Text & "*", Torder_date.Value.ToString(format_dateDMY, dten), Tcontact.Text, Tsend_date.Value.ToString(format_dateDMY, dten), Tcredit_day.Text, Tcondition.Text,
                                           .Cells("Ccode").Value.ToString, .Cells("Cname").Value.ToString, num_value(.Cells("Cqty").Value).ToString("#,##0.##"), .Cells("Cunit").Value.ToString,
                                           num_value(.Cells("Ccost").Value), num_value(.Cells("Cdiscount").Value), num_value(.Cells("Ccostsum").Value),
                                           sum_all, num_value(Tsum_row.Text), num_value(Tdis_rate.Text), dis_type.Text, num_value(Tdis.Text), num_value(Tvat_rate.Text), num_value(Tvat.Text), num_value(Ttotal.Text),
                                           ThaiBaht(num_value(Ttotal.Text)), Tre1.Text, Tre2.Text, Tre3.Text, Logo_Path)
                End With
            Next
            ' Each print fills a new report from the dataset and opens it in a new preview window.
            Dim report As New rptPO
            report.SetDataSource(comSet)
            Dim frm1 As New rptfrmPreview
            frm1.crvPreview.ReportSource = report
            frm1.Show()
        Catch ex As Exception
            MsgBox(str_print_error & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Buttons_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Badd.Paint, Badd_Row.Paint, Bcancel.Paint, Bcopy.Paint, Bdel.Paint, Bedit.Paint, Bsave.Paint, Bprint.Paint, BshowPproduct.Paint, PanelUCproduct.Paint
        ' Each listed button and the product panel gets rounded corners from BorderRadius5 every
        ' time it is painted.
        BorderRadius5(sender)
    End Sub
End Class
