' Ends one class of a horse show: it lists the eligible classes, shows entry and placing counts
' for the selected one, then computes points and payouts for the placed entries and writes them
' back. Load fills shared tables in pShowDS, which the list handler filters to show counts and
' which CanBut_Click removes again. EndClss_Click works on its own DataSet across two OleDb
' connections. For timed classes it first assigns places from sorted times. It then builds payout
' rows, adds points to member totals, optionally writes and previews a text log, and marks the
' class ended. The End button is enabled only from KeyDown, after the list handler has cleared any
' time warning.
Imports System.IO
Imports System.Data.OleDb

Public Class EndClass
    Private f_ClsClkNo As Integer
    Private f_Iqut2 As Boolean
    Private f_SkpEndUdt As Boolean
    Private f_EndShoClsConn As New ADODB.Connection
    Private f_EndOrgClsConn As New ADODB.Connection
    Private f_WhtBxCntr4 As Integer

    Private Sub EndClass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CurSchemNam.Text = pCurScmName
        f_Iqut2 = False
        pICancel = False
        PreLog.Checked = pPrevEndLog

        ' Entries and classes are loaded once into shared tables; the list handler filters these
        ' copies rather than querying again for each selection.
        pTmp_da = New OleDbDataAdapter("SELECT Place, ClassNo, EvntTime FROM Entries_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "PlaceData")
        pTmp_dv = New DataView(pShowDS.Tables("PlaceData"))
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Class_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "DisplData")
        pTmp_dv = New DataView(pShowDS.Tables("DisplData"))

        ' The condition keeps ClassNo at or below pTotClassUsed, so with 12 classes in use only
        ' classes 1 to 12 are offered.
        Dim SelQ2Str As String = "SELECT ClassNo FROM EndClass_Q WHERE ClassNo < " & pTotClassUsed + 1
        pTmp_da = New OleDbDataAdapter(SelQ2Str, pShowConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        If pShowDS.Tables("TmpDatSet").Rows.Count > 0 Then
            With EndClssLst
                .DataSource = pShowDS.Tables("TmpDatSet")
                .DisplayMember = "ClassNo"
                ' The flag makes the handler ignore the reset to -1, so only the move to index 0
                ' loads the first class's details.
                f_SkpEndUdt = True
                .SelectedIndex = -1
                f_SkpEndUdt = False
                .SelectedIndex = 0
            End With
        Else
            ' With no eligible class the form cancels at once through the same path as the Cancel
            ' button, so the shared tables are cleaned up.
            MsgBox("No exhibitors found or all eligible classes have ended... aborting  ", MsgBoxStyle.Information, "Horse Show Assistant")
            pICancel = True
            CanBut.PerformClick()
        End If

        ' Places the white box just behind CurSchemNam and slightly larger than it, so it frames
        ' the scheme name while the timer blinks it.
        With WhtBox4
            .Left = CurSchemNam.Left - 2
            .Top = CurSchemNam.Top - 3
            .Width = CurSchemNam.Width + 5
            .Height = CurSchemNam.Height + 5
            .Image = My.Resources.WhtBox
            .SendToBack()
        End With
        TmrWhtBx4.Enabled = True
    End Sub

    Private Sub EndClass_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        ' Each ADODB connection is closed only if it is currently open.
        If Not f_EndShoClsConn Is Nothing Then
            If f_EndShoClsConn.State = ADODB.ObjectStateEnum.adStateOpen Then f_EndShoClsConn.Close()
        End If
        If Not f_EndOrgClsConn Is Nothing Then
            If f_EndOrgClsConn.State = ADODB.ObjectStateEnum.adStateOpen Then f_EndOrgClsConn.Close()
        End If
    End Sub

    Private Sub CanBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CanBut.Click
        f_Iqut2 = True
        ' Unbinding the list before the tables are removed keeps SelectedIndexChanged from reading
        ' a table that is gone.
        EndClssLst.DataSource = Nothing     'Turn off any events being fired.
        With pShowDS
            ' Fill adds rows to a table that already exists, so these tables are removed to let
            ' the next load start from fresh copies instead of duplicate rows.
            If Not .Tables("TmpDatSet") Is Nothing Then .Tables.Remove("TmpDatSet")
            If Not .Tables("DisplData") Is Nothing Then .Tables.Remove("DisplData")
            If Not .Tables("PlaceData") Is Nothing Then .Tables.Remove("PlaceData")
        End With
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
        Me.Close()
    End Sub

    Private Sub EndClssLst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndClssLst.SelectedIndexChanged

        ' Skips the work while the form is closing or while Load is resetting the selection.
        If f_Iqut2 Or f_SkpEndUdt Then Exit Sub
        ' Each new selection disables the End button again, so KeyDown has to re-enable it for
        ' this class.
        EndClss.Enabled = False
        TimeWarn.Visible = False
        TimLab.Visible = False
        ' The list is bound to TmpDatSet, so the selected index is also the row index in that
        ' table.
        f_ClsClkNo = pShowDS.Tables("TmpDatSet").Rows(EndClssLst.SelectedIndex).Item("ClassNo")

        pTmp_dv = New DataView(pShowDS.Tables("DisplData"))
        pTmp_dv.RowFilter = "ClassNo = " & f_ClsClkNo
        clsnum.Text = CStr(f_ClsClkNo)
        ' Expects DisplData to hold a row for the class number; ClassName doubles any ampersand so
        ' the label shows it instead of treating it as a mnemonic.
        Dim dvRow As DataRowView = pTmp_dv.Item(0)
        Dim strClsNam As String = Replace(dvRow("ClassName").ToString, "&", "&&")
        clsdesc.Text = strClsNam
        Dim f_ClsIsTmd As Boolean = dvRow("ClassIsTimed")
        dvRow = Nothing

        pTmp_dv = New DataView(pShowDS.Tables("PlaceData"))
        pTmp_dv.RowFilter = "ClassNo = " & f_ClsClkNo
        ExhCntLb.Text = CStr(pTmp_dv.Count)

        ' Case True means the class is not timed.
        Select Case Not f_ClsIsTmd
            Case True
                Label2.Text = "Places entered"
                ' For untimed classes the count is the entries with a place above zero.
                pTmp_dv.RowFilter = "ClassNo = " & f_ClsClkNo & " And " & "Place > 0"
                WinCntLb.Text = CStr(pTmp_dv.Count)
            Case Else   'False
                Label2.Text = "Time entered"
                TimLab.Visible = True
                ' C1 counts all entries; C2 counts those whose EvntTime is not a single
                ' double-quote character. With 8 entries and 6 times entered, C1 > C2 and the
                ' warning shows.
                Dim C1 As Integer = pTmp_dv.Count
                pTmp_dv.RowFilter = "ClassNo = " & f_ClsClkNo & " And " & "EvntTime <> '" & Chr(34) & "'"
                Dim C2 As Integer = pTmp_dv.Count
                WinCntLb.Text = CStr(C2)
                If C1 > C2 Then TimeWarn.Visible = True
        End Select

        ' Clears the filter so the next user of the shared view starts unfiltered.
        pTmp_dv.RowFilter = ""

    End Sub

    Private Sub EndClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The End button becomes usable only through key code 18, and only when no missing-time
        ' warning is showing.
        If e.KeyCode = 18 And TimeWarn.Visible = 0 Then
            EndClss.Enabled = True
            e.Handled = True
        End If
    End Sub

    Private Sub EndClss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndClss.Click
        Dim E_DS As New DataSet
        Dim C_DA As OleDbDataAdapter, E_DA1 As OleDbDataAdapter, D_DA As OleDbDataAdapter
        Dim M_DA As OleDbDataAdapter, Y_DA As OleDbDataAdapter, P_DA As OleDbDataAdapter
        ' E_ConM points to the current show database and MH_ConM to the BELTADOR ns.org file,
        ' which holds members, points and pay schedule.
        Dim E_ConM As OleDb.OleDbConnection = P_GetOleDBConn(CStr(pCurShowName), M)
        Dim MH_ConM As OleDbConnection = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M) 'ns for No ' in file name

        ' Set when the user declines the previewed results, so no updates are written and the wait
        ' loop and status note are skipped.
        Dim Un_Peas As [Boolean] = False
        Dim Makeslog As [Boolean] = MakLogFldr()
        Dim ThisPl As String, StringDat As String
        Dim strm1 As String = Nothing
        Dim p_sw As StreamWriter = Nothing
        Dim EvnTim As String = ""
        Dim PrevTim As String = ""
        Dim PlaceCntr As Integer = 0
        Dim WinCntr As Integer = 0     'winners
        Dim WinCnt2 As Integer = 0
        Dim dv_row As DataRow, P_DV As DataView, M_DV As DataView
        Dim Y_DV As DataView, AmtCalc1 As Double
        Dim NewPts As Double, ClPlc As Integer, OrigPts As Double, PointsBase As Double, PayoutBase As Double
        Dim memNum As String, ShowPts As Double, ClsMulti As Double, ClsPayMul As Double
        Dim ExhCnt1 As Integer

        Dim P_RowCnt As Integer = 0

        C_DA = New OleDb.OleDbDataAdapter("SELECT * FROM Class_tbl WHERE ClassNo = " & f_ClsClkNo, E_ConM)
        C_DA.Fill(E_DS, "C_RS")
        ClsMulti = E_DS.Tables("C_RS").Rows(0).Item("ClassMulti")
        ClsPayMul = E_DS.Tables("C_RS").Rows(0).Item("ClassPayMulti")

        ' Timed classes get their places computed from times before the shared scoring below.
        If E_DS.Tables("C_RS").Rows(0).Item("ClassIsTimed") = True Then     '==================Start TIMED section=============================

            D_DA = New OleDb.OleDbDataAdapter("SELECT ShowExhNo, ShowExhNam, ClassNo, Place, EvntTime FROM Entries_tbl WHERE ClassNo = " & f_ClsClkNo & " ORDER BY EvntTime", E_ConM)
            D_DA.Fill(E_DS, "E_RS")

            ' Rows arrive sorted by EvntTime, and equal times share a place with no gap after a
            ' tie: times 1:02, 1:02 and 1:05 give places 1, 1 and 2.
            For f_PlcCnt = 0 To E_DS.Tables("E_RS").Rows.Count - 1
                ' Any null time aborts the whole class end before any place is written.
                If IsDBNull(E_DS.Tables("E_RS").Rows(f_PlcCnt)("EvntTime")) = True Then
                    MsgBox("Some time entries are missng; class not Ended.", MsgBoxStyle.Critical, "Horse Show Assistant")
                    With E_DS
                        .Tables.Remove("C_RS")
                        .Tables.Remove("E_RS")
                    End With
                    D_DA.Dispose()
                    C_DA.Dispose()
                    E_ConM.Close()
                    MH_ConM.Close()
                    Cursor.Current = System.Windows.Forms.Cursors.Default
                    CanBut.PerformClick()
                    Exit Sub
                End If
                EvnTim = E_DS.Tables("E_RS").Rows(f_PlcCnt)("EvntTime")
                If EvnTim = PrevTim Then
                Else
                    PlaceCntr += 1
                    PrevTim = EvnTim
                End If
                E_DS.Tables("E_RS").Rows(f_PlcCnt)("Place") = PlaceCntr
            Next
            'This place sort is necessary for ties

            P_UdtEndClss(E_DS, D_DA, "E_RS")
            ' The table is removed so the next Fill into E_RS builds a new table from that query's
            ' columns instead of merging into this one.
            E_DS.Tables.Remove("E_RS")

        End If
        '==================END TIMED section=============================

        D_DA = New OleDbDataAdapter("SELECT * FROM Entries_tbl WHERE ClassNo = " & f_ClsClkNo, E_ConM)
        D_DA.Fill(E_DS, "E_RS")
        ' ExhCnt1 counts every entry in the class, placed or not; WinCnt2 counts only the placed
        ' ones, which the loop scores.
        ExhCnt1 = E_DS.Tables("E_RS").Rows.Count
        E_DS.Tables.Remove("E_RS")

        D_DA = New OleDbDataAdapter("SELECT ShowExhNo, HorseName, ShowExhNam, MemberNumber, ClassNo, Place, ShowPoints, EvntTime FROM Entries_tbl WHERE ClassNo = " & f_ClsClkNo & " AND Place > 0  ORDER BY Place", E_ConM)
        D_DA.Fill(E_DS, "E_RS")
        WinCnt2 = E_DS.Tables("E_RS").Rows.Count

        ' The count is capped at 20, so the column names built from it stop at X20 in Points_tbl
        ' and P20 in PaySch_tbl.
        If ExhCnt1 > 20 Then ExhCnt1 = 20

        StringDat = "X" & ExhCnt1

        M_DA = New OleDb.OleDbDataAdapter("SELECT MemNum,MemPoints FROM Members_tbl", MH_ConM)
        M_DA.Fill(E_DS, "M_RS")
        M_DV = New DataView(E_DS.Tables("M_RS"))

        E_DA1 = New OleDb.OleDbDataAdapter("SELECT * FROM Payout_tbl", E_ConM)
        E_DA1.Fill(E_DS, "D_RS")

        P_DA = New OleDb.OleDbDataAdapter("SELECT * FROM Points_tbl", MH_ConM)
        P_DA.Fill(E_DS, "P_RS")
        P_DV = New DataView(E_DS.Tables("P_RS"))

        Y_DA = New OleDb.OleDbDataAdapter("SELECT * FROM PaySch_tbl", MH_ConM)
        Y_DA.Fill(E_DS, "Y_RS")
        Y_DV = New DataView(E_DS.Tables("Y_RS"))

        ThisPl = "P" & ExhCnt1
        Dim DateOfEvent As String = Format(pDateOfEvent, "M-d-yyyy")
        Dim DAsh As String = "----------------------------------"
        Dim ClassFee As Double = E_DS.Tables("C_RS").Rows(0).Item("ClassFee")

        If Makeslog Then
            strm1 = pBELTADORPath & "BELTADOR Class Log\Class " & f_ClsClkNo & " Log " & DateOfEvent & ".txt"
            p_sw = File.CreateText(strm1)
            With p_sw
                .WriteLine(DAsh)
                .WriteLine(DAsh)
                .WriteLine("Class No. = " & f_ClsClkNo)
                .WriteLine("Class Name = " & E_DS.Tables("C_RS").Rows(0).Item("ClassName"))
                .WriteLine("Total Exh. = " & ExhCnt1)
                .WriteLine("Total Winners = " & WinCnt2)
                .WriteLine("Points Multiplier = " & ClsMulti)
                .WriteLine("Class Fee = " & ClassFee)
                .WriteLine("Percentage = " & pPayisPrcnt)
                .WriteLine("Min Exh in Class = " & pMinExhV)
                .WriteLine("Min Exh Multiplier = " & pMinMultiPv)
                .WriteLine("Payout Multiplier = " & CStr(ClsPayMul))
                .WriteLine(DAsh)
                .WriteLine(DAsh)
                .WriteLine()
            End With
        End If

        ' Processes the placed entries in place order, one payout row per entry.
        Do While P_RowCnt < WinCnt2
            OrigPts = 0 : NewPts = 0 : ShowPts = 0 : PointsBase = 0 : PayoutBase = 0
            Dim EventTm As String = ""

            With E_DS.Tables("E_RS").Rows(P_RowCnt)
                ClPlc = .Item("Place")
                If IsDBNull(.Item("EvntTime")) = False Then EventTm = .Item("EvntTime")
            End With

            ' Places of 21 or more get no points and a payout base of zero, so their payout works
            ' out to 0.
            If ClPlc < 21 Then

                P_DV.RowFilter = "Place= " & ClPlc
                ' Points come from the Points_tbl row for this place and the column for the
                ' exhibitor count, for example place 2 with 7 exhibitors reads column X7.
                PointsBase = P_DV.Item(0).Item(StringDat)

                ' ClsMulti scales the base and the result is rounded to 2 places; a time of
                ' 59:59.999 zeroes the points.
                NewPts = P_Wround((PointsBase * ClsMulti), 2)
                If IsDBNull(E_DS.Tables("E_RS").Rows(P_RowCnt)("EvntTime")) = False Then
                    If E_DS.Tables("E_RS").Rows(P_RowCnt)("EvntTime") = "59:59.999" Then
                        NewPts = 0
                    End If
                End If
                ' ShowPoints on the entry stores only the points from this class, not the member's
                ' running total.
                E_DS.Tables("E_RS").Rows(P_RowCnt)("ShowPoints") = NewPts

                ShowPts = NewPts

                If IsDBNull(E_DS.Tables("E_RS").Rows(P_RowCnt)("MemberNumber")) Then
                    memNum = ""
                Else : memNum = E_DS.Tables("E_RS").Rows(P_RowCnt)("MemberNumber")
                End If
                If Not memNum = "" Then  'Check for missing member number

                    ' Apostrophes are doubled so the member number can be used in the filter's
                    ' quoted string.
                    M_DV.RowFilter = "MemNum = '" & Replace(memNum, "'", "''") & "'"
                    If M_DV.Count > 0 Then
                        OrigPts = M_DV.Item(0).Item("MemPoints")
                        ShowPts = OrigPts + NewPts
                        ' The member's running total is changed in the M_RS table and written back
                        ' later through M_DA.
                        M_DV.Item(0)("MemPoints") = ShowPts
                    Else    'Check for Member number not in member table
                        OrigPts = 0
                        ' A member number missing from Members_tbl still reports points in the
                        ' log, but no total is stored.
                        ShowPts = OrigPts + NewPts
                    End If
                End If

                Y_DV.RowFilter = "Place = " & ClPlc
                PayoutBase = Y_DV.Item(0).Item(ThisPl)
            End If

            AmtCalc1 = PayoutBase

            ' Worked example: base 0.3, fee 10 and pay multiplier 2 give 6.00 when the payout is a
            ' percentage and 0.60 otherwise. With fewer exhibitors than pMinExhV, the amount is
            ' then multiplied by pMinMultiPv.
            If pPayisPrcnt Then
                'If true payout is calculated as a percentage
                AmtCalc1 = PayoutBase * ClassFee * ClsPayMul
            Else
                AmtCalc1 = PayoutBase * ClsPayMul
            End If
            If ExhCnt1 < pMinExhV Then
                AmtCalc1 *= pMinMultiPv
            End If
            AmtCalc1 = P_Wround(AmtCalc1, 2)
            If Not IsDBNull(E_DS.Tables("E_RS").Rows(P_RowCnt)("EvntTime")) Then
                ' As with points, a time of 59:59.999 earns no payout.
                If E_DS.Tables("E_RS").Rows(P_RowCnt)("EvntTime") = "59:59.999" Then
                    AmtCalc1 = 0
                End If
            End If

            dv_row = E_DS.Tables("D_RS").NewRow()

            With dv_row
                .Item("PYClassNo") = f_ClsClkNo
                .Item("PYExhNo") = E_DS.Tables("E_RS").Rows(P_RowCnt)("ShowExhNo")
                .Item("PYExhNam") = E_DS.Tables("E_RS").Rows(P_RowCnt)("ShowExhNam")
                .Item("PYPlace") = ClPlc
                .Item("PYAmt") = AmtCalc1
                .Item("PYHorse") = E_DS.Tables("E_RS").Rows(P_RowCnt)("HorseName")
            End With

            E_DS.Tables("D_RS").Rows.Add(dv_row)

            If Makeslog Then
                With p_sw
                    .WriteLine("Exhibitor = " & E_DS.Tables("E_RS").Rows(P_RowCnt)("ShowExhNo"))
                    .WriteLine("Member No. = " & E_DS.Tables("E_RS").Rows(P_RowCnt)("MemberNumber"))
                    .WriteLine("Time = " & EventTm)
                    .WriteLine("Place = " & (ClPlc))
                    .WriteLine("Original Points = " & OrigPts)
                    .WriteLine("Points Base = " & PointsBase)
                    .WriteLine("New Points = " & NewPts)
                    .WriteLine("FinalPoints = " & (ShowPts))
                    .WriteLine("Payout Base = " & CStr(PayoutBase))
                    .WriteLine("Payout = " & CStr(AmtCalc1))
                    .WriteLine(DAsh)
                    .WriteLine()
                End With
            End If
            P_RowCnt = P_RowCnt + 1
        Loop
        If Makeslog Then p_sw.Close()

        If pPrevEndLog AndAlso Makeslog Then
            Dim UsersRes As MsgBoxResult
            ' Opens the finished log with its associated program and waits for that to close
            ' before asking whether to keep the results.
            Dim proc As Process = Process.Start(strm1)
            proc.WaitForExit()
            UsersRes = MsgBox("Make results permanent ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Horse Show Assistant")
            If UsersRes = vbNo Then
                Un_Peas = True
                ' Answering No jumps past every update, so nothing from this run is saved except
                ' the places already passed on for timed classes.
                GoTo NoudtDat
            End If
        End If

        Cursor = Cursors.WaitCursor

        ' Marks the class ended in C_RS; UpdChkLoop later waits until this value can be read back.
        E_DS.Tables("C_RS").Rows(0).Item("ClassEnded") = True

        ' Entries, payouts, classes, members and pay schedule are each passed with the adapter
        ' that filled them.
        P_UdtEndClss(E_DS, D_DA, "E_RS")    'UPDATE ENTRIES
        P_UdtEndClss(E_DS, E_DA1, "D_RS")   'UPDATE PAYOUTS
        P_UdtEndClss(E_DS, C_DA, "C_RS")    'UPDATE CLASSES
        P_UdtEndClss(E_DS, M_DA, "M_RS")    'UPDATE MEMBERS
        P_UdtEndClss(E_DS, Y_DA, "Y_RS")    'UPDATE PAYSCH

