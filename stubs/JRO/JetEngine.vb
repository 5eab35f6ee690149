' Stand-in for the JRO.JetEngine COM class of Jet (not to be had here): CompactDatabase writes
' the destination file from the source file named by each connection string's Data Source.
Namespace Global.JRO
    Public Class JetEngine
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            System.IO.File.Copy(DataSource(SourceConnection), DataSource(Destconnection), True)
        End Sub

        Private Shared Function DataSource(ByVal conn As String) As String
            For Each part As String In conn.Split(";"c)
                Dim kv() As String = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().ToLower() = "data source" Then Return kv(1).Trim()
            Next
            Throw New ArgumentException("Data Source missing", "conn")
        End Function
    End Class
End Namespace
