' Stand-in for System.Data.OleDb (Mono's throws NotImplementedException): each call is handed on to MySql.Data
' on the connection string the program gives; the ? markers of the SQL bind by position, and its Jet SQL is
' turned into MariaDB's.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Unlike the real OleDbConnection, this class derives from no DbConnection and has no Dispose,
    ''' so it cannot stand in a Using block or be passed where a DbConnection is expected.
    ''' </summary>
    Public Class OleDbConnection
        Friend ReadOnly Inner As New MySql.Data.MySqlClient.MySqlConnection

        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(ByVal value As String)
                Inner.ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Inner.BeginTransaction())
        End Function
    End Class

    Public Class OleDbTransaction
        Friend ReadOnly Inner As MySql.Data.MySqlClient.MySqlTransaction
        Friend Done As Boolean

        Friend Sub New(ByVal tr As MySql.Data.MySqlClient.MySqlTransaction)
            Inner = tr
        End Sub

        Public Sub Commit()
            Inner.Commit()
            Done = True
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
            Done = True
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Using c As MySql.Data.MySqlClient.MySqlCommand = Prepared()
                Return c.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using c As MySql.Data.MySqlClient.MySqlCommand = Prepared()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        ' The MySQL command: each ? outside quotes becomes @oledbN, bound to the N-th parameter added, and the
        ' Jet SQL outside quotes is turned into MariaDB's (FromJet).
        Private Function Prepared() As MySql.Data.MySqlClient.MySqlCommand
            Dim sql As New Global.System.Text.StringBuilder
            Dim texts As New List(Of String)
            Dim quote As Char = Nothing
            Dim start As Integer = 0
            Dim n As Integer = 0
            Dim i As Integer = 0
            While i < CommandText.Length
                Dim ch As Char = CommandText(i)
                ' Inside quotes a backslash makes the next character literal, as MySQL reads
                ' strings, so \' does not end the text; a doubled quote closes the text and
                ' reopens it, and the two pieces are restored side by side.
                If quote <> Nothing Then
                    If ch = "\"c Then
                        i += 1
                    ElseIf ch = quote Then
                        ' The quoted text waits aside, marked by its number, until FromJet is done.
                        quote = Nothing
                        sql.Append(ChrW(1) & texts.Count & ChrW(1))
                        texts.Add(CommandText.Substring(start, i - start + 1))
                    End If
                ElseIf ch = "'"c OrElse ch = """"c OrElse ch = "`"c Then
                    quote = ch
                    start = i
                ElseIf ch = "?"c Then
                    sql.Append("@oledb" & n)
                    n += 1
                Else
                    sql.Append(ch)
                End If
                i += 1
            End While
            If quote <> Nothing Then sql.Append(CommandText.Substring(start))
            Dim text_sql As String = Regex.Replace(FromJet(sql.ToString()), ChrW(1) & "(\d+)" & ChrW(1),
                Function(m) texts(CInt(m.Groups(1).Value)))
            Dim c As New MySql.Data.MySqlClient.MySqlCommand(text_sql, Connection.Inner)
            c.CommandType = CommandType
            If Transaction IsNot Nothing AndAlso Not Transaction.Done Then c.Transaction = Transaction.Inner
            For k As Integer = 0 To Parameters.Count - 1
                c.Parameters.AddWithValue("@oledb" & k, Parameters(k).Value)
            Next
            Return c
        End Function

        ' Jet's dialect in MariaDB's: #MM-dd-yyyy# dates, Val, IIF, the select's TOP n (as in Jet, rows tied
        ' with the last one stay where there is an ORDER BY), and aliases that later items of the same select
        ' list use, which take the aliased expression there.
        Private Shared Function FromJet(ByVal s As String) As String
            Dim ic As RegexOptions = RegexOptions.IgnoreCase
            ' The Jet date literal #m-d-y# becomes the string 'y-m-d', which MariaDB takes as a
            ' date; quoted text is already set aside, so a # inside a string is left alone.
            s = Regex.Replace(s, "#(\d+)-(\d+)-(\d+)#", "'$3-$1-$2'")
            ' Val(x) becomes (0+x): adding zero makes MariaDB read a string's leading number, or 0
            ' when there is none, as Val does.
            s = Regex.Replace(s, "\bVal\s*\(", "(0+", ic)
            s = Regex.Replace(s, "\bIIF\s*\(", "IF(", ic)
            Dim head As Match = Regex.Match(s, "^\s*SELECT\s+(DISTINCT\w*\s+|ALL\s+)?", ic)
            If Not head.Success Then Return s
            Dim top As Match = Regex.Match(s.Substring(head.Length), "^TOP\s+(\d+)\s+", ic)
            ' SELECT TOP 5 a FROM t ORDER BY a becomes SELECT a FROM t ORDER BY a FETCH FIRST 5
            ' ROWS WITH TIES, with the clause appended at the very end.
            If top.Success Then s = s.Substring(0, head.Length) & s.Substring(head.Length + top.Length) & " FETCH FIRST " & top.Groups(1).Value &
                If(Regex.IsMatch(s, "\bORDER\s+BY\b", ic), " ROWS WITH TIES", " ROWS ONLY")
            ' The select list's items, split at the commas outside brackets, up to its FROM.
            Dim aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim items As New List(Of String)
            Dim from_word As New Regex("\G\s*\bFROM\b", ic)
            Dim depth As Integer = 0
            Dim start As Integer = head.Length
            Dim i As Integer = head.Length
            ' MariaDB rejects an alias used by a later item of the same select list, so in SELECT
            ' a*2 AS d, d+1 AS e FROM t the second item becomes (a*2)+1 AS e; commas and FROM
            ' split the list only outside brackets, which keeps function arguments and subqueries
            ' whole.
            Do
                If i = s.Length OrElse depth = 0 AndAlso (s(i) = ","c OrElse from_word.IsMatch(s, i)) Then
                    Dim item As String = s.Substring(start, i - start)
                    For Each a As KeyValuePair(Of String, String) In aliases
                        ' The look-behind leaves a qualified name such as t.d and longer words
                        ' unchanged; each stored expression is already substituted, so chains of
                        ' aliases nest.
                        item = Regex.Replace(item, "(?<![.\w])" & Regex.Escape(a.Key) & "\b", Function(m) "(" & a.Value & ")", ic)
                    Next
                    Dim named As Match = Regex.Match(item, "^(.*?)\s*\bAS\s+(\w+)\s*$", ic Or RegexOptions.Singleline)
                    If named.Success Then aliases(named.Groups(2).Value) = named.Groups(1).Value
                    items.Add(item)
                    If i = s.Length OrElse s(i) <> ","c Then Exit Do
                    start = i + 1
                ElseIf s(i) = "("c Then
                    depth += 1
                ElseIf s(i) = ")"c Then
                    depth -= 1
                End If
                i += 1
            Loop
            Return s.Substring(0, head.Length) & String.Join(",", items) & s.Substring(i)
        End Function
    End Class

    ' The program only declares variables of this type.
    Public Class OleDbDataAdapter
    End Class

    ' Wraps the MySQL reader; DataTable.Load reads it through DbDataReader.
    Public Class OleDbDataReader
        Inherits Global.System.Data.Common.DbDataReader
        Private ReadOnly r As MySql.Data.MySqlClient.MySqlDataReader

        Friend Sub New(ByVal reader As MySql.Data.MySqlClient.MySqlDataReader)
            r = reader
        End Sub

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides Sub Close()
            r.Close()
        End Sub
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return r(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return r(name)
            End Get
        End Property
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return r.Read()
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return r.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return r.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return r.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return r.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return r.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return r.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return r.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return r.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return r.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return r.GetEnumerator()
        End Function
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return r.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return r.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return r.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return r.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return r.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return r.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return r.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return r.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return r.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return r.IsDBNull(ordinal)
        End Function
    End Class

End Namespace
