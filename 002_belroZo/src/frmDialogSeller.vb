''' <summary>
''' Changes the seller of the open sale: the name chosen (or typed) in Cseller goes into
''' frmSale.Tuser. The list holds the employees' names.
''' </summary>
Public Class frmDialogSeller
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader

    Private Sub frmDialogSeller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = program_name
    End Sub

    ''' <summary>
    ''' ShowDialog hides the form instead of disposing it, so the list is read each time it shows.
    ''' </summary>
    Private Sub frmDialogSeller_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select emp_name From employee order by emp_name"
                Dr = .ExecuteReader
                Cseller.Items.Clear()
                While Dr.Read
                    Cseller.Items.Add(Dr("emp_name").ToString)
                End While
                Dr.Close()
            End With
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        Cseller.Text = frmSale.Tuser.Text
        Cseller.Focus()
    End Sub

    Private Sub Bok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bok.Click
        If Cseller.Text.Trim = "" Then
            MsgBox("กรุณาเลือกพนักงานขาย", MsgBoxStyle.Exclamation, msgbox_warning)
            Cseller.Focus()
            Exit Sub
        End If
        frmSale.Tuser.Text = Cseller.Text.Trim
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
