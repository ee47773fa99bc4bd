' Stand-in for Microsoft's Jet OLE DB provider (System.Data.OleDb with "PROVIDER=Microsoft.Jet.OLEDB.4.0").
' Mono's System.Data.OleDb is not implemented; these classes, compiled into each program, take its place and
' hand on to SQLite through Mono.Data.Sqlite: a .mdb file here is an SQLite database file.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _soubor As String = ""
        Friend ReadOnly Sqlite As New SqliteConnection()
        ' The SQLite commands behind the readers this connection gave: disposed when it closes, here, and not
        ' later by the finalizer, where SQLite's statements must not be freed.
        Friend ReadOnly Prikazy As New List(Of SqliteCommand)

        Shared Sub New()
            JetSql.RegisterFunctions()
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' Only the Data Source of the Jet connection string matters; a missing file fails as Jet does.
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim soubor As Object = Nothing
                If builder.TryGetValue("Data Source", soubor) Then
                    _soubor = CStr(soubor).Trim().Replace("\", "/")
                    Sqlite.ConnectionString = "Data Source=" & _soubor & ";FailIfMissing=True"
                End If
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _soubor
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Open()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            For Each prikaz As SqliteCommand In Prikazy
                prikaz.Dispose()
            Next
            Prikazy.Clear()
            Sqlite.Close()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close() : Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

End Namespace
