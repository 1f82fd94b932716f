' Stand-in for the Access database engine's DAO interface (Microsoft.Office.Interop.Access.Dao), which
' cannot be had here: CompactDatabase writes a compacted copy of an SQLite database file.
Imports Mono.Data.Sqlite

Namespace Global.Microsoft.Office.Interop.Access.Dao

    Public Class DBEngine

        ''' <summary>Writes a compacted copy of the source database to the destination file.</summary>
        Public Sub CompactDatabase(SrcName As String, DstName As String)
            Using Connection As New SqliteConnection("Data Source=" & SrcName.Replace("\", "/") & ";FailIfMissing=True")
                Connection.Open()
                Using Command As New SqliteCommand("VACUUM INTO @Destination", Connection)
                    Command.Parameters.AddWithValue("@Destination", DstName.Replace("\", "/"))
                    Command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
