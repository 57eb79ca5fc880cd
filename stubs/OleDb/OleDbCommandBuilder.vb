' Stands in for System.Data.OleDb.OleDbCommandBuilder (Jet 4.0 provider): ADO.NET's DbCommandBuilder builds
' the INSERT/UPDATE/DELETE from the SELECT's key information, with Jet's "?" markers.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return DirectCast(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim da As OleDbDataAdapter = DirectCast(adapter, OleDbDataAdapter)
            ' Called with the old adapter (still DataAdapter) to unhook, and with a new one before it is set.
            If adapter Is DataAdapter Then
                RemoveHandler da.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler da.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overloads Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overloads Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function
    End Class

End Namespace
