Imports MySql.Data.MySqlClient
Partial Public Class frmProductTransferRec
    Inherits System.Windows.Forms.Form

    Dim Conn As New MySqlConnection
    Dim Cmd As New MySqlCommand
    Dim Tr As MySqlTransaction
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Dim ProdDetail() As String
    Dim strCode As String

    Friend WithEvents line3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Pqty_lot_branch As System.Windows.Forms.Panel

    Structure data_qty_stock
        Dim qty_in As Double
        Dim cost As Double
        Dim qty_bal As Double
        Dim old_qty_in As Double
        Dim old_cost As Double
        Dim old_qty_bal As Double
    End Structure

#Region "Add Product"
    Public Sub add_product()
        Dim i As Integer
        Dim str As String
        Dim c As Integer
        Try
            ' A label text exactly len_id_code long causes a fresh code to be generated. Any other
            ' text is used as the code itself.
            If lbl_add_code.Text.Trim.Length = len_id_code Then
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@len_id_code", CStr(len_id_code))
                    .Connection = Conn
                    ' The counter is the highest five-digit suffix among all codes of this length,
                    ' whatever their year prefix, so numbering does not restart with a new year.
                    ' For example, a highest suffix of 00041 gives c = 42 and a code of the
                    ' two-digit year followed by 00042. Above 99999 the suffix becomes six digits
                    ' long and the code grows.
                    .CommandText = "SELECT MAX((RIGHT(Pcode,5))) FROM product where LENGTH(Pcode) = @len_id_code"
                    ' A DBNull result means no code of this length exists yet, so numbering starts
                    ' at 1.
                    If IsDBNull(.ExecuteScalar) Then
                        c = 1
                        strCode = Now.Date.ToString("yy", dten) & c.ToString("00000")
                    Else
                        c = CInt(.ExecuteScalar) + 1
                        strCode = Now.Date.ToString("yy", dten) & c.ToString("00000")
                    End If
                End With
            Else
                strCode = lbl_add_code.Text.Trim.ToString
            End If
            ' ProdDetail must hold at least 17 entries. Entries 1, 3 and 5 to 15 must be
            ' non-empty. Entry 4 may be empty, and entry 16 is not checked. A Nothing entry throws
            ' here and is reported by the outer Catch.
            If strCode.Length < 1 Or ProdDetail(1).Length < 1 Or ProdDetail(3).Length < 1 Then
                MsgBox("รายละเอียดสินค้าไม่ครบถ้วน กรุณาตรวจสอบก่อนบันทึก", MsgBoxStyle.Exclamation, msgbox_warning)
                Exit Sub
            End If
            For i = 5 To 15
                If ProdDetail(i).Length < 1 Then
                    MsgBox("รายละเอียดสินค้าไม่ครบถ้วน กรุณาตรวจสอบก่อนบันทึก", MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End If
            Next
            ' Product, stock and promotion are each inserted and committed in their own
            ' transaction. A failure rolls back only that insert, and the following inserts still
            ' run.
            Try 'insert product
                With Cmd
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
                    .Parameters.AddWithValue("@Pcost", CStr(CommaCut(ProdDetail(7))))
                    .Parameters.AddWithValue("@Pprice", CStr(CommaCut(ProdDetail(8))))
                    .Parameters.AddWithValue("@Pprice1", CStr(CommaCut(ProdDetail(9))))
                    .Parameters.AddWithValue("@Pprice2", CStr(CommaCut(ProdDetail(10))))
                    .Parameters.AddWithValue("@Pprice3", CStr(CommaCut(ProdDetail(11))))
                    .Parameters.AddWithValue("@Pprice4", CStr(CommaCut(ProdDetail(12))))
                    .Parameters.AddWithValue("@Pwarn1", ProdDetail(13))
                    .Parameters.AddWithValue("@Pwarn2", ProdDetail(14))
                    .Parameters.AddWithValue("@Psn", ProdDetail(15))
                    .Parameters.AddWithValue("@Paddby", CStr(login_name))
                    ' The same dten format provider is used for the code's year prefix and for
                    ' every stored date.
                    .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                    .Parameters.AddWithValue("@Ppromotion", ProdDetail(16))
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                Tr.Rollback()
                MsgBox("เพิ่มรายการสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
            Try 'insert stock
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    str = "insert into stocklog(Pcode,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pdate,Ptime,Pstatus)"
                    str += "Values(@Pcode,"
                    ' The opening stock row uses lot 00001 with zero quantity in and zero balance.
                    ' Its cost is taken from the same ProdDetail(7) value as the product cost.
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
                    .Parameters.AddWithValue("@Pcost", CStr(CommaCut(ProdDetail(7))))
                    .Parameters.AddWithValue("@Paddby", CStr(login_name))
                    .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
            Catch ex As Exception
                Tr.Rollback()
                MsgBox("เพิ่มสต๊อกสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
            Try 'insert promotion
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    str = "insert into promotion(Pcode, PdateBegin, PdateEnd, Pdiscount, Pdis_rate, Pdis_type, Pdis, Pproduct, Pmyproduct, Pprocode, Pbuy_qty, Ppromo_qty)"
                    str += "Values(@Pcode,"
                    str += "@PdateBegin,"
                    str += "@PdateEnd,"
                    ' The new product's promotion row has a zero discount and starts and ends
                    ' today.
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
                Tr.Rollback()
                MsgBox("เพิ่มโปรโมชั่นสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
            MsgBox("บันทึกข้อมูลสินค้าสำเร็จ", MsgBoxStyle.Information, msgbox_info)
            ' The button is disabled and the panel hidden after all three inserts have been
            ' attempted, even if one of them failed.
            BaddProduct.Enabled = False
            PaddProduct.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

#End Region

#Region "Move Panel"
    Private Sub lbl_panel_topic1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic1.MouseDown
        ' drag, mousex and mousey are shared by all three panels, so only one panel can be dragged
        ' at a time.
        drag = True
        ' The cursor offset inside the panel is kept so the panel does not jump to the cursor.
        ' Both values are screen coordinates, and their difference stays constant while dragging.
        ' For example, with the cursor at X 300 and Left at 250, mousex is 50; moving the cursor
        ' to 400 puts Left at 350.
        mousex = Windows.Forms.Cursor.Position.X - PaddType.Left
        mousey = Windows.Forms.Cursor.Position.Y - PaddType.Top
    End Sub

    Private Sub lbl_panel_topic1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic1.MouseMove
        If drag Then
            PaddType.Top = Windows.Forms.Cursor.Position.Y - mousey
            PaddType.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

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
    Private Sub lbl_panel_topic3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Pqty_lot_branch.Left
        mousey = Windows.Forms.Cursor.Position.Y - Pqty_lot_branch.Top
    End Sub

    Private Sub lbl_panel_topic3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If drag Then
            Pqty_lot_branch.Top = Windows.Forms.Cursor.Position.Y - mousey
            Pqty_lot_branch.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub lbl_panel_topic2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_panel_topic1.MouseUp, lbl_panel_topic2.MouseUp
        drag = False
    End Sub
#End Region

    Private Sub BaddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaddProduct.Click
        add_product()
        ' compare_product_name runs even when add_product exits early on missing details or an
        ' error.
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
        Dim found As Boolean = False
        Try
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
                        If IsNothing(name_db) Or IsDBNull(name_db) Then
                            lbl_add_name_exists.Text = "-"
                            lbl_warning_topic.Visible = False
                            BaddProduct.Enabled = True
                        Else
                            lbl_add_name_exists.Text = name_db.ToString
                            lbl_warning_topic.Visible = True
                            BaddProduct.Enabled = False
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
                        PaddProduct.Visible = True
                    End If
                End If
            Next
            If found = False Then
                PaddProduct.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PaddProduct.Visible = True Then
            ' line1's colour decides the phase, so all five controls switch together on each tick.
            ' Any starting colour other than Silver makes the first tick set Silver. Nothing
            ' changes while the add panel is hidden.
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

    Private Sub PtransferData_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The colour changes only while the label is enabled. Text that matches none of the three
        ' transfer_status entries keeps its current ForeColor.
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

    Private Sub BclosePqty_lot_branch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Pqty_lot_branch.Visible = False
    End Sub
    Private Sub dgvSNbranch_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSNbranch.CellContentClick
    End Sub

    Private Sub dgvSNbranch_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSNbranch.CellDoubleClick
    End Sub
End Class
