''' <summary>
''' Serial numbers / IMEI of one product (productsn rows). frmProduct sets Lcode and calls
''' showProduct_Detail; Badd adds the serial typed in TSN, Bdel removes the selected one.
''' </summary>
Public Class frmProductSN
    ''' <summary>
    ''' Each instance opens its own connection on Load and closes it on FormClosed, and every query
    ''' shares Cmd.
    ''' </summary>
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim Tr As MySql.Data.MySqlClient.MySqlTransaction
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader

    Private Sub frmProductSN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        Me.Text = program_name
    End Sub

    Private Sub frmProductSN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Sub showProduct_Detail(ByVal code As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pname1 From product where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", code)
                Dim name As Object = .ExecuteScalar
                ' ExecuteScalar gives Nothing when no product row matches, so either that or a
                ' null name leaves the label blank.
                If name Is Nothing OrElse IsDBNull(name) Then Lname.Text = "" Else Lname.Text = name.ToString

                ' The serial query reuses the @Pcode parameter still on Cmd, and the reader is
                ' closed before Cmd runs again.
                .CommandText = "Select Psn From productsn where Pcode=@Pcode order by Psn"
                Dr = .ExecuteReader
                Dim dt As New DataTable
                dt.Load(Dr)
                Dr.Close()
                With dgvData
                    .DataSource = dt
                    .Columns("Psn").HeaderText = "Serial Number / IMEI"
                    .Columns("Psn").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' The serial box is cleared and focused after every load, ready for the next scan; Badd
        ' and Bdel both end here through this method.
        TSN.Clear()
        TSN.Focus()
    End Sub

    Private Sub TSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TSN.KeyPress
        ' A scanner ends the serial with Enter.
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled keeps the Enter out of the text box before Badd reads it.
            e.Handled = True
            Badd.PerformClick()
        End If
    End Sub

    Private Sub Badd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd.Click
        ' Without a product code, the click does nothing and shows no message.
        If Lcode.Text = "" Then Exit Sub
        If TSN.Text.Trim = "" Then
            MsgBox("กรุณาใส่ Serial Number ของสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
            TSN.Focus()
            Exit Sub
        End If
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The duplicate check is limited to this product, so the same serial may exist
                ' under another Pcode; the trimmed text is used here and when saving, so " A1 "
                ' and "A1" count as the same.
                .CommandText = "Select Psn From productsn where Pcode=@Pcode and Psn=@Psn"
                .Parameters.AddWithValue("@Pcode", Lcode.Text)
                .Parameters.AddWithValue("@Psn", TSN.Text.Trim)
                ' On a duplicate, the form returns before any write, with the text selected so the
                ' next scan replaces it.
                If .ExecuteScalar IsNot Nothing Then
                    MsgBox("มี Serial Number : " & TSN.Text.Trim & " ของสินค้านี้อยู่ในระบบแล้ว", MsgBoxStyle.Exclamation, msgbox_warning)
                    TSN.SelectAll()
                    TSN.Focus()
                    Exit Sub
                End If
                Tr = Conn.BeginTransaction
                ' The insert keeps the @Pcode and @Psn parameters added for the check above, which
                ' is why they are not cleared.
                .CommandText = "insert into productsn(Pcode,Psn) Values(@Pcode,@Psn)"
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
                .Transaction = Nothing
            End With
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox("บันทึก Serial Number ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' Reloading also clears TSN, even after a failed insert.
        showProduct_Detail(Lcode.Text)
    End Sub

    Private Sub Bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdel.Click
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        ' The serial is taken from the grid row, so it matches the stored value exactly.
        Dim sn As String = dgvData.CurrentRow.Cells("Psn").Value.ToString
        If MsgBox("ต้องการลบ Serial Number : " & sn & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                ' Matching on both code and serial removes this product's rows with that serial,
                ' leaving the same serial under other codes.
                .CommandText = "delete from productsn where Pcode=@Pcode and Psn=@Psn"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Pcode", Lcode.Text)
                .Parameters.AddWithValue("@Psn", sn)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
                .Transaction = Nothing
            End With
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox("การทำรายการผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' The list is reloaded whether or not the delete succeeded.
        showProduct_Detail(Lcode.Text)
    End Sub
End Class
