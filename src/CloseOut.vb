Imports System.Data.OleDb

''' <summary>
''' Saving the results of an ended class, and clearing old placings before new ones are recorded.
''' </summary>
Public Module CloseOut

    ''' <summary>
    ''' Writes the changed rows of one DataSet table back through its adapter; the command builder
    ''' derives the commands from the adapter's SELECT.
    ''' </summary>
    Public Sub P_UdtEndClss(ByVal Ds As DataSet, ByVal Da As OleDbDataAdapter, ByVal TableName As String)
        Dim LocCb As New OleDbCommandBuilder(Da)
        Try
            Da.Update(Ds, TableName)
        Catch ex As Exception
            MsgBox("Update " & TableName & " for the ended class failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocCb.Dispose()
    End Sub

    ''' <summary>
    ''' Clears Place for every entry of the class. The rows go through the "ClrWnrs" table of
    ''' pShowDS, which stays there until the MOS dialog closes.
    ''' </summary>
    Public Sub P_ClrOldWinrs(ByVal ClassNo As Integer)
        Dim LocDa As New OleDbDataAdapter("SELECT * FROM Entries_tbl WHERE ClassNo = ?", pShowConn)
        LocDa.SelectCommand.Parameters.AddWithValue("ClassNo", ClassNo)
        If pShowDS.Tables.Item("ClrWnrs") IsNot Nothing Then pShowDS.Tables.Remove("ClrWnrs")
        Try
            LocDa.Fill(pShowDS, "ClrWnrs")
            For Each LocRow As DataRow In pShowDS.Tables.Item("ClrWnrs").Rows
                LocRow("Place") = DBNull.Value
            Next
            Dim LocCb As New OleDbCommandBuilder(LocDa)
            LocDa.Update(pShowDS, "ClrWnrs")
            LocCb.Dispose()
        Catch ex As Exception
            MsgBox("Clear old winners failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocDa.Dispose()
    End Sub

End Module
