<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's test database on this machine's MariaDB: Reset loads the schema and seed anew with the
''' project's own start-db.sh (which starts the server where it is not running) and points the program at it.
''' </summary>
Public Module Db
    ''' <summary>BELROZO_TEST_DB names another test database, e.g. for a second checkout on the same server.</summary>
    Public ReadOnly Name As String = If(Environment.GetEnvironmentVariable("BELROZO_TEST_DB"), "belrozo_test")

    Public Sub Reset()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "002_belroZo"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim psi As New ProcessStartInfo("bash", Path.Combine(root, "002_belroZo", "db", "start-db.sh") & " --reset") With {.UseShellExecute = False, .RedirectStandardError = True}
        psi.EnvironmentVariables("BELROZO_DB") = Name
        Using p As Process = Process.Start(psi)
            Dim err As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("start-db.sh: " & err)
        End Using
        If db_database <> Name Then
            strconn = strconn.Replace("Database=" & db_database & ";", "Database=" & Name & ";")
            db_database = Name
        End If
    End Sub

    Public Function Scalar(ByVal sql As String, ParamArray args() As Object) As Object
        Using conn As New MySqlConnection(strconn), cmd As New MySqlCommand(sql, conn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Exec(ByVal sql As String, ParamArray args() As Object)
        Using conn As New MySqlConnection(strconn), cmd As New MySqlCommand(sql, conn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
