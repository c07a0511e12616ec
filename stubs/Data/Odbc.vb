' Stand-in for the ODBC Microsoft Text Driver (*.txt; *.csv) (Windows only). Compiled into TempScan so
' it takes the place of the framework's classes of the same names. The table [name] is the file of
' that name in the Dbq folder; the file's first line names its columns, the other lines hold the rows.
Namespace Global.System.Data.Odbc

    Public Class OdbcConnection
        Friend ReadOnly Folder As String = ""

        Public Sub New(connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split("="c)
                If pair(0).Trim().Equals("Dbq", StringComparison.OrdinalIgnoreCase) Then Folder = pair(1).Trim().Replace("\", "/")
            Next
        End Sub
    End Class

    Public Class OdbcDataAdapter
        Private ReadOnly Sql As String
        Private ReadOnly Connection As OdbcConnection

        Public Sub New(selectCommandText As String, selectConnection As OdbcConnection)
            Sql = selectCommandText
            Connection = selectConnection
        End Sub

        ''' <summary>
        ''' Reads "SELECT list|* FROM [file]" into the table. Values go into the columns the table
        ''' already has, converted to their types (a value that doesn't convert is null); a selected
        ''' column the table lacks is added as text.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Dim query = Text.RegularExpressions.Regex.Match(Sql, "^\s*SELECT\s+(.+?)\s+FROM\s+\[(.+)\]\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not query.Success Then Throw New Exception("Syntax error in query: " & Sql)
            Dim lines = IO.File.ReadAllLines(IO.Path.Combine(Connection.Folder, query.Groups(2).Value)).Where(Function(l) l.Trim() <> "").ToArray()
            Dim names = lines(0).Split(","c).Select(Function(n) n.Trim()).ToList()
            Dim wanted = If(query.Groups(1).Value.Trim() = "*", names.ToArray(), query.Groups(1).Value.Split(","c).Select(Function(n) n.Trim()).ToArray())
            For Each name In wanted
                If Not names.Exists(Function(n) n.Equals(name, StringComparison.OrdinalIgnoreCase)) Then Throw New Exception("Too few parameters: no column " & name & " in " & query.Groups(2).Value)
                If Not dataTable.Columns.Contains(name) Then dataTable.Columns.Add(name, GetType(String))
            Next
            For Each line In lines.Skip(1)
                Dim values = line.Split(","c)
                Dim row = dataTable.NewRow()
                For Each name In wanted
                    Dim at = names.FindIndex(Function(n) n.Equals(name, StringComparison.OrdinalIgnoreCase))
                    If at < values.Length AndAlso values(at).Trim() <> "" Then
                        Try
                            row(name) = values(at).Trim()
                        Catch ex As ArgumentException
                            row(name) = DBNull.Value
                        End Try
                    End If
                Next
                dataTable.Rows.Add(row)
            Next
            dataTable.AcceptChanges()
            Return lines.Length - 1
        End Function
    End Class
End Namespace
