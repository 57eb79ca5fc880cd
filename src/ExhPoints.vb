Imports System.Data.OleDb

''' <summary>
''' MOS (majority of judges) scratch tables and the score sheet staging.
''' </summary>
Public Module ExhPoints

    ''' <summary>
    ''' Empties MOSsort and blanks the judges' columns of MOS_tbl, so the grid starts empty for the
    ''' next class.
    ''' </summary>
    Public Sub P_ClearMOStable()
        Dim LocCmd As New OleDbCommand("UPDATE MOS_tbl SET MOS1 = Null, MOS2 = Null, MOS3 = Null", pShowConn)
        P_DelTbleRecs("MOSsort", pShowConn)
        Try
            LocCmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Clear MOS table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocCmd.Dispose()
    End Sub

    ''' <summary>
    ''' Sorts rows 1 to Count of Names (exhibitor numbers) and Ranks (row, judge 1-3; each row's
    ''' ranks already best, median, worst, 9999 = unplaced) together through the MOSsort table:
    ''' by median rank, then best, then worst. MOSsort keeps the rows for SavMosHistTabl.
    ''' </summary>
    Public Sub P_MosSqlSortAray(ByRef Names As Object, ByRef Ranks As Object, ByVal Count As Integer)
        Dim LocCmd As New OleDbCommand("INSERT INTO MOSsort (ExhNumb, Rnk1, Rnk2, Rnk3) VALUES (?, ?, ?, ?)", pShowConn)
        Dim LocDa As New OleDbDataAdapter("SELECT ExhNumb, Rnk1, Rnk2, Rnk3 FROM MOSsort ORDER BY Rnk2, Rnk1, Rnk3", pShowConn)
        Dim LocDs As New DataSet
        P_DelTbleRecs("MOSsort", pShowConn)
        Try
            For LocCnt As Integer = 1 To Count
                With LocCmd.Parameters
                    .Clear()
                    .AddWithValue("ExhNumb", CStr(Names(LocCnt)))
                    .AddWithValue("Rnk1", CInt(Ranks(LocCnt, 1)))
                    .AddWithValue("Rnk2", CInt(Ranks(LocCnt, 2)))
                    .AddWithValue("Rnk3", CInt(Ranks(LocCnt, 3)))
                End With
                LocCmd.ExecuteNonQuery()
            Next
            LocDa.Fill(LocDs, "MOSsort")
            For LocCnt As Integer = 1 To LocDs.Tables("MOSsort").Rows.Count
                With LocDs.Tables("MOSsort").Rows(LocCnt - 1)
                    Names(LocCnt) = CStr(.Item("ExhNumb"))
                    Ranks(LocCnt, 1) = CInt(.Item("Rnk1"))
                    Ranks(LocCnt, 2) = CInt(.Item("Rnk2"))
                    Ranks(LocCnt, 3) = CInt(.Item("Rnk3"))
                End With
            Next
        Catch ex As Exception
            MsgBox("Sort MOS exhibitors failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocCmd.Dispose()
        LocDa.Dispose()
        LocDs.Dispose()
    End Sub

    ''' <summary>
    ''' Stages the class for the score sheet: ScrSht2Prnt_tbl holds the one class number that
    ''' ScrSht2Prnt_Q joins to its entries. The caller then prints through Main.ParsePrnChoice with
    ''' the pPrnType it set (0 score sheet, PrnOut.MOSwrkSht) and empties the table afterwards.
    ''' </summary>
    Public Sub PrnScrShet(ByVal ClassNo As Integer)
        Dim LocCmd As New OleDbCommand("INSERT INTO ScrSht2Prnt_tbl (PrintClass) VALUES (?)", pShowConn)
        LocCmd.Parameters.AddWithValue("PrintClass", ClassNo)
        P_DelTbleRecs("ScrSht2Prnt_tbl", pShowConn)
        pClass2Print = ClassNo
        Try
            LocCmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Update table with new score sheet failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        LocCmd.Dispose()
    End Sub

End Module
