''' <summary>
''' The list of a picker (frmCustomer, frmCompany, frmProductType): the rows of sql, whose @keyword
''' matches the search text anywhere, in the picker's grid; the id column narrow, the name column filling.
''' </summary>
Module ModulePick
    Sub show_pick_list(ByVal Cmd As MySql.Data.MySqlClient.MySqlCommand, ByVal Conn As MySql.Data.MySqlClient.MySqlConnection, ByVal dgv As DataGridView,
                       ByVal sql As String, ByVal keyword As String, ByVal id_header As String, ByVal name_header As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = sql
                .Parameters.AddWithValue("@keyword", "%" & keyword & "%")
                Dim dt As New DataTable
                Using Dr As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    dt.Load(Dr)
                End Using
                With dgv
                    .DataSource = dt
                    .Columns(0).HeaderText = id_header
                    .Columns(1).HeaderText = name_header
                    .Columns(0).Width = 100
                    .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
End Module
