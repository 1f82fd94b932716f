' Stand-in for the Access engine's OLE DB provider (System.Data.OleDb), which cannot be had here and
' which Mono leaves unimplemented: the classes and members the program calls, handing the work on to
' SQLite through Mono.Data.Sqlite. The file named by Data Source is opened as an SQLite database.
' The program keeps Access's SQL; a statement whose form differs in SQLite is turned into SQLite's.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        ''' <summary>Takes an Access connection string; paths keep their backslashes there.</summary>
        Public Sub New(connectionString As String)
            Dim Source As String = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Connection = New SqliteConnection("Data Source=" & Source.Replace("\", "/") & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        ''' <summary>The Tables schema: one row a table, its name in TABLE_NAME.</summary>
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            Dim Tables As New DataTable
            Using Adapter As New SqliteDataAdapter("SELECT name AS TABLE_NAME FROM sqlite_master WHERE type = 'table' ORDER BY name", Connection)
                Adapter.Fill(Tables)
            End Using
            Return Tables
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly Command As SqliteCommand

        Public Sub New(cmdText As String, connection As OleDbConnection)
            ' Access's SELECT ... INTO table FROM ... is SQLite's CREATE TABLE table AS SELECT ... FROM ...
            Dim SqliteText As String = Regex.Replace(cmdText, "^\s*SELECT\s+(.+?)\s+INTO\s+(\S+)\s+FROM\s", "CREATE TABLE $2 AS SELECT $1 FROM ", RegexOptions.IgnoreCase)
            Command = New SqliteCommand(SqliteText, connection.Connection)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As SqliteDataAdapter
        Friend Builder As SqliteCommandBuilder

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Adapter.Update(dataSet, srcTable)
        End Function
    End Class

    ''' <summary>Gives the adapter's Update its INSERT, UPDATE and DELETE; one builder serves each adapter.</summary>
    Public Class OleDbCommandBuilder
        Public Sub New(adapter As OleDbDataAdapter)
            If adapter.Builder Is Nothing Then adapter.Builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class

End Namespace