NoudtDat:
        M_DV.Dispose()
        P_DV.Dispose()
        Y_DV.Dispose()

        D_DA.Dispose()
        E_DA1.Dispose()
        C_DA.Dispose()

        M_DA.Dispose()
        Y_DA.Dispose()
        P_DA.Dispose()
        E_DS.Dispose()

        E_ConM.Close()
        MH_ConM.Close()

        ' Waits until the ended flag shows up through the shared connection before reporting and
        ' closing.
        If Not Un_Peas Then UpdChkLoop()    'This is to wait for ado update
        If Not Un_Peas Then My.Forms.Main.LastActionNote.Text = "Class " & f_ClsClkNo & " has Ended"
        Cursor = Cursors.Default

        CanBut.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns False only when the log folder is missing and cannot be created; the class still
    ''' ends, just without a log.
    ''' </summary>
    Private Function MakLogFldr() As Boolean
        Dim T As Boolean = True
        If P_FolderExists(pBELTADORPath & "BELTADOR Class Log") = False Then
            Try
                Directory.CreateDirectory(pBELTADORPath & "BELTADOR Class Log")
            Catch ex As Exception
                T = False
                MsgBox("Create 'End Class' log folder failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                MsgBox("Database should still be updated", MsgBoxStyle.Information, "Horse Show Assistant")
            End Try
        End If
        MakLogFldr = T
    End Function

    Private Sub UpdChkLoop()
        Dim LoopCnt As Integer
        Dim UpDoneYN As Boolean = False

        ' Polls Class_tbl through the shared connection, keeping the UI responsive, and stops once
        ' ClassEnded reads True or after 5000 tries.
        Do While UpDoneYN = False
            Application.DoEvents()

            pTmp_da = New OleDbDataAdapter("SELECT ClassNo, ClassEnded FROM Class_tbl WHERE ClassNo =" & f_ClsClkNo, pShowConn)
            pTmp_da.Fill(pShowDS, "UdtChk")
            pTmp_da.Dispose()
            UpDoneYN = pShowDS.Tables("UdtChk").Rows(0)("ClassEnded")
            ' The temporary table is removed on each pass so the next Fill reads fresh values
            ' instead of merging into stale rows.
            pShowDS.Tables.Remove("UdtChk")
            LoopCnt += 1
            If LoopCnt > 5000 Then UpDoneYN = True

        Loop

    End Sub

    Private Sub TmrWhtBx4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrWhtBx4.Tick
        ' Toggles the box on each tick and counts only the hides; the third hide stops the timer
        ' and resets the counter, so the box ends hidden.
        If WhtBox4.Visible Then
            WhtBox4.Visible = False
            f_WhtBxCntr4 += 1
            If f_WhtBxCntr4 > 2 Then
                TmrWhtBx4.Enabled = False
                f_WhtBxCntr4 = 0
            End If
        Else
            WhtBox4.Visible = True
        End If
    End Sub

    Private Sub PreLog_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreLog.CheckedChanged
        ' Keeps the preview choice in pPrevEndLog, which Load reads back and EndClss_Click checks
        ' before showing the log.
        pPrevEndLog = PreLog.Checked
    End Sub

End Class
