''' <summary>
''' Stock lots of the product selected in frmProduct. The lots are the product's stocklog rows;
''' Badd receives more stock as a new lot numbered after the highest lot of the product, at the
''' quantity and cost entered.
''' </summary>
Public Class frmProductLot
    ''' <summary>
    ''' Each instance opens its own connection on Load and closes it on FormClosed; all queries
    ''' share Cmd, so each use clears its parameters and resets connection and command type.
    ''' </summary>
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim Tr As MySql.Data.MySqlClient.MySqlTransaction
    ''' <summary>
    ''' MySql.Data allows only one open reader per connection, so Dr is closed right after loading
    ''' each result before Cmd runs again.
    ''' </summary>
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader

    Private Sub frmProductLot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' Closing first lets Load reopen a connection left open; on failure only the
                ' message is shown, and later queries fail into their own handlers.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        Me.Text = program_name
    End Sub

    Private Sub frmProductLot_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes the product from the current row of frmProduct's list; with no row, the form stays
    ''' empty and Badd refuses.
    ''' </summary>
    Public Sub showProduct_Detail()
        ' Resetting first means a missing row or a failed query leaves the form blank rather than
        ' showing the previous product.
        Lcode.Text = ""
        Lname.Text = ""
        Tqty.Text = "0"
        Tcost.Text = "0.00"
        dgvLot.DataSource = Nothing
        Try
            If frmProduct.dgvData.CurrentRow Is Nothing Then Exit Sub
            Lcode.Text = frmProduct.dgvData.CurrentRow.Cells("Pcode").Value.ToString
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pname1,Pcost From product where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", Lcode.Text)
                Dr = .ExecuteReader
                ' With no matching product, the name stays blank and the cost keeps 0.00; a null
                ' Pcost makes CDbl throw into the handler below after the name is already shown.
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Load(Dr)
                    Dr.Close()
                    Lname.Text = dt.Rows(0).Item("Pname1").ToString
                    Tcost.Text = CDbl(dt.Rows(0).Item("Pcost")).ToString("#,##0.00")
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' The lot grid is reloaded even after an error, using whatever code Lcode holds.
        show_lot()
    End Sub

    Sub show_lot()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Ordering by Plot_id keeps lots in the order Badd numbers them, for example
                ' 00001, 00002, 00003.
                .CommandText = "Select Plot_id,Pdate,Pqty_in,Pcost,Pqty_balance,Paddby From stocklog where Pcode=@Pcode order by Plot_id"
                .Parameters.AddWithValue("@Pcode", Lcode.Text)
                Dr = .ExecuteReader
                Dim dt As New DataTable
                dt.Load(Dr)
                Dr.Close()
                With dgvLot
                    ' Binding replaces the grid's columns with the query's, so the settings below
                    ' must use the select list's column names.
                    .DataSource = dt
                    .Columns("Plot_id").HeaderText = "LOT NO."
                    .Columns("Pdate").HeaderText = "วันที่รับ"
                    .Columns("Pqty_in").HeaderText = "จำนวนรับ"
                    .Columns("Pcost").HeaderText = "ราคาต้นทุน"
                    .Columns("Pqty_balance").HeaderText = "จำนวนคงเหลือ"
                    .Columns("Paddby").HeaderText = "ผู้ทำรายการ"
                    .Columns("Pdate").DefaultCellStyle.Format = format_dateDMY
                    .Columns("Pcost").DefaultCellStyle.Format = "#,##0.00"
                    .Columns("Pqty_balance").DefaultCellStyle.Format = "#,##0.00"
                    .Columns("Pqty_in").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns("Pcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns("Pqty_balance").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Tqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tqty.KeyPress
        ' The key is dropped whenever CheckDigitOnly returns True for its character code.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub Badd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd.Click
        If Lcode.Text = "" Then
            MsgBox("กรุณาเลือกสินค้าที่ต้องการปรับปรุงสต๊อก", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        ' IsNumeric is tested before CDbl so text such as "abc" is rejected without an exception;
        ' a quantity of 0 or less is refused too.
        If Not IsNumeric(Tqty.Text) OrElse CDbl(Tqty.Text) <= 0 Then
            MsgBox("กรุณาใส่จำนวนสินค้าที่รับเข้า", MsgBoxStyle.Exclamation, msgbox_warning)
            Tqty.Focus()
            Exit Sub
        End If
        ' Tcost is displayed with thousands separators, so it goes through CommaCut both here and
        ' when stored.
        If Not IsNumeric(CommaCut(Tcost.Text)) Then
            MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุราคาต้นทุนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
            Tcost.Focus()
            Exit Sub
        End If
        If MsgBox("ต้องการเพิ่มสต๊อกสินค้า : " & Lname.Text & " จำนวน " & Tqty.Text & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT MAX(Plot_id) FROM stocklog where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", Lcode.Text)
                ' With no lots yet, MAX returns a null, which keeps lot_no at 1; otherwise a
                ' highest lot of 00007 gives 8, stored below as 00008 by the five-digit format.
                Dim max_lot As Object = .ExecuteScalar
                Dim lot_no As Double = 1
                If Not IsDBNull(max_lot) AndAlso max_lot IsNot Nothing Then lot_no = CDbl(max_lot) + 1

                Tr = Conn.BeginTransaction
                ' The new lot starts with its balance equal to the quantity received, and Pstatus
                ' is written as the literal '0'.
                .CommandText = "insert into stocklog(Pcode,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pdate,Ptime,Pstatus) " &
                               "Values(@Pcode,@Plot_id,@Pqty_in,@Pcost,@Pqty_balance,@Paddby,@Pdate,@Ptime,'0')"
                .Parameters.Clear()
                .Parameters.AddWithValue("@Pcode", Lcode.Text)
                .Parameters.AddWithValue("@Plot_id", lot_no.ToString("00000"))
                .Parameters.AddWithValue("@Pqty_in", Tqty.Text)
                .Parameters.AddWithValue("@Pcost", CommaCut(Tcost.Text))
                .Parameters.AddWithValue("@Pqty_balance", Tqty.Text)
                .Parameters.AddWithValue("@Paddby", login_name)
                ' The date is sent as yyyy-MM-dd text formatted with dten, and the time as the
                ' short time string of the current culture.
                .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
                ' Cmd is detached from the committed transaction so later commands on it run
                ' without one.
                .Transaction = Nothing
            End With
            MsgBox("เพิ่มสต๊อกสินค้าเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)
            ' The quantity is reset only after success, so after an error the entered values stay
            ' for another attempt.
            Tqty.Text = "0"
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox("เพิ่มสต๊อกสินค้าผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' The grid is reloaded in both outcomes so it shows what the table now holds.
        show_lot()
        ' The product list shows the summed balance, so it is searched again while it is open.
        If frmProduct.Visible Then frmProduct.Bsearch.PerformClick()
    End Sub
End Class
