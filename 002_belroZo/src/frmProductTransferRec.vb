' Receives goods transferred from another branch. The lines arrive in dgvProductBranch and their
' serial numbers in dgvSNbranch, linked by p_idx and Cidx_branch. Before stock is taken in,
' compare_type_id checks each line's type against producttype, and compare_product_name checks
' each line's code and name against product; the first unknown product is staged in ProdDetail and
' shown in PaddProduct for add_product. BsaveReceive_Click then writes one new stocklog lot per
' line, plus the line's serials in productsn, inside a single transaction. All database work
' shares the form's one Conn, opened in Load, and its one Cmd, whose text and parameters each
' caller resets before executing.
Imports MySql.Data.MySqlClient
Partial Public Class frmProductTransferRec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opened once in frmProductTransferRec_Load; every query on this form depends on that open
    ''' having succeeded.
    ''' </summary>
    Dim Conn As New MySqlConnection
    ''' <summary>
    ''' Shared by every method. Each use sets CommandText and clears Parameters first, so a caller
    ''' must never rely on what a previous caller left in it.
    ''' </summary>
    Dim Cmd As New MySqlCommand
    ''' <summary>
    ''' Holds the transaction most recently begun by add_product or BsaveReceive_Click; the failure
    ''' paths pass it to rollback_tr.
    ''' </summary>
    Dim Tr As MySqlTransaction
    ''' <summary>
    ''' All three draggable panels share this flag and the offsets below, because only one title
    ''' label can be held down at a time.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Filled by compare_product_name with 17 entries: 0 code, 1 type id, 2 type name, 3 name, 4
    ''' second name, 5 quantity, 6 unit, 7 cost, 8 to 12 prices, 13 and 14 warnings, 15 serial flag,
    ''' 16 promotion. add_product reads 1 and 3 to 16, and takes the code from strCode instead of
    ''' entry 0.
    ''' </summary>
    Dim ProdDetail() As String
    ''' <summary>
    ''' The code add_product actually writes: either a newly generated code or the sender's code
    ''' from lbl_add_code.
    ''' </summary>
    Dim strCode As String

    Friend WithEvents line3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Pqty_lot_branch As System.Windows.Forms.Panel

    ''' <summary>
    ''' Pairs a lot's quantity in, cost and balance with their earlier values.
    ''' </summary>
    Structure data_qty_stock
        Dim qty_in As Double
        Dim cost As Double
        Dim qty_bal As Double
        Dim old_qty_in As Double
        Dim old_cost As Double
        Dim old_qty_bal As Double
    End Structure

