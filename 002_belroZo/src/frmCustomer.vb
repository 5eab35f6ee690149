''' <summary>
''' Customer list. A double-click (or Bselect) writes the chosen customer into the form named by the
''' cus_to_* flag that the caller set: cus_to_sale for frmSale, cus_to_QU for frmQU. Opened from
''' the menu with no flag set, it only lists the customers.
''' </summary>
Public Class frmCustomer
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand

    Private Sub frmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        show_customer()
    End Sub

    Private Sub frmCustomer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Like frmProduct, closing clears the targets so a later menu opening writes nowhere.
        cus_to_sale = False
        cus_to_QU = False
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Sub show_customer()
        show_pick_list(Cmd, Conn, dgvData, "Select cus_id,cus_name From customer where cus_id Like @keyword or cus_name Like @keyword order by cus_id", Tsearch.Text.Trim, "รหัสลูกค้า", "ชื่อลูกค้า")
    End Sub

    Sub select_customer()
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        Dim id As String = dgvData.CurrentRow.Cells("cus_id").Value.ToString
        Dim name As String = dgvData.CurrentRow.Cells("cus_name").Value.ToString
        If cus_to_sale Then
            frmSale.Tcus_id.Text = id
            frmSale.Tcus_name.Text = name
            cus_to_sale = False
            Me.Close()
        ElseIf cus_to_QU Then
            frmQU.Tcus_id.Text = id
            frmQU.Tcus_name.Text = name
            cus_to_QU = False
            Me.Close()
        End If
    End Sub

    Private Sub Tsearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tsearch.KeyPress
        If e.KeyChar = Chr(13) Then show_customer()
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        select_customer()
    End Sub

    Private Sub Bselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bselect.Click
        select_customer()
    End Sub
End Class
