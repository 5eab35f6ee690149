''' <summary>
''' Product type list. A double-click (or Bselect) writes the chosen type into type_id and type_name
''' of the form named by the Type_to_* flag that the caller set: Type_to_AddProduct for
''' frmAddProduct, Type_to_Product for frmProduct. Opened from the menu with no flag set, it only
''' lists the types.
''' </summary>
Public Class frmProductType
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand

    Private Sub frmProductType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = program_name
    End Sub

    ''' <summary>
    ''' The main menu opens this form with ShowDialog, which hides rather than disposes it, so the
    ''' list is read again each time the form becomes visible.
    ''' </summary>
    Private Sub frmProductType_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then show_type()
    End Sub

    Private Sub frmProductType_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Type_to_AddProduct = False
        Type_to_Product = False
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
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
    End Sub

    Sub show_type()
        db_conn_now()
        show_pick_list(Cmd, Conn, dgvData, "Select type_id,type_name From producttype where type_name Like @keyword order by type_id", Tsearch.Text.Trim, "รหัสประเภท", "ประเภทสินค้า")
    End Sub

    Sub select_type()
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        Dim id As String = dgvData.CurrentRow.Cells("type_id").Value.ToString
        Dim name As String = dgvData.CurrentRow.Cells("type_name").Value.ToString
        If Type_to_AddProduct Then
            frmAddProduct.type_id.Text = id
            frmAddProduct.type_name.Text = name
            Type_to_AddProduct = False
            Me.Close()
        ElseIf Type_to_Product Then
            frmProduct.type_id.Text = id
            frmProduct.type_name.Text = name
            frmProduct.showProduct()
            Type_to_Product = False
            Me.Close()
        End If
    End Sub

    Private Sub Tsearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tsearch.KeyPress
        If e.KeyChar = Chr(13) Then show_type()
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        select_type()
    End Sub

    Private Sub Bselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bselect.Click
        select_type()
    End Sub
End Class
