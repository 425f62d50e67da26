' Stand-in for the Microsoft ACE OLE DB provider (System.Data.OleDb), which runs only on Windows.
' It holds only the members that DicOffTerms.vb calls and hands the SQL and its "?" value, as they
' are, on to SQLite through Mono.Data.Sqlite; the Data Source of the ACE connection string names
' the database file, which must exist.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Public Property ConnectionString As String

    End Class

    Public Class OleDbDataAdapter

        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)

            Dim ace As New DbConnectionStringBuilder With {.ConnectionString = selectConnection.ConnectionString}
            Dim sqlite As New SqliteConnectionStringBuilder With {
                .DataSource = ace("Data Source").ToString().Replace("\"c, IO.Path.DirectorySeparatorChar),
                .FailIfMissing = True}
            Adapter = New SqliteDataAdapter(selectCommandText, New SqliteConnection(sqlite.ConnectionString))

        End Sub

        Public ReadOnly Property SelectCommand As SqliteCommand
            Get
                Return Adapter.SelectCommand
            End Get
        End Property

        Public Property InsertCommand As SqliteCommand

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer

            Return Adapter.Fill(dataSet, srcTable)

        End Function

    End Class

    Public Class OleDbCommandBuilder

        Private ReadOnly Builder As SqliteCommandBuilder

        Public Sub New()

        End Sub

        Public Sub New(adapter As OleDbDataAdapter)

            Builder = New SqliteCommandBuilder(adapter.Adapter)

        End Sub

        Public Function GetInsertCommand() As SqliteCommand

            Return Builder.GetInsertCommand()

        End Function

    End Class

End Namespace
