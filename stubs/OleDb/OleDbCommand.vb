' Stands in for System.Data.OleDb.OleDbCommand (Jet 4.0 provider): runs the Jet SQL the program sends on SQLite,
' binding the "?" parameters by position whatever their names.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _conn As OleDbConnection
        Private ReadOnly _params As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _conn = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' CommandTimeout, like DbTransaction below, is stored but never handed to SQLite, so
        ''' neither a time limit nor a transaction applies as it would for an OleDbCommand.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
            Set(value As OleDbConnection)
                _conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
            Set(value As DbConnection)
                _conn = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>
        ''' Cancel and Prepare are both empty, so nothing is stopped or prepared, where OleDbCommand
        ''' hands both requests to the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            ' Jet reads another file's table as [MS Access;DATABASE=file;PWD=pw].table: SQLite attaches the file.
            Dim sql As String = CommandText
            Dim other As Match = Regex.Match(sql, "\[MS Access;DATABASE=([^;\]]*)[^\]]*\]\.", RegexOptions.IgnoreCase)
            If other.Success Then sql = sql.Remove(other.Index, other.Length).Insert(other.Index, "jetsrc.")
            Using cmd As SqliteCommand = MakeCommand(sql)
                If Not other.Success Then Return cmd.ExecuteNonQuery()
                Using att As New SqliteCommand("ATTACH DATABASE ? AS jetsrc", _conn.Sqlite)
                    att.Parameters.Add(New SqliteParameter With {.Value = other.Groups(1).Value})
                    att.ExecuteNonQuery()
                    Try
                        Return cmd.ExecuteNonQuery()
                    Finally
                        att.CommandText = "DETACH DATABASE jetsrc"
                        att.Parameters.Clear()
                        att.ExecuteNonQuery()
                    End Try
                End Using
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            ' Only ExecuteNonQuery attaches the other file for [MS Access;DATABASE=...] tables.
            ' Here and in readers, such SQL reaches SQLite without that attach, while Jet reads
            ' those tables in any statement.
            Using cmd As SqliteCommand = MakeCommand(CommandText)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim cmd As SqliteCommand = MakeCommand(CommandText)
            ' Jet returns DISTINCT rows sorted on all their columns; SQLite does not, so the order is asked for.
            If Regex.IsMatch(cmd.CommandText, "^\s*SELECT\s+DISTINCT\b", RegexOptions.IgnoreCase) AndAlso
               Not Regex.IsMatch(cmd.CommandText, "\bORDER\s+BY\b", RegexOptions.IgnoreCase) Then
                Dim n As Integer
                Using probe As SqliteDataReader = cmd.ExecuteReader(CommandBehavior.SchemaOnly)
                    n = probe.FieldCount
                End Using
                cmd.CommandText &= " ORDER BY " & String.Join(", ", Enumerable.Range(1, n))
            End If
            Return New JetDataReader(cmd.ExecuteReader(behavior))
        End Function

        ' The Jet dialect the program sends, in SQLite terms; the values bound in order.
        Private Function MakeCommand(sql As String) As SqliteCommand
            sql = Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            ' Jet "+" joins text: Str(...) + x becomes Str(...) || x.
            sql = Regex.Replace(sql, "\b(STR\s*\((?:[^()]|\([^()]*\))*\))\s*\+", "$1 ||", RegexOptions.IgnoreCase)
            Dim cmd As New SqliteCommand(sql, _conn.Sqlite)
            For Each p As OleDbParameter In _params
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function
    End Class

End Namespace
