' Stand-in for System.Data.OleDb, which Mono does not implement, and for the Access database behind
' it, which can't be had here: only the members that frmTank uses, handing the work on to
' Mono.Data.Sqlite. The Data Source of the connection string names an SQLite database file; the
' Provider is ignored. GalveNor compiles this file itself, so that these types win over System.Data's.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(connectionString As String)
            Dim settings As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            ' As with the real provider, Open fails when the database file does not exist.
            Connection = New SqliteConnection(New SqliteConnectionStringBuilder With {
                .DataSource = CStr(settings("Data Source")), .FailIfMissing = True}.ConnectionString)
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Gives the adapter the INSERT, UPDATE and DELETE commands made from its SELECT, so that
    ''' Update writes the table's changes.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Implements IDisposable

        Private ReadOnly Builder As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Builder.Dispose()
        End Sub
    End Class

End Namespace
