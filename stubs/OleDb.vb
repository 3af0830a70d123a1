' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which Mono
' does not implement. It holds only the members that Routines calls and hands the work on to SQLite
' through Mono.Data.Sqlite: the file named by Data Source in the connection string is a SQLite database.
' Compiled into the project, this namespace is reached before the imported System.Data.OleDb.
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim given As New System.Data.Common.DbConnectionStringBuilder()
            given.ConnectionString = connectionString
            Dim sqlite As New SqliteConnectionStringBuilder()
            ' The path is written with Windows separators; like Jet, a missing file is an error.
            sqlite.DataSource = CStr(given("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            sqlite.FailIfMissing = True
            Connection = New SqliteConnection(sqlite.ConnectionString)
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As SqliteCommand

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Command = New SqliteCommand(commandText, connection.Connection)
        End Sub

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Friend ReadOnly Adapter As New SqliteDataAdapter()

        Public WriteOnly Property SelectCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Adapter.SelectCommand = value.Command
            End Set
        End Property

        Public WriteOnly Property InsertCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Adapter.InsertCommand = value.Command
            End Set
        End Property

        Public WriteOnly Property MissingSchemaAction() As MissingSchemaAction
            Set(ByVal value As MissingSchemaAction)
                Adapter.MissingSchemaAction = value
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Update(dataSet, srcTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Adapter.Dispose()
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Builder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub

        Public Function GetInsertCommand() As OleDbCommand
            Return New OleDbCommand(Builder.GetInsertCommand())
        End Function
    End Class

End Namespace
