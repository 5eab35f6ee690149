Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
''' <summary>
''' Product lookup form. It reads stock totals from a central MySQL database. For a chosen row, it
''' opens frmAddProduct pre-filled so the product can be copied into the local MS-Access database.
''' Both connections open once in Load and stay open until FormClosed. The query methods share
''' Cmd/Cmd_Acc and Dr/Dr_Acc, so each one resets its command and closes its reader before the next
''' query runs.
''' </summary>
Public Class frmProTransOnline
    'ฐานข้อมูล MySQL
    Private Conn As New MySqlConnection
    ''' <summary>
    ''' Command object shared by showProduct, load_ProductType and show_Select_Pro. Its text and
    ''' parameters persist between calls, so every user first resets CommandType, clears Parameters
    ''' and reassigns Connection.
    ''' </summary>
    Private Cmd As New MySqlCommand
    Private da As MySqlDataAdapter
    Private ds As New DataSet
    Private dt As DataTable
    Private Tr As MySqlTransaction
    ''' <summary>
    ''' Reader on Conn. It must be closed before the next ExecuteReader on the same MySQL
    ''' connection, which is why each branch that opens it also closes it.
    ''' </summary>
    Private Dr As MySqlDataReader

    'ฐานข้อมูล MS-Access 
    Private Conn_Acc As New OleDbConnection
    ''' <summary>
    ''' Shared OleDb command for showType, Add_Type and checkCodeAlready against the local Access
    ''' database.
    ''' </summary>
    Private Cmd_Acc As New OleDbCommand
    Private da_Acc As OleDbDataAdapter
    ''' <summary>
    ''' Holds the transaction started in Add_Type so its Catch block can pass it to rollback_tr.
    ''' </summary>
    Private Tr_Acc As OleDbTransaction
    Private Dr_Acc As OleDbDataReader

    'movable form
    Private drag As Boolean
    ''' <summary>
    ''' Offset from the panel's top-left corner to the cursor, captured on MouseDown so the panel
    ''' keeps the same grip point while it is dragged.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' Opens both databases before load_ProductType fills the type combo, because that query needs
    ''' Conn open. A failed open only shows a message, so later queries then fail inside their own
    ''' Try blocks.
    ''' </summary>
    Private Sub frmProTransOnline_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ฐานข้อมูล
        'ฐานข้อมูล MySQL
        'ฐานข้อมูลส่วนกลาง จากค่า CenterDbServer, CenterDbPort, CenterDbName, CenterDbUser, CenterDbPassword
        Dim MServer As String = My.Settings.CenterDbServer
        Dim MDB As String
        Dim MUser As String = My.Settings.CenterDbUser
        Dim MPass As String = My.Settings.CenterDbPassword
        ' The connection string below combines the CenterDb settings. Convert Zero Datetime lets
        ' MySQL zero dates be read as a DateTime instead of throwing, and CharSet=utf8 keeps the
        ' Thai text intact.
        MDB = My.Settings.CenterDbName
        'กำหนดค่า Connectionstring
        Dim connstr As String = "Server=" & MServer & ";" & "Port=" & My.Settings.CenterDbPort & ";" & "User Id=" & MUser & ";" _
                            & "Password=" & MPass & ";Database=" & MDB & ";" _
                            & "Convert Zero Datetime=true;CharSet=utf8"
        'ฐานข้อมูล MySQL
        'Connnection Database MySQL
        With Conn
            Try
                ' ConnectionString can only be changed on a closed connection, so an open one is
                ' closed first.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = connstr
                .Open()
            Catch ex As Exception
                MsgBox("เครื่องคอมพิวเตอร์ไม่สามารถเชื่อมต่ออินเตอร์เน็ตได้" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With
        'ฐานข้อมูล MS-Access
        'Connnection Database MS-Access
        With Conn_Acc
            Try
                If .State = ConnectionState.Open Then .Close()
                ' The Access connection is used only by showType, Add_Type and checkCodeAlready.
                .ConnectionString = strconn
                .Open()
            Catch ex As Exception
                'แจ้งเตือนกรณีการเชื่อมฐานข้อมูลผิดพลาด
                MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With

        Me.Text = program_name
        ' Needs Conn open. Binding the combo here also raises Cbtype_name_SelectedIndexChanged.
        load_ProductType()
    End Sub
    ''' <summary>
    ''' Closes both connections when the form goes away. Each close has its own Try, so a failure on
    ''' MySQL does not stop the Access connection from closing.
    ''' </summary>
    Private Sub frmProTransOnline_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            If Conn.State <> ConnectionState.Closed Then Conn.Close()
        Catch ex As Exception
        End Try
        Try
            If Conn_Acc.State <> ConnectionState.Closed Then Conn_Acc.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Bsearch_Click(sender As Object, e As EventArgs) Handles Bsearch.Click
        showProduct()
    End Sub
    ''' <summary>
    ''' Runs one of two grouped queries, chosen by the radio buttons, and binds the result to
    ''' dgvData. Each product joins all its stocklog rows. Pqty is the sum of Pqty_balance,
    ''' Pprice_sum is Pprice times each balance, and Pcost_sum uses the cost stored on each stocklog
    ''' row. Only products whose Pnosale is NULL or '0' are listed. Example: balances 5 and 3 with
    ''' Pprice 10 give Pqty 8 and Pprice_sum 80.
    ''' </summary>
    Sub showProduct()
        Dim stwa As New Stopwatch
        With Cmd
            Try
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                If Rcode.Checked Then
                    ' Code search matches the typed text anywhere in Pcode or Pname1. Typing "12"
                    ' finds code "A123" and any name containing "12", and an empty box matches
                    ' every listed product. Because of the inner join, a product with no stocklog
                    ' row never appears.
                    .CommandText = "SELECT DISTINCTROW p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, Sum(sl.Pqty_balance) AS Pqty, p.Punit, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, sum(p.Pprice * sl.Pqty_balance) AS Pprice_sum, p.Pcost, sum(sl.Pcost * sl.Pqty_balance) AS Pcost_sum, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale FROM (product p INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) INNER JOIN producttype pt ON p.type_id = pt.type_id GROUP BY p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale HAVING (((p.Pcode) LIKE CONCAT('%', @Pcode, '%') OR (p.Pname1) LIKE CONCAT('%', @Pcode, '%'))) AND (p.Pnosale IS NULL OR p.Pnosale='0') ORDER BY p.type_id"
                    .Parameters.AddWithValue("@Pcode", Pcode.Text)
                ElseIf Rtype.Checked Then
                    .CommandText = "SELECT DISTINCTROW p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, Sum(sl.Pqty_balance) AS Pqty, p.Punit, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, sum(p.Pprice * sl.Pqty_balance) AS Pprice_sum, p.Pcost, sum(sl.Pcost * sl.Pqty_balance) AS Pcost_sum, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale FROM (product p INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) INNER JOIN producttype pt ON p.type_id = pt.type_id GROUP BY p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale HAVING (((p.type_id)=@type_id)) AND (p.Pnosale IS NULL OR p.Pnosale='0') ORDER BY p.type_id"
                    ' Type search compares type_id exactly with Tbtype_id, which
                    ' Cbtype_name_SelectedIndexChanged fills from the selected combo value.
                    .Parameters.AddWithValue("@type_id", Tbtype_id.Text)
                End If

                Dr = .ExecuteReader
                ' HasRows is checked before loading so an empty result clears the grid instead of
                ' binding an empty table.
                If Dr.HasRows = True Then
                    'เริ่มจับเวลา
                    stwa.Start()
                    ' The processing text is shown and Me.Refresh forces it to paint, because the
                    ' UI thread stays busy loading and formatting until the final count replaces
                    ' it.
                    qty.Text = str_processing
                    Me.Refresh()
                    Dim dt = New DataTable
                    dt.Clear()
                    ' Load reads the reader to its end. The reader is then closed so Cmd can be
                    ' reused.
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvData
                        ' Clearing the columns first makes the grid rebuild them from the new
                        ' table. Every Columns("...") lookup below depends on the query aliases
                        ' such as Pqty, Pprice_sum and Pcost_sum keeping these exact names;
                        ' otherwise the exception goes to the Catch.
                        dgvData.Columns.Clear()
                        .DataSource = dt
                        .Columns("type_id").Visible = False
                        .Columns("type_name").Visible = False
                        .Columns("Pname2").Visible = False
                        .Columns("Pwarn1").Visible = False
                        .Columns("Pwarn2").Visible = False
                        .Columns("Psn").Visible = False
                        .Columns("Ppromotion").Visible = False
                        .Columns("Pcode").Width = 120
                        .Columns("Pname1").Width = 360
                        .Columns("Pqty").Width = 100
                        .Columns("Punit").Width = 100
                        .Columns("Pprice_sum").Width = 100
                        .Columns("Pcost").Width = 100
                        .Columns("Pcost_sum").Width = 100
                        .Columns("Pprice").Width = 100
                        .Columns("Pprice1").Visible = False
                        .Columns("Pprice2").Visible = False
                        .Columns("Pprice3").Visible = False
                        .Columns("Pprice4").Visible = False
                        .Columns("Pnosale").Visible = False
                        .Columns("Pqty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Punit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns("Pprice_sum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pcost_sum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice_sum").HeaderCell.Style.BackColor = Color.Green
                        ' "#,##0.00" adds thousands separators and two decimals, so 1234.5 appears
                        ' as 1,234.50.
                        .Columns("Pqty").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice_sum").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcost").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcost_sum").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice1").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice2").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice3").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice4").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcode").HeaderText = "รหัสสินค้า"
                        .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                        .Columns("Pqty").HeaderText = "จำนวนคงเหลือ"
                        .Columns("Punit").HeaderText = "หน่วยนับ"
                        .Columns("Pprice_sum").HeaderText = "มูลค่าคงเหลือ"
                        ' The header text is set, but this total column is then hidden; Pcost_sum
                        ' below is handled the same way.
                        .Columns("Pprice_sum").Visible = False
                        .Columns("Pcost").HeaderText = "ต้นทุน"
                        .Columns("Pcost_sum").HeaderText = "ต้นทุนรวม"
                        .Columns("Pcost_sum").Visible = False
                        ' PriceLevel supplies the five price headers by index 0 to 4, so it needs
                        ' at least five entries.
                        .Columns("Pprice").HeaderText = PriceLevel(0)
                        .Columns("Pprice1").HeaderText = PriceLevel(1)
                        .Columns("Pprice2").HeaderText = PriceLevel(2)
                        .Columns("Pprice3").HeaderText = PriceLevel(3)
                        .Columns("Pprice4").HeaderText = PriceLevel(4)

                        'ดูต้นทุน
                        If MCu18 = "0" Then
                            .Columns("Pcost").Visible = False
                            .Columns("Pcost_sum").Visible = False
                        End If

                        ' The count is read after binding, so it is the number of rows the grid
                        ' now holds.
                        qty.Text = "[จำนวน : " & .RowCount.ToString & " รายการ]"

                    End With
                    'หยุดเวลา
                    stwa.Stop()
                Else
                    ' No rows: close the reader, unbind and drop the columns, so the count
                    ' reflects an empty grid.
                    Dr.Close()
                    dgvData.DataSource = Nothing
                    dgvData.Columns.Clear()
                    qty.Text = "[จำนวน : " & dgvData.RowCount.ToString & " รายการ]"
                End If
            Catch ex As Exception
                MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Clicking the type combo switches the search mode to type. Checking Rtype then triggers a
    ''' search through Rtype_CheckedChanged.
    ''' </summary>
    Private Sub Cbtype_name_Click(sender As Object, e As EventArgs) Handles Cbtype_name.Click
        If Rtype.Checked = False Then
            Rtype.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' The Items.Count guard skips the event while the combo is empty. Tbtype_id is what the type
    ''' query reads. A search fires here only when type mode is already active.
    ''' </summary>
    Private Sub Cbtype_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cbtype_name.SelectedIndexChanged
        If Cbtype_name.Items.Count > 0 Then
            Tbtype_id.Text = Cbtype_name.SelectedValue.ToString
            If Rtype.Checked = True Then
                Bsearch.PerformClick()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Choosing type mode searches at once with the current Tbtype_id. When Rcode is chosen
    ''' instead, this handler does nothing.
    ''' </summary>
    Private Sub Rtype_CheckedChanged(sender As Object, e As EventArgs) Handles Rtype.CheckedChanged
        If Rtype.Checked = True Then
            Bsearch.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Fills Cbtype_name from producttype in the central database. type_id is the value, and the
    ''' display text joins id and name: type_id 3 with type_name Drinks shows as "3 | Drinks". With
    ''' no rows the combo keeps its previous contents.
    ''' </summary>
    Sub load_ProductType()
        With Cmd
            Try
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                .CommandText = "Select type_id,CONCAT(type_id, ' | ' ,type_name) AS type_name From producttype order by type_id ASC"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt = New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With Cbtype_name
                        .DataSource = dt
                        .ValueMember = "type_id"
                        .DisplayMember = "type_name"
                    End With
                Else
                    Dr.Close()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With
    End Sub

    Private Sub dgvData_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvData.CellContentClick

    End Sub

    ''' <summary>
    ''' Double-clicking a data row opens the copy panel. Header clicks arrive with RowIndex -1 and
    ''' are ignored.
    ''' </summary>
    Private Sub dgvData_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        If e.RowIndex = -1 Then
            Exit Sub
        End If
        ' MCu2 equal to "0" blocks copying. The message names the user and uses the caption of Cu2
        ' on frmemployee as the name of the right.
        If MCu2 = "0" Then
            MsgBox("ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & frmemployee.Cu2.Text, MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        PselectionCopy.Visible = True
    End Sub

    ''' <summary>
    ''' Any change of the selected row hides the panel, so while the panel is visible CurrentRow is
    ''' still the row that opened it.
    ''' </summary>
    Private Sub dgvData_SelectionChanged(sender As Object, e As EventArgs) Handles dgvData.SelectionChanged
        PselectionCopy.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the product keeping its code. The code must not yet exist in the local product table,
    ''' otherwise the copy is refused. checkCodeAlready also returns True when its query fails, so
    ''' an Access error blocks the copy too.
    ''' </summary>
    Private Sub Bcodesame_Click(sender As Object, e As EventArgs) Handles Bcodesame.Click
        If checkCodeAlready(dgvData.CurrentRow.Cells("Pcode").Value.ToString.Trim) = True Then
            MsgBox("มีรหัสสินค้า: " & dgvData.CurrentRow.Cells("Pcode").Value.ToString.Trim & " อยู่ในระบบแล้ว", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        PselectionCopy.Visible = False
        Flag_Product = False
        frmAddProduct.Show()
        frmAddProduct.Activate()
        ' The same red (180, 50, 50) styling as in Bcodenew, applied to frmAddProduct's title and
        ' buttons.
        frmAddProduct.lblTopicform.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.BStype.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.BSpro_promo.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Badd.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Bcopy.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Bsave.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Bclose.BackColor = Color.FromArgb(180, 50, 50)
        Try
            ' frmAddProduct's fields are filled from the central row first, then its Bcopy is
            ' pressed so that handler runs on those values. Bcopy and Badd are disabled
            ' afterwards, so the copy cannot be started again from that form.
            show_Select_Pro(dgvData.CurrentRow.Cells("Pcode").Value.ToString.Trim)
            frmAddProduct.Bcopy.PerformClick()
            frmAddProduct.Bcopy.Enabled = False
            frmAddProduct.Badd.Enabled = False
            frmAddProduct.BStype.Enabled = True
            frmAddProduct.BsplitUnit.Enabled = True
            frmAddProduct.Label6.ForeColor = Color.Red
            frmAddProduct.Label14.ForeColor = Color.Red
            frmAddProduct.LpriceA.ForeColor = Color.Red
            frmAddProduct.LpriceB.ForeColor = Color.Red
            frmAddProduct.LpriceC.ForeColor = Color.Red
            frmAddProduct.LpriceD.ForeColor = Color.Red
            frmAddProduct.Label4.ForeColor = Color.Red
            ' Pcode and Cauto_code are locked, and the code is written last, after Bcopy's click
            ' handler has run, so the original code is the final value in the field.
            frmAddProduct.Pcode.Enabled = False
            frmAddProduct.Cauto_code.Enabled = False
            frmAddProduct.Pcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString.Trim
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Bcodesame, but with no existence check. Pcode is neither locked nor set, so
    ''' the code field is left as frmAddProduct's own handling leaves it.
    ''' </summary>
    Private Sub Bcodenew_Click(sender As Object, e As EventArgs) Handles Bcodenew.Click
        PselectionCopy.Visible = False
        Flag_Product = False
        frmAddProduct.Show()
        frmAddProduct.Activate()
        frmAddProduct.lblTopicform.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.BStype.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.BSpro_promo.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Badd.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Bcopy.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Bsave.BackColor = Color.FromArgb(180, 50, 50)
        frmAddProduct.Bclose.BackColor = Color.FromArgb(180, 50, 50)
        Try
            show_Select_Pro(dgvData.CurrentRow.Cells("Pcode").Value.ToString.Trim)
            frmAddProduct.Bcopy.PerformClick()
            frmAddProduct.Bcopy.Enabled = False
            frmAddProduct.Badd.Enabled = False
            frmAddProduct.BStype.Enabled = True
            frmAddProduct.BsplitUnit.Enabled = True
            frmAddProduct.Label6.ForeColor = Color.Red
            frmAddProduct.Label14.ForeColor = Color.Red
            frmAddProduct.LpriceA.ForeColor = Color.Red
            frmAddProduct.LpriceB.ForeColor = Color.Red
            frmAddProduct.LpriceC.ForeColor = Color.Red
            frmAddProduct.LpriceD.ForeColor = Color.Red
            frmAddProduct.Label4.ForeColor = Color.Red
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads one product by exact code from the central database into frmAddProduct, then resolves
    ''' its type by name in the local database through showType. Grouping per product sums all its
    ''' stocklog balances into Pqty_balance, and only the first row is read. A product with no
    ''' stocklog row returns nothing because of the inner join, and the form fields stay as they
    ''' were.
    ''' </summary>
    Sub show_Select_Pro(ByVal pro_code As String)
        With Cmd
            Try
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                .CommandText = "SELECT DISTINCTROW p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, Sum(sl.Pqty_balance) AS Pqty_balance, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion FROM (producttype pt INNER JOIN product p ON pt.type_id = p.type_id) INNER JOIN stocklog sl ON p.Pcode = sl.Pcode GROUP BY p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion HAVING (((p.Pcode)=@Pcode))"
                .Parameters.AddWithValue("@Pcode", pro_code)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt = New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With frmAddProduct
                        .Pname1.Text = dt.Rows(0)("Pname1").ToString
                        .Pname2.Text = dt.Rows(0)("Pname2").ToString
                        .Pqty.Text = dt.Rows(0)("Pqty_balance").ToString
                        .Punit.Text = dt.Rows(0)("Punit").ToString
                        ' Val turns the value into a number before formatting, so a price of 25
                        ' shows as "25.00".
                        .Pcost.Text = Val(dt.Rows(0)("Pcost")).ToString("#,##0.00")
                        .Pprice.Text = Val(dt.Rows(0)("Pprice")).ToString("#,##0.00")
                        .Pprice1.Text = Val(dt.Rows(0)("Pprice1")).ToString("#,##0.00")
                        .Pprice2.Text = Val(dt.Rows(0)("Pprice2")).ToString("#,##0.00")
                        .Pprice3.Text = Val(dt.Rows(0)("Pprice3")).ToString("#,##0.00")
                        .Pprice4.Text = Val(dt.Rows(0)("Pprice4")).ToString("#,##0.00")
                        .Pwarn1.Text = dt.Rows(0)("Pwarn1").ToString
                        .Pwarn2.Text = dt.Rows(0)("Pwarn2").ToString
                    End With
                    ' The type is passed by name. showType then writes the type_id found locally
                    ' into frmAddProduct, not the central p.type_id.
                    showType(dt.Rows(0)("type_name").ToString)
                Else
                    Dr.Close()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With
    End Sub

    Sub showType(ByVal keyword As String)
        With Cmd_Acc
            Try
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn_Acc

                ' If several local rows share the name, only the first is used.
                .CommandText = "Select * From producttype where type_name=?"
                .Parameters.AddWithValue("@type_name", keyword)
                Dr_Acc = .ExecuteReader
                If Dr_Acc.HasRows Then
                    Dim dt = New DataTable
                    dt.Clear()
                    dt.Load(Dr_Acc)
                    Dr_Acc.Close()
                    With frmAddProduct
                        .type_id.Text = dt.Rows(0)("type_id").ToString
                        .type_name.Text = dt.Rows(0)("type_name").ToString
                    End With
                Else
                    Dr_Acc.Close()
                    frmAddProduct.type_id.Text = ""
                    frmAddProduct.type_name.Text = ""
                    If MsgBox("ยังไม่มีประเภทสินค้า: " & keyword & " อยุ่ในระบบ" & vbNewLine & vbNewLine & "ต้องการเพิ่มประเภทสินค้าอัตโนมัติหรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = MsgBoxResult.Yes Then
                        Add_Type(keyword)
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Creates a local product type with the next numeric id and, on success, fills frmAddProduct's
    ''' type fields with it.
    ''' </summary>
    Sub Add_Type(ByVal keyword_type_name As String)
        Dim autocode As Integer
        Dim autoCodeString As String
        With Cmd_Acc
            ' Errors from the MAX query reach the outer Catch, which shows no message and leaves
            ' the type fields as showType left them.
            Try
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn_Acc

                .CommandText = "SELECT MAX(type_id) FROM producttype"
                ' MAX on an empty table returns DBNull, giving id 1 formatted as "0001". Otherwise
                ' the maximum plus one is padded to at least four digits: a maximum of 41 gives
                ' "0042", and 9999 gives "10000", since the format only sets a minimum width.
                If IsDBNull(.ExecuteScalar) Then
                    autocode = 1
                    autoCodeString = autocode.ToString("0000")
                Else
                    'หาค่ามาก+1 
                    autocode = CInt(.ExecuteScalar) + 1
                    'ถ้าตัวแปรค่าน้อยกว่า 4 หลัก ให้เติม 0 ด้านหน้าข้างหน้าให้ครบก่อน จาก 1000 เป็น 1001
                    autoCodeString = autocode.ToString("0000")

                End If
                ' The insert runs in its own transaction. If it fails, rollback_tr receives the
                ' transaction and the type fields are cleared, so the form does not keep an id
                ' that was not stored.
                Try
                    With Cmd_Acc
                        Tr_Acc = Conn_Acc.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "insert into producttype(type_id,type_name) Values(?,?)"
                        .Connection = Conn_Acc
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@type_id", autoCodeString)
                        .Parameters.AddWithValue("@type_name", keyword_type_name)
                        .Transaction = Tr_Acc
                        .ExecuteNonQuery()
                        ' The commit comes before the form fields are set, so the fields only show
                        ' a type that was saved.
                        Tr_Acc.Commit()
                        frmAddProduct.type_id.Text = autoCodeString
                        frmAddProduct.type_name.Text = keyword_type_name
                        MsgBox("เพิ่มประเภทสินค้า: " & keyword_type_name & " เสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, msgbox_info)


                    End With
                Catch ex As Exception
                    rollback_tr(Tr_Acc)
                    frmAddProduct.type_id.Text = ""
                    frmAddProduct.type_name.Text = ""
                    MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
                End Try
            Catch ex As Exception
            End Try

        End With
    End Sub

    ''' <summary>
    ''' Returns True when the local product table already has the code. On any error it also returns
    ''' True after showing the message, so a caller such as Bcodesame treats a failed check as a
    ''' duplicate and stops.
    ''' </summary>
    Function checkCodeAlready(ByVal keyword As String) As Boolean
        With Cmd_Acc
            Try
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn_Acc

                .CommandText = "Select Pcode From product where Pcode=?"
                .Parameters.AddWithValue("@Pcode", keyword)
                Dr_Acc = .ExecuteReader
                If Dr_Acc.HasRows Then
                    Dr_Acc.Close()
                    Return True
                Else
                    Dr_Acc.Close()
                    Return False
                End If
            Catch ex As Exception
                checkCodeAlready = True
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, msgbox_error)
            End Try
        End With
    End Function
    ''' <summary>
    ''' A right click first makes the clicked cell current, so CurrentRow follows the mouse. Clicks
    ''' on headers (index -1) are ignored.
    ''' </summary>
    Private Sub dgvData_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
                    Exit Sub
                End If
                dgvData.CurrentCell = dgvData(e.ColumnIndex, e.RowIndex)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Focusing the code box switches to code search. Rcode_CheckedChanged then focuses Pcode,
    ''' which already has focus.
    ''' </summary>
    Private Sub Pcode_GotFocus(sender As Object, e As EventArgs) Handles Pcode.GotFocus
        If Rcode.Checked = False Then
            Rcode.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The Down arrow moves from the search box into the grid, but only when the grid has rows.
    ''' </summary>
    Private Sub Pcode_KeyDown(sender As Object, e As KeyEventArgs) Handles Pcode.KeyDown
        Try
            If dgvData.RowCount < 1 Then Exit Sub
            If e.KeyCode = Keys.Down Then
                dgvData.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter in the code box runs the search through Bsearch.
    ''' </summary>
    Private Sub Pcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Pcode.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then
            Bsearch.PerformClick()
        End If
    End Sub

    Private Sub Pcode_TextChanged(sender As Object, e As EventArgs) Handles Pcode.TextChanged

    End Sub

    ''' <summary>
    ''' Choosing code mode puts the cursor in the code box, ready for typing and Enter.
    ''' </summary>
    Private Sub Rcode_CheckedChanged(sender As Object, e As EventArgs) Handles Rcode.CheckedChanged
        If Rcode.Checked Then
            Pcode.Focus()
        End If
    End Sub

    'Form movable
    Private Sub PselectionCopy_MouseDown(sender As Object, e As MouseEventArgs) Handles PselectionCopy.MouseDown
        ' Starts a drag and stores where inside the panel the cursor grabbed it. For example,
        ' cursor X 500 with panel Left 300 gives mousex 200.
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - PselectionCopy.Left
        mousey = Windows.Forms.Cursor.Position.Y - PselectionCopy.Top
    End Sub

    Private Sub PselectionCopy_MouseMove(sender As Object, e As MouseEventArgs) Handles PselectionCopy.MouseMove
        ' Moves the panel so the grab point stays under the cursor: cursor X 520 with mousex 200
        ' puts Left at 320. The panel is then clamped inside the form, so Top and Left are at
        ' least 0 and at most the form's size minus the panel's size.
        If drag Then
            PselectionCopy.Top = Windows.Forms.Cursor.Position.Y - mousey
            PselectionCopy.Left = Windows.Forms.Cursor.Position.X - mousex
            If PselectionCopy.Top < 0 Then
                PselectionCopy.Top = 0
            End If
            If PselectionCopy.Left < 0 Then
                PselectionCopy.Left = 0
            End If
            If PselectionCopy.Top > Me.Height - PselectionCopy.Height Then
                PselectionCopy.Top = Me.Height - PselectionCopy.Height
            End If
            If PselectionCopy.Left > Me.Width - PselectionCopy.Width Then
                PselectionCopy.Left = Me.Width - PselectionCopy.Width
            End If
        End If
    End Sub

    Private Sub PselectionCopy_MouseUp(sender As Object, e As MouseEventArgs) Handles PselectionCopy.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Paints the panel background as a diagonal gradient from gray 140 to gray 64.
    ''' PselectionCopy.Paint is also handled by Bcodesame_Paint, which gives the panel its rounded
    ''' region.
    ''' </summary>
    Private Sub PselectionCopy_Paint(sender As Object, e As PaintEventArgs) Handles PselectionCopy.Paint
        Dim ctrl As Control = CType(sender, Control)
        Dim rect As New Rectangle(0, 0, ctrl.Width, ctrl.Height)
        Using fill As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.FromArgb(140, 140, 140), Color.FromArgb(64, 64, 64), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(fill, rect)
        End Using
    End Sub
    ''' <summary>
    ''' Clips the sender to a rounded rectangle: four 20 by 20 arcs give corners of radius 10,
    ''' joined by straight edges. The previous Region is disposed after the new one is assigned, so
    ''' each repaint releases the region it replaces. The path is disposed once the Region has been
    ''' built from it.
    ''' </summary>
    Private Sub Bcodesame_Paint(sender As Object, e As PaintEventArgs) Handles Bcodesame.Paint, Bcodenew.Paint, BclosePselectionCopy.Paint, PselectionCopy.Paint
        Dim ctrl As Control = CType(sender, Control)
        Dim border As New Drawing2D.GraphicsPath
        border.StartFigure()
        border.AddArc(New Rectangle(0, 0, 20, 20), 180, 90)
        border.AddLine(20, 0, ctrl.Width - 20, 0)
        border.AddArc(New Rectangle(ctrl.Width - 20, 0, 20, 20), -90, 90)
        border.AddLine(ctrl.Width, 20, ctrl.Width, ctrl.Height - 20)
        border.AddArc(New Rectangle(ctrl.Width - 20, ctrl.Height - 20, 20, 20), 0, 90)
        border.AddLine(ctrl.Width - 20, ctrl.Height, 20, ctrl.Height)
        border.AddArc(New Rectangle(0, ctrl.Height - 20, 20, 20), 90, 90)
        border.CloseFigure()
        Dim oldRegion As Region = ctrl.Region
        ctrl.Region = New Region(border)
        If oldRegion IsNot Nothing Then oldRegion.Dispose()
        border.Dispose()
    End Sub
    ''' <summary>
    ''' Builds a similar rounded outline with 10 pixel corner arcs for whatever control is passed in
    ''' and assigns it as that control's Region.
    ''' </summary>
    Private Sub BorderRadius(ByVal obj As Control)
        Dim ctrl As Control = obj
        Dim border As New Drawing2D.GraphicsPath
        With border
            .StartFigure()
            .AddArc(New Rectangle(0, 0, 10, 10), 180, 90)
            .AddLine(10, 0, ctrl.Width - 10, 0)
            .AddArc(New Rectangle(ctrl.Width - 10, 0, 10, 20), -90, 90)
            .AddLine(ctrl.Width, 10, ctrl.Width, ctrl.Height - 10)
            .AddArc(New Rectangle(ctrl.Width - 10, ctrl.Height - 10, 10, 10), 0, 90)
            .AddLine(ctrl.Width - 10, ctrl.Height, 10, ctrl.Height)
            .AddArc(New Rectangle(0, ctrl.Height - 10, 10, 10), 90, 90)
            .CloseFigure()
        End With
        ctrl.Region = New Region(border)
    End Sub
    Private Sub Bsearch_Paint(sender As Object, e As PaintEventArgs) Handles Bsearch.Paint

    End Sub

    Private Sub BclosePselectionCopy_Click(sender As Object, e As EventArgs) Handles BclosePselectionCopy.Click
        PselectionCopy.Visible = False
    End Sub

    ''' <summary>
    ''' The Up arrow on the first row returns focus to the search box, pairing with Pcode_KeyDown.
    ''' Errors, such as having no current cell, are ignored.
    ''' </summary>
    Private Sub dgvData_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvData.KeyDown
        Try
            If e.KeyCode = Keys.Up Then
                If dgvData.CurrentCell.RowIndex = 0 Then
                    Pcode.Focus()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
