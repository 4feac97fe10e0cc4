' Stand-in for System.Data.OleDb (OleDbConnection, OleDbCommand, OleDbDataAdapter,
' OleDbCommandBuilder) off Windows, where the Access OLE DB engine can't be had and Mono's
' OleDb is not implemented. It has no Namespace line, so these types land in the root namespace
' Repairs_DB and win over Imports System.Data.OleDb; RepairsDB.vbproj compiles it only when
' '$(OS)' != 'Windows_NT'. Only the members the TableAdapters call are here, handed on to
' Mono.Data.Sqlite: each .accdb file is then an SQLite file (tables from Schema.sql).

Imports System.Data.Common
Imports Mono.Data.Sqlite

Public Class OleDbConnection
    Inherits DbConnection

    Friend ReadOnly Inner As New SqliteConnection()

    Private _connectionString As String = ""

    ' Takes Data Source from the OLE DB string ("Provider=...;Data Source= C:\..."); native
    ' SQLite sees no MONO_IOMAP, so \ becomes /, relative to the working directory. A missing
    ' file fails to open, as with Access, instead of being made empty.
    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            _connectionString = value
            Dim parts As New DbConnectionStringBuilder()
            parts.ConnectionString = value
            Inner.ConnectionString = "Data Source=" & CStr(parts("Data Source")).Trim().Replace("\", "/") & ";FailIfMissing=True"
        End Set
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return Inner.Database
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return Inner.DataSource
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Inner.ChangeDatabase(databaseName)
    End Sub

    Public Overrides Sub Open()
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return Inner.BeginTransaction(isolationLevel)
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return Inner.CreateCommand()
    End Function
End Class

Public Class OleDbCommand
    Friend ReadOnly Inner As SqliteCommand

    Public Sub New(cmdText As String, connection As OleDbConnection)
        Inner = New SqliteCommand(cmdText, connection.Inner)
    End Sub
End Class

Public Class OleDbDataAdapter
    Friend ReadOnly Inner As New SqliteDataAdapter()

    Private _selectCommand As OleDbCommand

    Public Property SelectCommand As OleDbCommand
        Get
            Return _selectCommand
        End Get
        Set(value As OleDbCommand)
            _selectCommand = value
            Inner.SelectCommand = value.Inner
        End Set
    End Property

    Public Function Fill(dataTable As DataTable) As Integer
        Return Inner.Fill(dataTable)
    End Function

    Public Function Update(dataTable As DataTable) As Integer
        Return Inner.Update(dataTable)
    End Function
End Class

Public Class OleDbCommandBuilder
    Private ReadOnly Inner As SqliteCommandBuilder

    Public Sub New(adapter As OleDbDataAdapter)
        Inner = New SqliteCommandBuilder(adapter.Inner)
    End Sub

    Public Property QuotePrefix As String
        Get
            Return Inner.QuotePrefix
        End Get
        Set(value As String)
            Inner.QuotePrefix = value
        End Set
    End Property

    Public Property QuoteSuffix As String
        Get
            Return Inner.QuoteSuffix
        End Get
        Set(value As String)
            Inner.QuoteSuffix = value
        End Set
    End Property

    Public Property ConflictOption As ConflictOption
        Get
            Return Inner.ConflictOption
        End Get
        Set(value As ConflictOption)
            Inner.ConflictOption = value
        End Set
    End Property
End Class