#Region "Add Product"
    ''' <summary>
    ''' Saves the staged product under strCode with three separate inserts (product, stocklog,
    ''' promotion). It then renames the matching grid lines so that compare_product_name finds them
    ''' afterwards.
    ''' </summary>
    Public Sub add_product()
        Dim i As Integer
        Dim str As String
        Dim c As Integer
        Try
            ' A sender code whose length equals len_id_code is treated as an automatic code and
            ' replaced by this branch's next one: the two-digit year followed by a five-digit
            ' counter.
            If lbl_add_code.Text.Trim.Length = len_id_code Then
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    ' LENGTH(Pcode) is compared with this value, so only codes of the automatic
                    ' length feed the MAX.
                    .Parameters.AddWithValue("@len_id_code", CStr(len_id_code))
                    .Connection = Conn
                    .CommandText = "SELECT MAX((RIGHT(Pcode,5))) FROM product where LENGTH(Pcode) = @len_id_code"
                    ' With no product of that length yet, MAX returns NULL and the counter starts
                    ' at 1, giving the year digits followed by 00001.
                    If IsDBNull(.ExecuteScalar) Then
                        c = 1
                        strCode = Now.Date.ToString("yy", dten) & c.ToString("00000")
                    Else
                        ' The suffix text is converted to a number and incremented: a highest
                        ' suffix of 00041 gives c = 42, so the new code ends in 00042.
                        c = CInt(.ExecuteScalar) + 1
                        strCode = Now.Date.ToString("yy", dten) & c.ToString("00000")
                    End If
                End With
            Else
                ' Any other length keeps the sender's code unchanged.
                strCode = lbl_add_code.Text.Trim
            End If
            ' Code, type id and name are required; the second name (entry 4) may be empty.
            If strCode.Length < 1 Or ProdDetail(1).Length < 1 Or ProdDetail(3).Length < 1 Then
                MsgBox("รายละเอียดสินค้าไม่ครบถ้วน กรุณาตรวจสอบก่อนบันทึก", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            ' Entries 5 to 15 must be non-empty; entry 16 is not checked. compare_product_name
            ' already fills 5 and 16 with "0".
            For i = 5 To 15
                If ProdDetail(i).Length < 1 Then
                    MsgBox("รายละเอียดสินค้าไม่ครบถ้วน กรุณาตรวจสอบก่อนบันทึก", MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End If
            Next
            ' Product, stock and promotion are each inserted and committed in their own
            ' transaction. A failed product insert ends here; a failed stock or promotion insert
            ' rolls back only that insert and leaves the panel open.
            Dim save_ok As Boolean = True
            Try 'insert product
                With Cmd
                    ' Begun on Conn and committed before leaving the With block, so the product
                    ' row is kept even if a later insert fails.
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    str = "insert into product(Pcode, type_id, Pname1, Pname2, Pqty, Punit, Pcost, Pprice, Pprice1, Pprice2, Pprice3, Pprice4, Pwarn1, Pwarn2, Psn, Paddby, Pdate, Ptime, Ppromotion)"
                    str += "Values(@Pcode,"
                    str += "@type_id,"
                    str += "@Pname1,"
                    str += "@Pname2,"
                    str += "@Pqty,"
                    str += "@Punit,"
                    str += "@Pcost,"
                    str += "@Pprice,"
                    str += "@Pprice1,"
                    str += "@Pprice2,"
                    str += "@Pprice3,"
                    str += "@Pprice4,"
                    str += "@Pwarn1,"
                    str += "@Pwarn2,"
                    str += "@Psn,"
                    str += "@Paddby,"
                    str += "@Pdate,"
                    str += "@Ptime,"
                    str += "@Ppromotion)"
                    .CommandText = str
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Pcode", strCode)
                    .Parameters.AddWithValue("@type_id", ProdDetail(1))
                    .Parameters.AddWithValue("@Pname1", ProdDetail(3))
                    .Parameters.AddWithValue("@Pname2", ProdDetail(4))
                    .Parameters.AddWithValue("@Pqty", ProdDetail(5))
                    .Parameters.AddWithValue("@Punit", ProdDetail(6))
                    ' Only the cost and price entries pass through CommaCut; quantity, warnings
                    ' and serial go in as they are.
                    .Parameters.AddWithValue("@Pcost", CommaCut(ProdDetail(7)))
                    .Parameters.AddWithValue("@Pprice", CommaCut(ProdDetail(8)))
                    .Parameters.AddWithValue("@Pprice1", CommaCut(ProdDetail(9)))
                    .Parameters.AddWithValue("@Pprice2", CommaCut(ProdDetail(10)))
                    .Parameters.AddWithValue("@Pprice3", CommaCut(ProdDetail(11)))
                    .Parameters.AddWithValue("@Pprice4", CommaCut(ProdDetail(12)))
                    .Parameters.AddWithValue("@Pwarn1", ProdDetail(13))
                    .Parameters.AddWithValue("@Pwarn2", ProdDetail(14))
                    .Parameters.AddWithValue("@Psn", ProdDetail(15))
                    .Parameters.AddWithValue("@Paddby", login_name)
                    ' The date is written as yyyy-MM-dd in the dten culture, and the time as the
                    ' current culture's short time string. The stock insert below uses the same
                    ' two forms.
                    .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                    .Parameters.AddWithValue("@Ppromotion", ProdDetail(16))
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                ' On failure nothing else is attempted: the grids keep the sender's code, and no
                ' stock or promotion row is written.
                rollback_tr(Tr)
                MsgBox("เพิ่มรายการสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
                Exit Sub
            End Try
            ' A new automatic code replaces the sender's code in the lines, so they match the product.
            For Each row As DataGridViewRow In dgvProductBranch.Rows
                ' When no new code was generated, strCode equals the label text and this
                ' assignment changes nothing. Trimming both sides makes padded codes match.
                If ("" & row.Cells("p_code").Value).Trim = lbl_add_code.Text.Trim Then row.Cells("p_code").Value = strCode
            Next
            For Each row As DataGridViewRow In dgvSNbranch.Rows
                ' The serial grid's code column is kept in step with the renamed lines.
                If ("" & row.Cells("Ccode_branch").Value).Trim = lbl_add_code.Text.Trim Then row.Cells("Ccode_branch").Value = strCode
            Next
            Try 'insert stock
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' Writes an empty first lot '00001' with zero quantity in and zero balance,
                    ' but with the product's cost. When the transfer is then received,
                    ' BsaveReceive_Click finds MAX(Plot_id) = 00001 and files the goods as lot
                    ' 00002.
                    str = "insert into stocklog(Pcode,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pdate,Ptime,Pstatus)"
                    str += "Values(@Pcode,"
                    str += "'00001',"
                    str += "'0',"
                    str += "@Pcost,"
                    str += "'0',"
                    str += "@Paddby,"
                    str += "@Pdate,"
                    str += "@Ptime,"
                    str += "'0')"
                    .CommandText = str
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Pcode", strCode)
                    .Parameters.AddWithValue("@Pcost", CommaCut(ProdDetail(7)))
                    .Parameters.AddWithValue("@Paddby", login_name)
                    .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                rollback_tr(Tr)
                MsgBox("เพิ่มสต๊อกสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
                save_ok = False
            End Try
            Try 'insert promotion
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' Writes a placeholder promotion that begins and ends today, with zero
                    ' discount, a '%' type and an empty promo code.
                    str = "insert into promotion(Pcode, PdateBegin, PdateEnd, Pdiscount, Pdis_rate, Pdis_type, Pdis, Pproduct, Pmyproduct, Pprocode, Pbuy_qty, Ppromo_qty)"
                    str += "Values(@Pcode,"
                    str += "@PdateBegin,"
                    str += "@PdateEnd,"
                    str += "'0',"
                    str += "'0.00',"
                    str += "'%',"
                    str += "'0.00',"
                    str += "'0',"
                    str += "'0',"
                    str += "'',"
                    str += "'0',"
                    str += "'0')"
                    .CommandText = str
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Pcode", strCode)
                    .Parameters.AddWithValue("@PdateBegin", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@PdateEnd", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                rollback_tr(Tr)
                MsgBox("เพิ่มโปรโมชั่นสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
                save_ok = False
            End Try
            ' Only when all three inserts went through: success, the button off and the panel hidden.
            If save_ok = False Then Exit Sub
            ' Reached only when neither the stock nor the promotion insert failed.
            MsgBox("บันทึกข้อมูลสินค้าสำเร็จ", MsgBoxStyle.Information, msgbox_info)
            ' Disabling the button also greys it, through BsaveReceive_EnabledChanged.
            BaddProduct.Enabled = False
            PaddProduct.Visible = False
        Catch ex As Exception
            ' Catches errors from code generation or validation, which happen before any
            ' transaction is begun.
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

#End Region

#Region "Move Panel"
    ''' <summary>
    ''' Records how far the cursor is from PaddType's top-left corner. MouseMove keeps that
    ''' distance, so the panel moves without jumping: with the cursor at X 500 and Left at 420,
    ''' mousex is 80, and a move to X 530 puts Left at 450.
    ''' </summary>
    Private Sub lbl_panel_topic1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - PaddType.Left
        mousey = Windows.Forms.Cursor.Position.Y - PaddType.Top
    End Sub

    ''' <summary>
    ''' Follows the cursor only between MouseDown and MouseUp on the same title label.
    ''' </summary>
    Private Sub lbl_panel_topic1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic1.MouseMove
        If drag Then
            PaddType.Top = Windows.Forms.Cursor.Position.Y - mousey
            PaddType.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as above, for PaddProduct.
    ''' </summary>
    Private Sub lbl_panel_topic2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - PaddProduct.Left
        mousey = Windows.Forms.Cursor.Position.Y - PaddProduct.Top
    End Sub

    Private Sub lbl_panel_topic2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic2.MouseMove
        If drag Then
            PaddProduct.Top = Windows.Forms.Cursor.Position.Y - mousey
            PaddProduct.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture, for the lot-quantity warning panel.
    ''' </summary>
    Private Sub lbl_panel_topic3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic3.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Pqty_lot_branch.Left
        mousey = Windows.Forms.Cursor.Position.Y - Pqty_lot_branch.Top
    End Sub

    Private Sub lbl_panel_topic3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic3.MouseMove
        If drag Then
            Pqty_lot_branch.Top = Windows.Forms.Cursor.Position.Y - mousey
            Pqty_lot_branch.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' One handler ends dragging for all three title labels.
    ''' </summary>
    Private Sub lbl_panel_topic2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic1.MouseUp, lbl_panel_topic2.MouseUp, lbl_panel_topic3.MouseUp
        drag = False
    End Sub
#End Region

    ''' <summary>
    ''' After saving, the check runs again. The renamed lines now match, so the panel moves on to
    ''' the next unknown product, or stays hidden when there is none.
    ''' </summary>
    Private Sub BaddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaddProduct.Click
        add_product()
        compare_product_name()
    End Sub

    ''' <summary>
    ''' Checks each transferred row against the product table by its code. p_compare_code becomes
    ''' "1" when the code is there under the same name, otherwise "0". The first row that does not
    ''' match is put in the add panel, its details in ProdDetail for add_product; a code that is
    ''' there under another name cannot be added again, so the button stays off. When every row
    ''' matches, the panel stays hidden.
    ''' </summary>
    Sub compare_product_name()
        ' Only the first non-matching row is staged in the panel and ProdDetail. Later mismatches
        ' are only marked "0".
        Dim found As Boolean = False
        Try
            ' Runs one product lookup per grid row.
            For i As Integer = 0 To dgvProductBranch.RowCount - 1
                Dim row As DataGridViewRow = dgvProductBranch.Rows(i)
                Dim code As String = ("" & row.Cells("p_code").Value).Trim
                Dim name As String = ("" & row.Cells("p_name").Value).Trim
                Dim name_db As Object
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    .CommandText = "Select Pname1 From product where Pcode=@Pcode"
                    .Parameters.AddWithValue("@Pcode", code)
                    ' ExecuteScalar returns Nothing when no product has this code, and DBNull when
                    ' the row exists but Pname1 is NULL.
                    name_db = .ExecuteScalar
                End With
                If IsNothing(name_db) = False AndAlso IsDBNull(name_db) = False AndAlso name_db.ToString.Trim = name Then
                    row.Cells("p_compare_code").Value = "1"
                Else
                    row.Cells("p_compare_code").Value = "0"
                    If found = False Then
                        found = True
                        lbl_add_code.Text = code
                        lbl_add_name.Text = name
                        ' An unknown code can be added. A known code with a different name blocks
                        ' the add button and starts the blinking warning.
                        If IsNothing(name_db) Or IsDBNull(name_db) Then
                            lbl_add_name_exists.Text = "-"
                            lbl_warning_topic.Visible = False
                            BaddProduct.Enabled = True
                            blink_name_exists(False)
                        Else
                            lbl_add_name_exists.Text = name_db.ToString
                            lbl_warning_topic.Visible = True
                            BaddProduct.Enabled = False
                            blink_name_exists(True)
                        End If
                        ' A code of the automatic length gets a new automatic code in add_product.
                        lbl_warning_autocode.Visible = (code.Length = len_id_code)
                        ' Same order as the product columns add_product writes: code, type, type
                        ' name, name, second name, quantity, unit, cost, prices, warnings, serial and
                        ' promotion. The stock itself comes in with the transfer, so Pqty starts at 0.
                        ProdDetail = New String() {code, "" & row.Cells("p_type_id").Value, "" & row.Cells("p_type_name").Value, name, "", "0", _
                                                   "" & row.Cells("p_unit").Value, "" & row.Cells("p_cost").Value, "" & row.Cells("p_price").Value, _
                                                   "" & row.Cells("p_price1").Value, "" & row.Cells("p_price2").Value, "" & row.Cells("p_price3").Value, _
                                                   "" & row.Cells("p_price4").Value, "" & row.Cells("p_warn1").Value, "" & row.Cells("p_warn2").Value, _
                                                   "" & row.Cells("p_sn").Value, "0"}
                        ' Staying visible is also the signal BsaveReceive_Click reads to refuse
                        ' receiving.
                        PaddProduct.Visible = True
                    End If
                End If
            Next
            ' Every row matched, so the panel and its blinking warning are turned off.
            If found = False Then
                PaddProduct.Visible = False
                blink_name_exists(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Each tick swaps the bracket between silver and blue. line1's current colour serves as the
    ''' toggle state, and nothing changes while PaddProduct is hidden.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If PaddProduct.Visible = True Then
            If line1.BorderColor = Color.Silver Then
                Label1.BackColor = Color.FromArgb(0, 90, 160)
                Label2.BackColor = Color.FromArgb(0, 90, 160)
                line1.BorderColor = Color.FromArgb(0, 90, 160)
                line2.BorderColor = Color.FromArgb(0, 90, 160)
                line3.BorderColor = Color.FromArgb(0, 90, 160)
            Else
                Label1.BackColor = Color.Silver
                Label2.BackColor = Color.Silver
                line1.BorderColor = Color.Silver
                line2.BorderColor = Color.Silver
                line3.BorderColor = Color.Silver
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs both when the panel's enabled state changes and when the status text changes. Entries
    ''' 0, 1 and 2 of transfer_status get orange-red, green and grey; any other text keeps its
    ''' previous colour, and nothing is recoloured while the label is disabled.
    ''' </summary>
    Private Sub PtransferData_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtransferData.EnabledChanged, lbl_trans_status.TextChanged
        If lbl_trans_status.Enabled = True Then
            If lbl_trans_status.Text = transfer_status(0) Then
                lbl_trans_status.ForeColor = Color.FromArgb(252, 79, 35)
            ElseIf lbl_trans_status.Text = transfer_status(1) Then
                lbl_trans_status.ForeColor = Color.FromArgb(52, 139, 81)
            ElseIf lbl_trans_status.Text = transfer_status(2) Then
                lbl_trans_status.ForeColor = Color.FromArgb(140, 140, 140)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the lot-quantity warning, which BsaveReceive_Click shows again if the problem remains.
    ''' </summary>
    Private Sub BclosePqty_lot_branch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePqty_lot_branch.Click
        Pqty_lot_branch.Visible = False
    End Sub
    ''' <summary>
    ''' An open connection is closed before strconn is applied, because the connection string can
    ''' only be changed on a closed connection. A failure only shows a message; the form stays open
    ''' without a connection.
    ''' </summary>
    Private Sub frmProductTransferRec_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The bracket from the code to the name already in the system blinks (Timer1) while that
    ''' warning shows.
    ''' </summary>
    Private Sub blink_name_exists(ByVal show As Boolean)
        ' Shows or hides the bracket shapes together and starts or stops Timer1, so the blinking
        ' only runs while the bracket is visible.
        Label1.Visible = show
        Label2.Visible = show
        line1.Visible = show
        line2.Visible = show
        line3.Visible = show
        Timer1.Enabled = show
    End Sub

    Private Sub BclosePaddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePaddProduct.Click
        PaddProduct.Visible = False
    End Sub

    Private Sub BclosePaddType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclosePaddType.Click
        PaddType.Visible = False
    End Sub

    ''' <summary>The flat buttons turn grey while they are off.</summary>
    Private Sub BsaveReceive_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BsaveReceive.EnabledChanged, BaddProduct.EnabledChanged
        ' The handler is wired only to buttons, which makes the cast on sender valid.
        If CType(sender, Button).Enabled = True Then
            CType(sender, Button).BackColor = Color.FromArgb(0, 90, 160)
        Else
            CType(sender, Button).BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>The green strips of the sender and serial panels turn grey while they are off.</summary>
    Private Sub Label4_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.EnabledChanged, Label23.EnabledChanged, Label24.EnabledChanged
        ' The handler is wired only to labels, so sender is cast to Label.
        If CType(sender, Label).Enabled = True Then
            CType(sender, Label).BackColor = Color.FromArgb(52, 139, 81)
        Else
            CType(sender, Label).BackColor = Color.FromArgb(140, 140, 140)
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' The sender's label has nothing to do on a click, like the serial grid's handlers below.
    End Sub

    Private Sub dgvProductBranch_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProductBranch.CellContentClick
        ' Clicks on the header row (index -1) are ignored.
        If e.RowIndex = -1 Then Exit Sub
        ' Before the goods are received, the delete button takes the line and its serial numbers
        ' off the transfer.
        If e.ColumnIndex = dgvProductBranch.Columns("p_delete").Index And BsaveReceive.Enabled = True Then
            ' p_idx is the key that ties a line to its rows in dgvSNbranch.
            Dim idx As String = "" & dgvProductBranch.Rows(e.RowIndex).Cells("p_idx").Value
            ' Walks backwards so that RemoveAt does not shift rows that have not been visited yet.
            For i As Integer = dgvSNbranch.RowCount - 1 To 0 Step -1
                If "" & dgvSNbranch.Rows(i).Cells("Cidx_branch").Value = idx Then dgvSNbranch.Rows.RemoveAt(i)
            Next
            dgvProductBranch.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    Private Sub dgvProductBranch_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProductBranch.CellDoubleClick
        ' A double click on the header row is ignored.
        If e.RowIndex = -1 Then Exit Sub
        ' Shows only the serial numbers of the line; Bclose_Psn_branch shows them all again.
        Dim idx As String = "" & dgvProductBranch.Rows(e.RowIndex).Cells("p_idx").Value
        ' The current cell is cleared first because a DataGridView row that holds the current cell
        ' cannot be hidden.
        dgvSNbranch.CurrentCell = Nothing
        For Each row As DataGridViewRow In dgvSNbranch.Rows
            row.Visible = ("" & row.Cells("Cidx_branch").Value = idx)
        Next
        Bclose_Psn_branch.Visible = True
    End Sub

    ''' <summary>
    ''' Undoes the filter set by a double click on a line.
    ''' </summary>
    Private Sub Bclose_Psn_branch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose_Psn_branch.Click
        For Each row As DataGridViewRow In dgvSNbranch.Rows
            row.Visible = True
        Next
        Bclose_Psn_branch.Visible = False
    End Sub

    ''' <summary>
    ''' Marks p_compare_type_id "1" where the line's type is in producttype, otherwise "0", and
    ''' lists the missing types in PaddType. True when every type is here.
    ''' </summary>
    Function compare_type_id() As Boolean
        ' The list is cleared first so each check rebuilds it from the current lines only.
        PaddTypeList.Controls.Clear()
        For i As Integer = 0 To dgvProductBranch.RowCount - 1
            Dim row As DataGridViewRow = dgvProductBranch.Rows(i)
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select COUNT(*) From producttype where type_id=@type_id"
                .Parameters.AddWithValue("@type_id", ("" & row.Cells("p_type_id").Value).Trim)
                ' COUNT(*) never returns NULL, so the conversion always has a number to work with.
                row.Cells("p_compare_type_id").Value = IIf(CInt(.ExecuteScalar) > 0, "1", "0")
            End With
            If row.Cells("p_compare_type_id").Value = "0" Then
                Dim lbl As New Label
                lbl.AutoSize = True
                ' Missing types are stacked 22 pixels apart: the third one is placed at y = 8 + 2
                ' × 22 = 52.
                lbl.Location = New Point(18, 8 + PaddTypeList.Controls.Count * 22)
                lbl.Text = row.Cells("p_type_id").Value & " : " & row.Cells("p_type_name").Value
                PaddTypeList.Controls.Add(lbl)
            End If
        Next
        ' The panel shows only when at least one type is missing, and the result is true only when
        ' none is.
        PaddType.Visible = (PaddTypeList.Controls.Count > 0)
        Return PaddTypeList.Controls.Count = 0
    End Function

    ''' <summary>
    ''' Takes the transferred lines into stock: each line becomes a new lot of its product in
    ''' stocklog (quantity in and balance p_qty, cost p_cost) and its serial numbers (the dgvSNbranch
    ''' rows of its p_idx) go into productsn. Refused while a line's type (PaddType) or product
    ''' (PaddProduct) is not here, or while the sender's lot holds less than the line's quantity
    ''' (p_lot: what is left in the sender's lot p_lotid; Pqty_lot_branch).
    ''' </summary>
    Private Sub BsaveReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveReceive.Click
        ' With no lines there is nothing to receive, and no message is shown.
        If dgvProductBranch.RowCount < 1 Then Exit Sub
        Try
            ' Types are checked first because add_product writes the line's type id into product.
            If compare_type_id() = False Then
                MsgBox("มีประเภทสินค้าที่ยังไม่มีในระบบ กรุณาเพิ่มประเภทสินค้าก่อนรับสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            ' Called again so PaddProduct reflects the current lines before its visibility is
            ' tested.
            compare_product_name()
            If PaddProduct.Visible = True Then
                MsgBox("มีสินค้าที่ยังไม่มีในระบบ กรุณาบันทึกชื่อสินค้าก่อนรับสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            For Each row As DataGridViewRow In dgvProductBranch.Rows
                ' A line asking for more than its sender lot holds stops the whole receive. For
                ' example, a p_qty of 12 against a p_lot of 10 selects that line and shows
                ' Pqty_lot_branch.
                If CDbl(CommaCut("" & row.Cells("p_qty").Value)) > CDbl(CommaCut("" & row.Cells("p_lot").Value)) Then
                    dgvProductBranch.CurrentCell = row.Cells("p_code")
                    Pqty_lot_branch.Visible = True
                    Pqty_lot_branch.BringToFront()
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Exit Sub
        End Try
        ' Asks for confirmation and shows the number of lines being received.
        If MsgBox("ต้องการรับสินค้าเข้าสต๊อก " & dgvProductBranch.RowCount & " รายการ ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' One transaction covers every lot and every serial, so a failure on any line leaves
            ' the stock untouched.
            Tr = Conn.BeginTransaction
            With Cmd
                .CommandType = CommandType.Text
                .Connection = Conn
                .Transaction = Tr
                For Each row As DataGridViewRow In dgvProductBranch.Rows
                    Dim code As String = ("" & row.Cells("p_code").Value).Trim
                    .Parameters.Clear()
                    ' Lot ids are five-digit text per product: a highest lot of 00003 gives lot_no
                    ' 4, which is stored as 00004.
                    .CommandText = "SELECT MAX(Plot_id) FROM stocklog where Pcode=@Pcode"
                    .Parameters.AddWithValue("@Pcode", code)
                    Dim max_lot As Object = .ExecuteScalar
                    Dim lot_no As Double = 1
                    ' A product with no lot yet starts at lot 00001.
                    If Not IsDBNull(max_lot) AndAlso max_lot IsNot Nothing Then lot_no = CDbl(max_lot) + 1
                    .CommandText = "insert into stocklog(Pcode,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pdate,Ptime,Pstatus) " &
                                   "Values(@Pcode,@Plot_id,@Pqty_in,@Pcost,@Pqty_balance,@Paddby,@Pdate,@Ptime,'0')"
                    ' Parameters are not cleared after the MAX query, so @Pcode added there is
                    ' reused by this insert.
                    .Parameters.AddWithValue("@Plot_id", lot_no.ToString("00000"))
                    .Parameters.AddWithValue("@Pqty_in", CommaCut("" & row.Cells("p_qty").Value))
                    .Parameters.AddWithValue("@Pcost", CommaCut("" & row.Cells("p_cost").Value))
                    .Parameters.AddWithValue("@Pqty_balance", CommaCut("" & row.Cells("p_qty").Value))
                    .Parameters.AddWithValue("@Paddby", login_name)
                    .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                    .ExecuteNonQuery()
                    ' Only serial rows whose Cidx_branch equals this line's p_idx belong to it.
                    For Each sn As DataGridViewRow In dgvSNbranch.Rows
                        If "" & sn.Cells("Cidx_branch").Value <> "" & row.Cells("p_idx").Value Then Continue For
                        ' A serial that is already here under this code is marked, not added twice.
                        .Parameters.Clear()
                        .CommandText = "Select COUNT(*) From productsn where Pcode=@Pcode and Psn=@Psn"
                        .Parameters.AddWithValue("@Pcode", code)
                        .Parameters.AddWithValue("@Psn", ("" & sn.Cells("Csn_branch").Value).Trim)
                        ' A duplicate serial is only flagged in the grid and by
                        ' lbl_serial_already; it does not stop the receive or the commit.
                        If CInt(.ExecuteScalar) > 0 Then
                            sn.Cells("p_compare_code_sn").Value = "1"
                            lbl_serial_already.Visible = True
                        Else
                            ' Reuses the @Pcode and @Psn parameters just set for the count.
                            .CommandText = "insert into productsn(Pcode,Psn) Values(@Pcode,@Psn)"
                            .ExecuteNonQuery()
                        End If
                    Next
                Next
                ' Detaching the committed transaction stops later queries on Cmd from being tied
                ' to it.
                Tr.Commit()
                .Transaction = Nothing
            End With
        Catch ex As Exception
            ' Every lot and serial written in this receive is undone, and the status labels and
            ' buttons stay as they were.
            rollback_tr(Tr)
            Cmd.Transaction = Nothing
            MsgBox("รับสินค้าเข้าสต๊อกผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Exit Sub
        End Try
        ' Setting the text turns it green through the TextChanged handler. Disabling the two
        ' buttons prevents receiving the same transfer twice.
        lbl_trans_status.Text = transfer_status(1)
        lbl_trans_user_receive.Text = login_name
        lbl_trans_date_receive.Text = Now.ToString(format_dateDMY, dten)
        BsaveReceive.Enabled = False
        Breject.Enabled = False
        MsgBox("รับสินค้าเข้าสต๊อกเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)
    End Sub

    Private Sub dgvSNbranch_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSNbranch.CellContentClick
    End Sub

    ''' <summary>
    ''' Nothing happens on a double click in the serial grid; filtering by line is done from
    ''' dgvProductBranch.
    ''' </summary>
    Private Sub dgvSNbranch_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSNbranch.CellDoubleClick
    End Sub
End Class
