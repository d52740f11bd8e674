' Stand-in for the Jet OLE DB provider, which exists only on Windows: the three OleDb classes
' that Form1 uses, with only the members it calls, handing the work on to SQLite through
' Mono.Data.Sqlite. The project compiles this file only where the OS is not Windows.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Inner As New SqliteConnection
        Private jetConnectionString As String

        ' The Jet string names the file in Data Source; SQLite opens that file, which must exist.
        Public Property ConnectionString As String
            Get
                Return jetConnectionString
            End Get
            Set(value As String)
                jetConnectionString = value
                Dim jet As New DbConnectionStringBuilder With {.ConnectionString = value}
                Dim sqlite As New SqliteConnectionStringBuilder With {.DataSource = CStr(jet("Data Source"))}
                sqlite("FailIfMissing") = True
                Inner.ConnectionString = sqlite.ConnectionString
            End Set
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Inner = New SqliteDataAdapter(selectCommandText, selectConnection.Inner)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function
    End Class

    ' Derives the INSERT, UPDATE and DELETE that the adapter's Update runs from its select.
    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
        End Sub
    End Class

End Namespace
