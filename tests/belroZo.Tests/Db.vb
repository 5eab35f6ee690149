<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's test database on this machine's MariaDB: Reset loads the schema and seed anew with the
''' project's own start-db.sh (which starts the server where it is not running) and points the program at it.
''' </summary>
Public Module Db
    ''' <summary>BELROZO_TEST_DB names another test database, e.g. for a second checkout on the same server.</summary>
    Public ReadOnly Name As String = If(Environment.GetEnvironmentVariable("BELROZO_TEST_DB"), "belrozo_test")

    ''' <summary>The central database of frmProTransOnline's test, beside the test database.</summary>
    Public ReadOnly CenterName As String = Name & "_center"

    ''' <summary>With center True the central database (CenterName) is loaded anew too, and the program is pointed at it.</summary>
    Public Sub Reset(Optional ByVal center As Boolean = False)
        ' The forms of earlier tests keep their connections open as the program's forms do until they
        ' close: end them on the server and start a new pool, so that they do not add up.
        MySqlConnection.ClearAllPools()
        ' The flags between forms start False, as at the program's start.
        For Each f As FieldInfo In GetType(Module1).GetFields().Where(Function(x) x.FieldType Is GetType(Boolean) AndAlso (x.Name.Contains("_to_") OrElse x.Name = "Flag_Product"))
            f.SetValue(Nothing, False)
        Next
        Try
            Dim ids As New List(Of Object)
            Using conn As New MySqlConnection(strconn), cmd As New MySqlCommand("SELECT ID FROM information_schema.PROCESSLIST WHERE DB=@p0 AND ID<>CONNECTION_ID()", conn)
                cmd.Parameters.AddWithValue("@p0", Name)
                conn.Open()
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        ids.Add(r(0))
                    End While
                End Using
                For Each id In ids
                    cmd.CommandText = "KILL " & CLng(id)
                    cmd.ExecuteNonQuery()
                Next
            End Using
            MySqlConnection.ClearAllPools()
        Catch ex As MySqlException
            ' No test database yet.
        End Try
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "002_belroZo"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim psi As New ProcessStartInfo("bash", Path.Combine(root, "002_belroZo", "db", "start-db.sh") & " --reset" & If(center, " --center", "")) With {.UseShellExecute = False, .RedirectStandardError = True}
        psi.EnvironmentVariables("BELROZO_DB") = Name
        psi.EnvironmentVariables("BELROZO_CENTER_DB") = CenterName
        If center Then MySettings.Default("CenterDbName") = CenterName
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
