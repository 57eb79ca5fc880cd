' Stands in for System.Data.OleDb.OleDbConnection (Jet 4.0 provider): opens the connection string's
' Data Source file as a SQLite database through Mono.Data.Sqlite. The Jet password is not used.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connStr As String = ""
        Private _path As String = ""
        Friend Sqlite As New SqliteConnection

        Shared Sub New()
            JetFunctions.Register()
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' Jet forms: "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=f;Jet OLEDB:Database Password=p", "...;PWD=p".
        Public Overrides Property ConnectionString As String
            Get
                Return _connStr
            End Get
            Set(value As String)
                _connStr = If(value, "")
                Dim parts As New DbConnectionStringBuilder With {.ConnectionString = _connStr}
                Dim src As Object = Nothing
                _path = If(parts.TryGetValue("Data Source", src), CStr(src), "")
                Dim sb As New SqliteConnectionStringBuilder With {.DataSource = _path, .FailIfMissing = True}
                Sqlite.ConnectionString = sb.ConnectionString
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _path
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Reports the SQLite library's version, where OleDbConnection reports the Jet provider's.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Throws NotSupportedException, so BeginTransaction fails here, whereas OleDbConnection
        ''' starts a transaction through the Jet provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
