''' <summary>
''' frmSale opens this when one serial number belongs to more than one product. It lists the
''' products holding the serial in TSN; the one picked goes into frmSale.Tbarcode, which frmSale
''' then sells.
''' </summary>
Public Class frmSaleSearchSN
    ''' <summary>
    ''' Conn, Cmd and Dr belong to this form alone: db_conn_now reopens Conn each time the list is
    ''' shown, and FormClosed closes it.
    ''' </summary>
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader

    Private Sub frmSaleSearchSN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = program_name
    End Sub

    ''' <summary>
    ''' ShowDialog hides the form instead of disposing it, so the list is read each time it shows.
    ''' </summary>
    Private Sub frmSaleSearchSN_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then show_product_sn()
    End Sub

    ''' <summary>
    ''' Any error while closing the connection is ignored, so the form still finishes closing.
    ''' </summary>
    Private Sub frmSaleSearchSN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Sub db_conn_now()
        Try
            With Conn
                ' An open connection is closed before the connection string is set and it is
                ' reopened, because Open on a connection that is already open throws. If opening
                ' fails, only the message is shown; show_product_sn then goes on, and its query
                ' fails into its own Catch.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
    End Sub

    Sub show_product_sn()
        db_conn_now()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The serial must match exactly after trimming. The inner join drops serials whose
                ' Pcode has no product row, and ordering by code keeps the list in the same order
                ' each time.
                .CommandText = "Select s.Pcode, p.Pname1 From productsn s INNER JOIN product p ON s.Pcode = p.Pcode where s.Psn=@Psn order by s.Pcode"
                .Parameters.AddWithValue("@Psn", TSN.Text.Trim)
                Dr = .ExecuteReader
                Dim dt As New DataTable
                ' Load reads the whole result, and the reader is closed before Cmd runs again on
                ' this connection.
                dt.Load(Dr)
                Dr.Close()
                With dgvData
                    ' The grid's columns exist only after the table is bound, so headers and
                    ' widths are set after DataSource.
                    .DataSource = dt
                    .Columns("Pcode").HeaderText = "รหัสสินค้า"
                    .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                    .Columns("Pcode").Width = 120
                    .Columns("Pname1").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Sub select_product()
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        frmSale.Tbarcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString
        ' The ShowDialog caller sees OK only when a product was picked; closing the form any other
        ' way returns Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        ' A double-click on the header row gives RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        select_product()
    End Sub

    Private Sub dgvData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvData.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving to the next row, so the
            ' highlighted product is the one chosen.
            e.Handled = True
            select_product()
        End If
    End Sub

    Private Sub Bselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bselect.Click
        select_product()
    End Sub
End Class
