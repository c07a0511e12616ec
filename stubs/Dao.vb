' Stand-in for Access DAO (Microsoft.Office.Interop.Access.Dao), a host program that can't run here.
' CompactDatabase hands on to SQLite, in which the program's .accdb files are kept: VACUUM INTO.
Namespace Global.Microsoft.Office.Interop.Access.Dao
    Public Class DBEngine
        Public Sub CompactDatabase(source As String, destination As String)
            Using conn As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & source.Replace("\", "/"))
                conn.Open()
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "VACUUM INTO @dst"
                    cmd.Parameters.AddWithValue("@dst", destination.Replace("\", "/"))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class
End Namespace
