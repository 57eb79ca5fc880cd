' Drives the Main form's entry screen: it checks the twelve entry boxes, adds a show entry,
' deletes entries by moving them to the cancelled-class table, and resets the screen after cancel,
' add or delete. CheckTxtBoxes puts a code in pBoxErr and ShowBoxErrIcon1 turns that code into an
' ErrorProvider message. AddOneEntry records the last exhibitor and class in pL_Num_d and
' pL_Cls_d, and DoCanBut uses them to reselect that record. DeleteButt_Click collects matching
' rows through Del_Q, calls DelOneEntry for each, then calls DoCanBut. Scratch tables are filled
' into pShowDS under fixed names and removed before the name is used again.
Imports System.Data.OleDb
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Program local procedures "
    '
    Private Sub DoCanBut()
        Dim ThisExhNum As String
        Dim ThisClsNo As Integer
        '
        Cursor.Current = Cursors.WaitCursor
        ' The class number box is enabled again and given the normal green here because an edit or
        ' add may have disabled it.
        With Txt5
            .Enabled = True
            .BackColor = Color.FromArgb(CType(199, Byte), CType(235, Byte), CType(195, Byte))
        End With
        P_ClearMultiSel()
        '
        ResetScrnData()
        '
        If pSrchWasSet Then
            '
            If Not pJustAddedOne And Not pJustDeletedOne And Not pJustDidEdit Then
                '
                If pNeedToAddSinceDel Then
                    ' After a delete, the record the screen pointed to may be gone, so the view
                    ' returns to the first record before reselecting.
                    SetToFirstRec()
                    pNeedToAddSinceDel = False
                End If
                ' This reselects the last added class and exhibitor pair. Apostrophes are doubled
                ' so that a number such as O'1 still gives a valid filter expression.
                BoxsToMatchLastAdded("ClassNo = " & pL_Cls_d & " AND " & _
                                    "ShowExhNo = '" & Replace(pL_Num_d, "'", "''") & "'")
            Else
                '
                ThisExhNum = pL_Num_d
                ' These are saved because DoSearch changes pL_Num_d and pL_Cls_d. The saved values
                ' are put back after the search so the right row is reselected.
                ThisClsNo = pL_Cls_d

                ' The search runs again only when there is a filter or a search with an empty
                ' filter was done. Otherwise the current data stays as it is.
                If pSrchFltr <> "" Or pDidSrchWithNil Then DoSearch(pSrchFltr, False)
                '
                'Need to reinitialise changed variables
                pL_Num_d = ThisExhNum
                pL_Cls_d = ThisClsNo
                '
                BoxsToMatchLastAdded("ClassNo = " & pL_Cls_d & " AND " & _
                                    "ShowExhNo = '" & Replace(pL_Num_d, "'", "''") & "'")
            End If
        End If
        ' From here every add, edit and dirty flag is cleared. Whatever path was taken above, the
        ' form ends in plain browsing mode.
        Txt1.BackColor = Color.FromArgb(CType(199, Byte), CType(235, Byte), CType(195, Byte))
        pBxsDrty = False
        pJustAddedOne = False
        pDoingAddNew = False
        pJustDidEdit = False
        pSkpGrdUp_E = False
        pInEdit = False
        BluBox.Visible = False
        UpdBut.Text = "&Update"
        OKBut.Text = "&OK"
        ' The member and multi-class buttons stay disabled until Txt1_Leave turns them on again
        ' during an add.
        ShowHorsLstBut.Enabled = False
        ShowHorsLstBut.BackColor = Color.Transparent
        MultiClsBut.Enabled = False
        MultiClsBut.BackColor = Color.Transparent
        FindMem.Enabled = False
        FindMem.BackColor = Color.Transparent
        LookUpMem.Enabled = False
        LookUpMem.BackColor = Color.Transparent
        ClonePikFrm.Close()
        HorsPikFrm.Close()
        DLbox.Visible = False
        PanelToSpeedUpBlink.Visible = False
        TmrSizer.Enabled = False
        TmrBluBx.Enabled = False
        ErrorProvider1.Clear()
        f_DidOwnerNam = False
        AddButt.ForeColor = pHSAgrn
        pClnDlgNamChsn = False
        Cursor.Current = Cursors.Default
    End Sub
    '
    Private Sub CheckTxtBoxes()
        ' Dup receives ClassEnded for the requested class and Dup2 receives it for the class held
        ' before the edit. Both start False.
        Dim Dup As Boolean
        Dim Dup2 As Boolean
        Dim Len_TestVar As Integer
        Dim thisClNo As Integer
        Dim thisExNo As String
        '
        pBoxErr = 0
        thisExNo = Txt1.Text

        ' Each check exits on the first failure, so pBoxErr reports only the first bad box in
        ' screen order. A value of 0 means every check passed.
        If thisExNo = "" Or Len(thisExNo) > 7 Then
            pBoxErr = 1
            Exit Sub
        End If
        If Txt2.Text = "" Or Len(Txt2.Text) > 30 Then
            pBoxErr = 2
            Exit Sub
        End If
        If Txt3.Text = "" Or Len(Txt3.Text) > 30 Then
            pBoxErr = 3
            Exit Sub
        End If
        If Len(Txt4.Text) > 20 Then
            pBoxErr = 4
            Exit Sub
        End If
        If Txt5.Enabled Then
            If Txt5.Text <> "" Then
                ' AndAlso keeps CDbl from running on text that is not numeric. The magnitude limit
                ' keeps the later CInt from overflowing.
                If Not (IsNumeric(Txt5.Text) AndAlso Math.Abs(CDbl(Txt5.Text)) < Integer.MaxValue) Then
                    pBoxErr = 5
                    Exit Sub
                End If
                '
                thisClNo = CInt(Math.Abs(Val(Txt5.Text)))
                ' The sign is dropped first, so "-3" becomes class 3. If pTotClassUsed is 20, then
                ' "25" or "0" gives code 5.1.
                If thisClNo > pTotClassUsed Or thisClNo < 1 Then
                    pBoxErr = 5.1
                    Exit Sub
                End If
                '
                '
                pTmp_da = New OleDbDataAdapter("SELECT ClassEnded, ClassNo FROM Class_tbl " & _
                                                "WHERE ClassNo = " & thisClNo, _
                                                pShowConn)
                pTmp_da.Fill(pShowDS, "TmpDatSet")
                pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
                ' Row 0 of the one-class query supplies the ended flag for the class being
                ' entered.
                Dup = CBool(pTmp_dv.Item(0).Item("ClassEnded"))
                pShowDS.Tables.Remove("TmpDatSet")

                ' A new entry is compared with every stored entry. Any row with the same exhibitor
                ' number and class gives code 5.2.
                If pDoingAddNew Then
                    ' Need to check against all currently recorded data 
                    pTmp_da = New OleDbDataAdapter("SELECT ShowExhNo, ClassNo FROM Entries_tbl", _
                                                    pShowConn)
                    pTmp_da.Fill(pShowDS, "TmpDatSet")
                    pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
                    pTmp_dv.RowFilter = "ShowExhNo = '" & Replace(Txt1.Text, "'", "''") & "' and ClassNo = " & _
                            thisClNo
                    Len_TestVar = pTmp_dv.Count
                    pShowDS.Tables.Remove("TmpDatSet")
                Else
                    ' Need to check against all data contained in prior search except this
                    ' one (which matches on ClassNo and exhibitor number)
                    If pClassHold <> thisClNo Or thisExNo <> pExhNoHold Then
                        ' Only need to do this next block (outside of this If Then) if the 
                        ' exhibitor number OR class number have been changed. If neither of 
                        ' these conditions are true we can simply go to normal exit
                        pTmp_da = New OleDbDataAdapter("SELECT ClassEnded, ClassNo FROM Class_tbl" & _
                                                        " WHERE ClassNo = " & pClassHold, pShowConn)
                        ' During an edit, the class the record held before (pClassHold) must not
                        ' have ended either. Otherwise code 5.4 is set.
                        pTmp_da.Fill(pShowDS, "TmpDatSet")
                        pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
                        Dup2 = CBool(pTmp_dv.Item(0).Item("ClassEnded"))
                        pShowDS.Tables.Remove("TmpDatSet")
                        pTmp_da = New OleDbDataAdapter("SELECT ShowExhNo, ClassNo FROM Entries_tbl", _
                                                        pShowConn)
                        pTmp_da.Fill(pShowDS, "TmpDatSet")
                        pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
                        ' The record being edited is still stored under its old exhibitor or old
                        ' class. Since one of those changed, it cannot match itself here.
                        pTmp_dv.RowFilter = "ShowExhNo = '" & Replace(Txt1.Text, "'", "''") & "' and ClassNo = " & _
                                                thisClNo
                        Len_TestVar = pTmp_dv.Count
                        pShowDS.Tables.Remove("TmpDatSet")
                    End If
                End If
                ' If neither number changed during an edit, Len_TestVar stays 0 and Dup2 stays
                ' False. Only the current class's ended flag can then fail.
                pTmp_dv.RowFilter = ""
                pTmp_da.Dispose()
                ' The duplicate check comes before the ended checks. An entry that is both a
                ' duplicate and in an ended class reports 5.2.
                If Len_TestVar > 0 Then
                    pBoxErr = 5.2
                    Exit Sub
                End If
                If Dup Then 'database data for class record indicates class has ended
                    pBoxErr = 5.3
                    Exit Sub
                End If
                If Dup2 Then 'database data for class record indicates old class has ended
                    pBoxErr = 5.4
                    Exit Sub
                End If
            Else
                ' Code 5.5 is set only when the class box is enabled but empty. A disabled box
                ' skips all the class checks.
                pBoxErr = 5.5
                Exit Sub
            End If
        End If
        '
        If Len(Txt6.Text) > 15 Then
            pBoxErr = 6
            Exit Sub
        End If
        ' A member number is optional. A blank one skips the members lookup and goes straight to
        ' the remaining length checks.
        If Txt6.Text = "" Then
            GoTo Member_ok
        End If
        ' The member table comes from a separate database opened through P_GetOleDBConn. It is
        ' closed again once the count is taken.
        pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        ' A scratch table left from an earlier step is dropped first, because Fill would otherwise
        ' add rows into the existing table.
        If Not pShowDS.Tables("TmpDatSet") Is Nothing Then pShowDS.Tables.Remove("TmpDatSet")
        pTmp_da = New OleDbDataAdapter("SELECT MemNum FROM Members_tbl", pMemConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
        ' The match is filtered in memory on the full member list, not in the SQL. Only the count
        ' of matches is used.
        pTmp_dv.RowFilter = "MemNum = '" & Replace(Txt6.Text, "'", "''") & "'"
        Len_TestVar = pTmp_dv.Count
        pTmp_dv.RowFilter = ""
        pShowDS.Tables.Remove("TmpDatSet")
        pTmp_da.Dispose()
        pMemConn.Close()
        'member number must exist in members records
        If Len_TestVar = 0 Then
            pBoxErr = 6.1
            Exit Sub
        End If
Member_ok:
        ' The rest of the boxes only have length limits, except Txt8 and Txt9, which must also be
        ' non-empty.
        If Len(Txt7.Text) > 25 Then
            pBoxErr = 7
            Exit Sub
        End If
        If Txt8.Text = "" Or Len(Txt8.Text) > 30 Then
            pBoxErr = 8
            Exit Sub
        End If
        If Txt9.Text = "" Or Len(Txt9.Text) > 20 Then
            pBoxErr = 9
            Exit Sub
        End If
        If Len(Txt10.Text) > 25 Then
            pBoxErr = 10
            Exit Sub
        End If
        If Len(Txt11.Text) > 25 Then
            pBoxErr = 11
            Exit Sub
        End If
        If Len(Txt12.Text) > 50 Then
            pBoxErr = 12
            Exit Sub
        End If
    End Sub
    '
    Private Sub ShowBoxErrIcon1()
        ' Cases are compared exactly with pBoxErr, so 5.1 and 5 get different messages. Code 0
        ' matches no case and sets no error.
        With ErrorProvider1
            Select Case pBoxErr
                Case 1
                    .SetError(Txt1, "Blank entry or too long")
                Case 2
                    .SetError(Txt2, "Blank entry or too long")
                Case 3
                    .SetError(Txt3, "Blank entry or too long")
                Case 4
                    .SetError(Txt4, "Blank entry or too long")
                Case 5
                    .SetError(Txt5, "Must be a numeric value")
                Case 5.1
                    .SetError(Txt5, "Class number out of range")
                Case 5.2
                    .SetError(Txt5, "Exhibitor already in this class")
                Case 5.3
                    .SetError(Txt5, "Class has ended, can't change")
                Case 5.4
                    .SetError(Txt5, "Old class has ended, can't change")
                Case 5.5
                    .SetError(Txt5, "Blank entry")
                Case 6
                    .SetError(Txt6, "Blank entry or too long")
                Case 6.1
                    .SetError(Txt6, "Member number not found")
                Case 7
                    .SetError(Txt7, "Blank entry or too long")
                Case 8
                    .SetError(Txt8, "Blank entry or too long")
                Case 9
                    .SetError(Txt9, "Blank entry or too long")
                Case 10
                    .SetError(Txt10, "Blank entry or too long")
                Case 11
                    .SetError(Txt11, "Blank entry or too long")
                Case 12
                    .SetError(Txt12, "Blank entry or too long")
            End Select
        End With
    End Sub

    Private Sub Txt1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt1.Enter
        ' Entering the exhibitor number box turns off multi-class selection until Txt1_Leave turns
        ' it on again during an add.
        MultiClsBut.Enabled = False
        MultiClsBut.BackColor = Color.Transparent
    End Sub

    Private Sub Txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt1.KeyPress
        ' Enter is handled for any text. It moves the form on only during an add with a non-empty
        ' exhibitor number, enabling the other boxes and jumping to Txt3.
        If e.KeyChar = ChrW(13) Then
            If pDoingAddNew And Txt1.Text <> "" Then
                Txt1.Text = P_RemQuots(Txt1.Text)
                EnabTxtBxes(True)
                EditOff()
                OKBut.Enabled = True
                Txt3.Focus()
            End If
            e.Handled = True
        End If
    End Sub

    Private Sub Txt1_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Txt1.Leave
        If pDoingAddNew Then
            ' While adding, Txt2 remains disabled until Enter has been pressed in Txt1. Focus is
            ' forced back so the exhibitor number must be confirmed first.
            If Not Txt2.Enabled Then
                Txt1.Focus()
                Exit Sub
            End If
            FindMem.Enabled = True
            FindMem.BackColor = pWPgrn
            LookUpMem.Enabled = True
            LookUpMem.BackColor = pWPgrn
            MultiClsBut.Enabled = True
            MultiClsBut.BackColor = pWPgrn
        End If
        ' The clone search runs on every leave of Txt1 when quick search is on, whether or not an
        ' add is in progress.
        If pUseQckSrch Then CloneSearch(1)
        EditOff()
    End Sub

    Private Sub AllButTxt1Boxes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt12.Leave, Txt11.Leave, Txt10.Leave, Txt9.Leave, Txt8.Leave, Txt7.Leave, Txt6.Leave, Txt5.Leave, Txt4.Leave, Txt3.Leave, Txt2.Leave
        With CType(sender, TextBox)
            'Now remove any apostrophes, since they would screw up the database interface
            .Text = P_RemQuots(.Text)
            ' On the first leave of Txt3 during an add, the exhibitor name is copied to the owner
            ' name. This is skipped if a clone dialog already chose a name.
            If .Name = "Txt3" And pDoingAddNew Then
                If Not pClnDlgNamChsn Then
                    If Not f_DidOwnerNam Then
                        Txt8.Text = .Text
                        ' f_DidOwnerNam makes the copy happen once per add. DoCanBut clears the
                        ' flag, so later edits to Txt3 don't overwrite a typed owner.
                        f_DidOwnerNam = True
                    End If
                End If
            End If
        End With
    End Sub

    Private Sub GetShoRecCnt()
        ' The count is taken from the in-memory PriDatSet table, so it shows the rows loaded by
        ' the last search, not the whole database.
        pShoRecCnt = pShowDS.Tables("PriDatSet").Rows.Count
        RecCnt.Text = CStr(pShoRecCnt)
    End Sub

    Private Sub AddOneEntry()
        Dim CBld As OleDbCommandBuilder
        Dim TmpRow As DataRow
        '
        CBld = New OleDbCommandBuilder(pPri_da)
        With pShowDS
            TmpRow = .Tables("PriDatSet").NewRow
            With TmpRow
                .Item("ShowExhNo") = Txt1.Text
                .Item("HorseName") = Txt2.Text
                .Item("ShowExhNam") = Txt3.Text
                .Item("RegNo") = Txt4.Text
                ' Val reads the leading number and Abs drops the sign, so "-4" stores 4 and "12x"
                ' stores 12. CheckTxtBoxes uses the same conversion.
                .Item("ClassNo") = Math.Abs(Val(Txt5.Text))
                .Item("MemberNumber") = Txt6.Text
                .Item("ExhibitorPhone") = Txt7.Text
                .Item("OwnerName") = Txt8.Text
                .Item("OwnerState") = Txt9.Text
                .Item("AmateurNo") = Txt10.Text
                .Item("MiscID") = Txt11.Text
                .Item("Email") = Txt12.Text
            End With
            Try
                .Tables("PriDatSet").Rows.Add(TmpRow)
                pPri_da.Update(pShowDS, "PriDatSet")
            Catch Excep As Exception
                MsgBox("Update database with new Exhibitor failed;    " & _
                        Excep.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                ' A row the database rejected is taken back out of PriDatSet, so the grid does not
                ' show an entry that was never saved.
                If TmpRow.RowState = DataRowState.Added Then .Tables("PriDatSet").Rows.Remove(TmpRow)
                CBld.Dispose()
                Exit Sub
            End Try
        End With
        CBld.Dispose()
        ' These values are what DoCanBut later uses to reselect the newly added record.
        pL_Nam_d = Txt3.Text
        pL_Num_d = Txt1.Text
        pL_Cls_d = CInt(Math.Abs(Val(Txt5.Text)))
    End Sub

    Private Sub DeleteButt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteButt.Click
        Dim Answr As Integer
        Dim ExNum As String
        Dim I As Integer
        Dim ClNo As Integer
        Dim RowCnt As Integer
        Dim SqlStr As String
        Dim TmpRow As DataRow
        '
        Answr = DelExh.ShowDialog
        DelExh.Close()

        ' A dialog result of 1 is DialogResult.OK. Any other answer leaves the data unchanged.
        If Answr = 1 Then
            '
            'So we first clear the new flag from all of the deletions in CanClass_tbl:
            P_ClearBoolField("CanClass_tbl", "CanNew")
            ExNum = Txt1.Text
            ClNo = CInt(Math.Abs(Val(Txt5.Text)))
            pJustDeletedOne = True
            ' pDelAllCurExh chooses between deleting this exhibitor from every class found by
            ' Del_Q or only from the class shown in Txt5.
            If Not pDelAllCurExh Then
                SqlStr = "SELECT * from Del_Q WHERE ShowExhNo = ?" & _
                                                        " AND ClassNo = ?"
            Else
                SqlStr = "SELECT * from Del_Q WHERE ShowExhNo = ?"
            End If
            pTmp_da = New OleDbDataAdapter(SqlStr, pShowConn)
            ' OleDb parameters are positional, so they must be added in the same order as the
            ' question marks in SqlStr.
            pTmp_da.SelectCommand.Parameters.AddWithValue("?", ExNum)
            If Not pDelAllCurExh Then pTmp_da.SelectCommand.Parameters.AddWithValue("?", ClNo)
            pTmp_da.Fill(pShowDS, "TmpDatSet")
            RowCnt = pShowDS.Tables("TmpDatSet").Rows.Count
            If RowCnt > 0 Then
                ' Each returned row is passed to DelOneEntry. ExNum ends up holding the last row's
                ' exhibitor number, which the note and report use.
                For I = 0 To RowCnt - 1
                    TmpRow = pShowDS.Tables("TmpDatSet").Rows.Item(I)
                    ExNum = CStr(TmpRow.Item("ShowExhNo"))
                    ClNo = CInt(TmpRow.Item("ClassNo"))
                    DelOneEntry(ExNum, ClNo)
                    TmpRow = Nothing
                Next
            Else
                MsgBox("This class has ended or exhibitor was not found in open classes", _
                    MsgBoxStyle.Information, "Horse Show Assistant")
            End If
            pShowDS.Tables("TmpDatSet").GetChanges()
            pTmp_da.Update(pShowDS, "TmpDatSet")
            pShowDS.Tables.Remove("TmpDatSet")
            pTmp_da.Dispose()
            ' pJustDeletedOne is still True here, so DoCanBut reruns the search. Setting
            ' pNeedToAddSinceDel afterwards sends the next cancel to the first record.
            DoCanBut()
            pJustDeletedOne = False
            pNeedToAddSinceDel = True
            SetTxtBxes(1)
            ' When nothing matched, this reads "Deleted 0 entry(s)" after the information message.
            LastActionNote.Text = "Deleted " & RowCnt & " entry(s) for exhibitor " & ExNum
            If pDelExhReprt Then
                ' Print type 13 with pDelExhNum set produces a report for the deleted exhibitor.
                pPrnType = 13
                pDelExhNum = ExNum
                ParsePrnChoice()
            End If
        End If
    End Sub

    Private Sub DelOneEntry(ByVal X_Num As String, ByVal CL As Integer)
        Dim GoOn As Boolean
        Dim MyCmd As OleDbCommand
        Dim DelAdpt As OleDbDataAdapter
        Dim CBld As OleDbCommandBuilder
        Dim TmpRow As DataRow
        Dim CanSrceRow As DataRow
        '
        GoOn = True
        'First get the original data rows from Entries_tbl to move to CanClass_tbl
        pTmp_da = New OleDbDataAdapter("SELECT * from Entries_tbl WHERE ShowExhNo = ?" & _
                                        " AND ClassNo = ?", pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("?", X_Num)
        pTmp_da.SelectCommand.Parameters.AddWithValue("?", CL)
        pTmp_da.Fill(pShowDS, "CanSrceRS")
        '
        MyCmd = New OleDbCommand("", pShowConn)
        DelAdpt = New OleDbDataAdapter("SELECT * from Entries_tbl", pShowConn)
        MyCmd.CommandText = "DELETE FROM Entries_tbl WHERE ShowExhNo = ?" & _
                                " AND ClassNo = ?"
        MyCmd.Parameters.AddWithValue("?", X_Num)
        MyCmd.Parameters.AddWithValue("?", CL)
        DelAdpt.DeleteCommand = MyCmd
        Try
            ' The DELETE is run directly through MyCmd. If it fails, GoOn stops the copy to the
            ' cancelled table.
            MyCmd.ExecuteNonQuery()
        Catch Excep As Exception
            GoOn = False
            MsgBox("Delete exhibitor " & X_Num & " in class " & CL & " failed;    " & _
                    Excep.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        '
        If GoOn Then
            pTmp_da = New OleDbDataAdapter("SELECT * from CanClass_tbl", pShowConn)
            pTmp_da.Fill(pShowDS, "CanDestRS")
            CBld = New OleDbCommandBuilder(pTmp_da)
            TmpRow = pShowDS.Tables("CanDestRS").NewRow
            ' Now get the data only from the CanSrceRS row used as a source
            With pShowDS
                ' Only the first source row is copied. One exhibitor and class pair is expected to
                ' give a single entry.
                CanSrceRow = .Tables("CanSrceRS").Rows(0)
                TmpRow.Item("CanExhNo") = CanSrceRow.Item("ShowExhNo")
                TmpRow.Item("CanExhNam") = CanSrceRow.Item("ShowExhNam")
                TmpRow.Item("CanClassNo") = CanSrceRow.Item("ClassNo")
                TmpRow.Item("CanClassPaid") = CanSrceRow.Item("ClassPaid")
                TmpRow.Item("CanWhen") = Now
                ' The CanNew mark is cleared again at the start of the next delete by
                ' P_ClearBoolField in DeleteButt_Click.
                TmpRow.Item("CanNew") = True 'used only for delete all
                CanSrceRow = Nothing
                Try
                    .Tables("CanDestRS").Rows.Add(TmpRow)
                    pTmp_da.Update(pShowDS, "CanDestRS")
                Catch Excep As Exception
                    MsgBox("Update cancelled class table failed;  " & _
                        Excep.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                End Try
                CBld.Dispose()
                .Tables.Remove("CanDestRS")
            End With
        End If
        ' Both scratch tables are removed so the fixed names CanSrceRS and CanDestRS are free for
        ' the next call.
        MyCmd.Dispose()
        DelAdpt.Dispose()
        pShowDS.Tables.Remove("CanSrceRS")
        pTmp_da.Dispose()
    End Sub

    Private Sub Main_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Function keys act only when no add is in progress. Each one clicks the matching button
        ' or menu item, F1 through F11.
        If Not pDoingAddNew Then
            Select Case e.KeyCode
                Case Keys.F1
                    AddButt.PerformClick()
                Case Keys.F2
                    DeleteButt.PerformClick()
                Case Keys.F3
                    ReportsButt.PerformClick()
                Case Keys.F4
                    MembersButt.PerformClick()
                Case Keys.F5
                    ClassesButt.PerformClick()
                Case Keys.F6
                    WinnersButt.PerformClick()
                Case Keys.F7
                    EndClassMenuItem.PerformClick()
                Case Keys.F8
                    ScoreButt.PerformClick()
                Case Keys.F9
                    SearchButt.PerformClick()
                Case Keys.F10
                    MOSButt.PerformClick()
                Case Keys.F11
                    CheckoutButt.PerformClick()
            End Select
        End If
    End Sub

    Private Sub SetT1LstBxs()
        Dim I As Integer
        '
        T_1.Items.Clear()
        T_2.Items.Clear()
        T_3.Items.Clear()
        T_4.Items.Clear()
        T_5.Items.Clear()
        T_6.Items.Clear()
        ' The numbers 1 to 150 are split 25 per list across six lists. For example, 60 falls in 51
        ' To 75 and goes to T_3.
        For I = 1 To 150
            Select Case I
                Case 1 To 25
                    T_1.Items.Add(I)
                Case 26 To 50
                    T_2.Items.Add(I)
                Case 51 To 75
                    T_3.Items.Add(I)
                Case 76 To 100
                    T_4.Items.Add(I)
                Case 101 To 125
                    T_5.Items.Add(I)
                Case 126 To 150
                    T_6.Items.Add(I)
            End Select
        Next
    End Sub
#End Region
End Class
