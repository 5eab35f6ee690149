''' <summary>
''' Supplier list. A double-click (or Bselect) writes the chosen supplier into the form named by the
''' com_to_* flag that the caller set: com_to_stockin for frmStockIn, com_to_PO for frmPO. Opened
''' from the menu with no flag set, it only lists the suppliers.
''' </summary>
Public Class frmCompany
    ''' <summary>
    ''' Conn belongs to this form only: it opens on load, closes on close, and is passed with Cmd to
    ''' show_pick_list for every search.
    ''' </summary>
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand

    Private Sub frmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' The connection is closed first, so the connection string is always set on a
                ' closed connection.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        Me.Text = program_name
        show_company()
    End Sub

    Private Sub frmCompany_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Both flags are cleared even when no row was picked, so a cancelled pick leaves no target
        ' for the next opening.
        com_to_stockin = False
        com_to_PO = False
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Sub show_company()
        ' The trimmed search text is the one @keyword value, matched against both the id and the
        ' name.
        show_pick_list(Cmd, Conn, dgvData, "Select cid,cname From company where cid Like @keyword or cname Like @keyword order by cid", Tsearch.Text.Trim, "รหัสบริษัท", "ชื่อบริษัท / ผู้จำหน่าย")
    End Sub

    Sub select_company()
        ' An empty list has no current row, so nothing is written and the form stays open.
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        Dim id As String = dgvData.CurrentRow.Cells("cid").Value.ToString
        Dim name As String = dgvData.CurrentRow.Cells("cname").Value.ToString
        ' com_to_stockin is tested first, so if both flags are set, only frmStockIn gets the
        ' supplier.
        If com_to_stockin Then
            frmStockIn.Tcom_id.Text = id
            frmStockIn.Tcom_name.Text = name
            com_to_stockin = False
            Me.Close()
        ElseIf com_to_PO Then
            frmPO.Tcom_id.Text = id
            frmPO.Tcom_name.Text = name
            com_to_PO = False
            Me.Close()
        End If
    End Sub

    Private Sub Tsearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tsearch.KeyPress
        ' Only Enter (code 13) runs the search again.
        If e.KeyChar = Chr(13) Then show_company()
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        ' A RowIndex of -1 is the header row, so double-clicking a header picks nothing.
        If e.RowIndex < 0 Then Exit Sub
        select_company()
    End Sub

    Private Sub Bselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bselect.Click
        select_company()
    End Sub
End Class
