' Stand-in for the ACE OLE DB provider (Microsoft.ACE.OLEDB.12.0, the Access engine, Windows only).
' Compiled into TempScan so it takes the place of the framework's classes of the same names; the
' .accdb/.mdb files are SQLite databases, and the work is handed on to Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As New Global.Mono.Data.Sqlite.SqliteConnection()
        Private Text As String = ""

        ''' <summary>
        ''' Only "Data Source = path" counts; the path's backslashes become slashes for SQLite, and
        ''' a missing file is an error as it is for the Access engine.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
                Dim source As String = ""
                For Each part As String In value.Split(";"c)
                    Dim pair() As String = part.Split("="c)
                    If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then source = pair(1).Trim()
                Next
                Inner.ConnectionString = "Data Source=" & source.Replace("\", "/") & ";FailIfMissing=True"
            End Set
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend Inner As Global.Mono.Data.Sqlite.SqliteCommand
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New()
            Inner = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Inner = New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, selectConnection.Inner)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        ''' <summary>
        ''' Writes the table's changes; the adapter opens and closes a closed connection itself.
        ''' </summary>
        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Inner.Update(dataSet.Tables(srcTable))
        End Function

        Public Property ContinueUpdateOnError As Boolean
            Get
                Return Inner.ContinueUpdateOnError
            End Get
            Set(value As Boolean)
                Inner.ContinueUpdateOnError = value
            End Set
        End Property

        Public Property UpdateCommand As OleDbCommand
            Get
                Return New OleDbCommand With {.Inner = Inner.UpdateCommand}
            End Get
            Set(value As OleDbCommand)
                Inner.UpdateCommand = value.Inner
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Once made on an adapter, Update writes inserts, updates and deletes. Rows are found by their
    ''' key alone.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As Global.Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Inner = New Global.Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Inner) With {.ConflictOption = ConflictOption.OverwriteChanges}
        End Sub

        Public Function GetUpdateCommand() As OleDbCommand
            Return New OleDbCommand With {.Inner = Inner.GetUpdateCommand()}
        End Function
    End Class
End Namespace
