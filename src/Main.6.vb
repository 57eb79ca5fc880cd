Imports System.Data.OleDb
Imports System.Math


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the show name, date and totals at the top of the entries tab, and the per-class
    ''' entry counts in L_1 to L_6. It reads fresh counts from the database on every call.
    ''' </summary>
    Public Sub CalEntries()

        '*****************************************************************************************
        '*  This sub populates some labels at the top of the Entries tab.  It is now called in the 
        '*  normal Adjust_Form routine when the main form resizes; it is also called whenever an 
        '*  exhibitor is added or deleted or the # of classes is changed.
        '*  It's also called during initial formload In FileOpen().
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      08/03               initial coding
        '   CHANGED      06/23               corrected bug when opening file with 
        '                                    fewer classes that previous file.
        '   CHANGED      07/18               fixed bug with closed classes when tot # of classes
        '                                    is changed

        Dim Horcnt As Integer
        Dim CloCnt As Integer
        Dim I As Integer
        Dim tmpSQL As String
        Dim HasExhCnt As Integer
        Dim TotEnt As Integer

        ' The horse total is the number of distinct ShowExhNo values, so one exhibitor number
        ' entered in several classes counts once.
        tmpSQL = "SELECT DISTINCT ShowExhNo FROM Entries_tbl"
        'Find the # of Horses entered
        pTmp_da = New OleDbDataAdapter(tmpSQL, pShowConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        Horcnt = pShowDS.Tables("TmpDatSet").Rows.Count
        ' The scratch table must be removed before the next Fill into "TmpDatSet". Otherwise Fill
        ' adds rows to the existing table, and every later count would include these rows.
        pShowDS.Tables.Remove("TmpDatSet")

        'Select the number of open classes
        tmpSQL = "SELECT ClassNo, ClassEnded FROM Class_tbl WHERE ClassNo < " & pTotClassUsed + 1 & " AND ClassEnded = False"
        pTmp_da = New OleDbDataAdapter(tmpSQL, pShowConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")

        pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
        CloCnt = pShowDS.Tables("TmpDatSet").Rows.Count
        pShowDS.Tables.Remove("TmpDatSet")


        'Find the number Of classes in Classlist_Q that have exhibitors
        tmpSQL = "SELECT ClasExhCnt FROM ClassList_Q WHERE ClasExhCnt > 0"
        pTmp_da = New OleDbDataAdapter(tmpSQL, pShowConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))

        HasExhCnt = pShowDS.Tables("TmpDatSet").Rows.Count
        pShowDS.Tables.Remove("TmpDatSet")

        'Fill the listboxes At the top of the tab
        tmpSQL = "SELECT ClassNo FROM Entries_tbl"
        pTmp_da = New OleDbDataAdapter(tmpSQL, pShowConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        pTmp_dv = New DataView(pShowDS.Tables("TmpDatSet"))
        TotEnt = pShowDS.Tables("TmpDatSet").Rows.Count

        L_1.Items.Clear()
        L_2.Items.Clear()
        L_3.Items.Clear()
        L_4.Items.Clear()
        L_5.Items.Clear()
        L_6.Items.Clear()

        ' Each class from 1 to 150 gets one count, 25 classes per list box, so a class's position
        ' in its box is (class - 1) Mod 25. For example, class 27 is the second item of L_2.
        ' Entries in classes above 150 are counted in TotEnt but not shown here.
        With pTmp_dv
            For I = 1 To 150
                .RowFilter = "ClassNo = " & I
                Select Case I
                    Case 1 To 25
                        L_1.Items.Add(.Count)
                    Case 26 To 50
                        L_2.Items.Add(.Count)
                    Case 51 To 75
                        L_3.Items.Add(.Count)
                    Case 76 To 100
                        L_4.Items.Add(.Count)
                    Case 101 To 125
                        L_5.Items.Add(.Count)
                    Case 126 To 150
                        L_6.Items.Add(.Count)
                    Case Else
                End Select
            Next I

            ' The filter is reset before the table behind the view is removed.
            .RowFilter = ""
        End With

        pShowDS.Tables.Remove("TmpDatSet")

        ShoNam.Text = pShoName
        ShoDate.Text = pDateOfEvent
        TotEn.Text = TotEnt
        TotHor.Text = Horcnt
        TotClsUsd.Text = pTotClassUsed
        OpnClsses.Text = CloCnt
        ' Closed classes are the used classes minus the open ones. For example, 40 classes used
        ' with 32 open gives 8 closed.
        ClsdClsses.Text = pTotClassUsed - CloCnt
        ' Empty classes are the used classes minus the classes in ClassList_Q with at least one
        ' exhibitor. For example, 40 used and 35 with exhibitors gives 5 empty.
        MTclsses.Text = pTotClassUsed - HasExhCnt
        ' Average entries per class to two decimals. For example, 90 entries over 40 classes shows
        ' "2.25". Because / yields a Double, a zero pTotClassUsed does not throw here.
        pAvePclas = Format(TotEnt / pTotClassUsed, "###0.00")
        AveCls.Text = pAvePclas

        pTmp_da.Dispose()

    End Sub

    Private Sub clID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '*****************************************************************************************
        '*  Standard routine to update classdesc cbox on Entries form when the classID box is changed.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding


        If e.KeyChar = ChrW(Keys.Return) Then     ' test if RETURN key Is pressed, Then look up the class name
            UpdateClsDesc()
            e.Handled = True
        End If

    End Sub
    Private Sub UpdateClsDesc()
        'This retrieves a the class name associated with an input class number. It is
        'called from the KeyPress event of the class selection combo box on the entries tab.
        'It can be called too from the dbAutoTrack save routine (Module1) and from SSTab_Click.


        '   HISTORY      DATE    WHO         REASON
        '   CHANGED      ?                   (ver 3.0.1) ver 3.0.1 - corrected failure to update class if
        '                                    to same class but update exhno
        '   CHANGED      06/18               To speed HAS, replaced tmpDA with pTmp_da, 
        '                                    tmpDS with pShowDS,(tmpDV has never been used!)


        ErrorProvider1.SetError(clID, "")
        Dim tmpCls As String
        Dim I As Integer       'this is used so # key can't be added

        ' Val reads only leading digits, so "12a" gives 12, while IsNumeric below rejects it.
        ' Empty text or "#" gives 0.
        I = Val(clID.Text)
        ' With no records in the show, a missing class number blanks the description without
        ' flagging an error.
        If I < 1 And pShoRecCnt = 0 Then
            CDbx.Text = ""
        ElseIf I < 1 Or I > pTotClassUsed Or IsNumeric(clID.Text) = False Then
            ErrorProvider1.SetError(clID, "Bad Class Number")
        Else
            pTmp_da = New OleDbDataAdapter("SELECT ClassNo, ClassName FROM Class_tbl WHERE ClassNo = " & I, pShowConn)
            pTmp_da.Fill(pShowDS, "TmpDatSet")
            ' Ampersands are doubled so the label shows a literal "&" instead of treating it as a
            ' mnemonic marker. Rows(0) requires that Class_tbl has a row for this class number.
            tmpCls = Replace(pShowDS.Tables("TmpDatSet").Rows(0).Item("ClassName"), "&", "&&")
            CDbx.Text = tmpCls
            pShowDS.Tables.Remove("TmpDatSet")
            pTmp_da.Dispose()
        End If

    End Sub

    Private Sub SSTab1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTab1.SelectedIndexChanged

        Dim CntHold% 'For holding last AdoCon.RecordCount

        Select Case SSTab1.SelectedIndex
            Case 0	' ######### ENTRIES TAB ######################################
            'maybe re-sets Entries cbox and sets up Entries dataset
            Case 1	' ######### HORSES TAB ######################################
                UpdateSecDatSet()       'This subroutine actually builds the datareaders for second tab
                pSettingBoxHi = False
            Case 2	' ######### CLASSES TAB ######################################
                ' Abs turns a negative class number into a positive one, so "-12" looks up class
                ' 12.
                clID.Text = Abs(Val((Txt5.Text)))
                UpdateClsDesc()
            Case 3  ' ######### Search ##########################################
                CntHold = Grid_S.RowCount
                ScaleGrid_S()
                ' With no records there is nothing to search, so the labels are blanked and the
                ' unhighlight is skipped.
                If pShoRecCnt = 0& Then
                    SrxhWrd.Text = ""
                    SrchRecCnt.Text = ""
                    Exit Select
                End If
                pSkpGrdUp_S = True
                pSkpGrdUp_S = False

                UnLightsrchGrid()
        End Select

    End Sub

    Private Sub UnLightsrchGrid()
        'This removes the selected color when the search grid is refilled.
        'It is called from SSTab_Click and from FillsearchDA.


        '   HISTORY      DATE    WHO         REASON
        '   CHANGED      07/20               because of the switching back and forth between
        '                                    form and grid, the highlight color remained when
        '                                    two or more record were selected.  This code unclicks
        '                                    all selected records.  This was modifed from a similar 
        '                                    routine, UnLightGrid1 found in module LoadSetupGrid.

        Dim I As Integer

        ' The flag stays up for the whole deselection loop and is cleared only after the last row.
        pSkpGrdUp_S = True

        For I = 0 To Grid_S.RowCount - 1
            Grid_S.Rows(I).Selected = False
        Next I

        pSkpGrdUp_S = False

    End Sub

    Private Sub PriAdoEmpty_YN(ByVal Val As Boolean)
        'The argument, val, tells if a var called AdoCon.RecordCount is 0, in which case val is true.

        '   HISTORY      DATE    WHO         REASON
        '   CHANGED      06/06               moved the filling of the print rpt datasets
        '                                    to a separate subroutine.
        '******************************************************************************************


        If Val = False Then
            ' The enable branch runs only while pSkipPriAdoEmpty is False, and it sets the flag to
            ' True. The disable branch does not reset it.
            If pSkipPriAdoEmpty = False Then
                DeleteButt.Enabled = True
                ScoreButt.Enabled = True
                ReportsButt.Enabled = True
                WinnersButt.Enabled = True
                MOSButt.Enabled = True
                SearchButt.Enabled = True
                ClassesMenuItem.Enabled = True
                AddExhMenuItem.Enabled = True
                CheckoutButt.Enabled = True
                GndsFees.Enabled = True
                ' Menu items are switched by name, so renaming a menu item means changing these
                ' strings too.
                SetMenuItem("DelExhMenuItem", True)
                SetMenuItem("WinnersMenuItem", True)
                SetMenuItem("ReportMenuItem", True)
                SetMenuItem("SearchMenuItem", True)
                SetMenuItem("PayoutMenuItem", True)
                SetMenuItem("ScoreMenuItem", True)
                SetMenuItem("MOSMenuItem", True)
                SetMenuItem("CheckOutMenuItem", True)
                SetMenuItem("EndClassMenuItem", True)
                GridTabVis(True)
                EnabTxtBxes(True)
                pSkipPriAdoEmpty = True
            End If
        ElseIf Val = True Then
            ' ClassesMenuItem and AddExhMenuItem are not disabled in this branch, so they keep
            ' their state when the show has no records.
            DeleteButt.Enabled = False
            ScoreButt.Enabled = False
            ReportsButt.Enabled = False
            WinnersButt.Enabled = False
            MOSButt.Enabled = False
            SearchButt.Enabled = False
            CheckoutButt.Enabled = False
            GndsFees.Enabled = False
            SetMenuItem("DelExhMenuItem", False)
            SetMenuItem("WinnersMenuItem", False)
            SetMenuItem("ReportMenuItem", False)
            SetMenuItem("SearchMenuItem", False)
            SetMenuItem("PayoutMenuItem", False)
            SetMenuItem("ScoreMenuItem", False)
            SetMenuItem("MOSMenuItem", False)
            SetMenuItem("CheckOutMenuItem", False)
            SetMenuItem("EndClassMenuItem", False)
            SetTxtBxes(0)
            GridTabVis(False)
            EnabTxtBxes(False)
        End If
        ' The totals are refreshed on both branches.
        CalEntries()

    End Sub
    Private Sub GridTabVis(ByVal Vis As Boolean)

        'This turns off the tab for the Search grid.

        If Vis = True Then
            SSTab1.Enabled = True
        Else
            ' The whole tab control is disabled, not only the search tab, after moving back to the
            ' entries tab.
            SSTab1.SelectedIndex = 0
            SSTab1.Enabled = False
        End If

    End Sub

    Private Sub SetUpSrchRS(ByVal tmpflt As String)

        'Matches Exhibitor names and rebuilds search grid
        'called by LookUpExh and when doing a search when the search tab has no datasourceset
        'It calls LoadGrid().

        '   HISTORY      DATE    WHO         REASON
        '   CHANGED      03/21/05 FIXED - corrected propblem with call to FillSrchDA
        '                                   if tabctrl isn't pointing to grid.   Made this sub
        '                                            private so FillSrchDA can be called from here 
        '                                            even though it's private.


        pSW = ""

        ' With flg False, DoSearch does not switch to the search tab.
        DoSearch(tmpflt, False)
        pSrchWasSet = True

    End Sub

    Private Sub DoSearch(ByVal FltStr As String, ByVal flg As Boolean)
        'Searches and replaces dupes
        'called by LookUpExh and FindIT and ReloadCombos() in MdiForm and UpdateAdoAll (Module1)


        '   HISTORY      DATE    WHO         REASON
        '   CHANGED      ?                   added the "if pjustdeleted..." to speed up sort and deletion when sort direction is used
        '   CHANGED      05/21/04            FIXED - replaced: Horse Show Assistant because of problem with re-set highlght after
        '                                    downsizing DB to mshow.mb
        '   CHANGED      07/21               added the else to the last if so the search sort col # is always re-set

        SrxhWrd.Text = pSW
        FillSrchDA()        'THIS IS THE LINE THAT RESORTS GRID FASTER!
        ' From here to the end of this sub, every error is skipped. An unusable filter in FltStr
        ' is not reported, and the count then comes from the view without that filter.
        On Error Resume Next
        pSrch_dv.RowFilter = FltStr
        SrchRecCnt.Text = pSrch_dv.Count
        SrxhWrd.Text = pSW

        If pSrch_dv.Count < 1 Then
            pSrchRecsFnd = False
        Else
            pSrchRecsFnd = True
        End If

        If Grid_S.ColumnCount > 0 Then

            ScaleGrid_S()

        End If

        ' If tab 3 is already selected, no SelectedIndexChanged fires. The unhighlight on the next
        ' line still runs whenever flg is True.
        If flg = True Then SSTab1.SelectedIndex = 3 'if this is called from search, sstab1.selindex =  3, which recalls ADO connection and redraws grrid
        'Unfortunatly, redrawing the grid wipes out the highlighted selected row(s)
        If pJustDeletedOne Or pJustDidEdit Or flg = True Then UnLightsrchGrid()

    End Sub
    Private Sub FillSrchDA()

        '*****************************************************************************************
        '*  Fills the search dataset with all records where exhno = any # 
        '*  This herefore keeps the dataset & search grid current
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '   CHANGED      08/09               made to sort on search column

        Dim tmp As String

        If pExhNumSort = True Then
            ' Sorting on STR(LEN(ShowExhNo)) + ShowExhNo puts shorter exhibitor numbers first, so
            ' text numbers sort by value as long as they have no leading zeros. For example 9, 10,
            ' 100 come out in that order, where a plain text sort gives 10, 100, 9. The text in
            ' pSrtDir is appended straight after the sort key.
            tmp = "SELECT * from Entries_tbl ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo " & pSrtDir
        Else
            tmp = "SELECT * from Entries_tbl ORDER BY ShowExhNo " & pSrtDir
        End If

        ' The existing search table is cleared rather than removed, so the Fill below does not
        ' append duplicate rows to it.
        If pShowDS.Tables("SrchDatSet") Is Nothing = False Then pShowDS.Tables("SrchDatSet").Clear()

        ' The old view and grid are disposed, and the grid is taken off Tab4, before the new grid
        ' is built. The new grid gets its layout only from SetSrchGrid and ScaleGrid_S.
        If pSrch_dv Is Nothing = False Then pSrch_dv.Dispose()
        If Grid_S Is Nothing = False Then
            Tab4.Controls.Remove(Grid_S)
            Grid_S.Dispose()
        End If

        Grid_S = New DataGridView

        Try
            pSrch_da = New OleDbDataAdapter(tmp, pShowConn)
            pSrch_da.Fill(pShowDS, "SrchDatSet")
            pSrch_dv = New DataView(pShowDS.Tables("SrchDatSet"))
            Grid_S.DataSource = pSrch_dv
            SetSrchGrid(Grid_S)
            Tab4.Controls.Add(Grid_S)
        Catch ex As Exception
            ' If the Fill fails, the new grid is never added to Tab4 and pSrch_dv may still be the
            ' view disposed above.
            MsgBox("Load Grid with data failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        If pSrch_da Is Nothing = False Then pSrch_da.Dispose()

    End Sub

    Private Sub ScaleGrid_S()

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding.
        '   CHANGED      06/09               changed to sub from function
        '   CHANGED      06/09               FIXED - corrected pro9blem where code wasn't getting to 
        '                                    error handling because debug needed to be turned off.


        Try
            With Grid_S
                .EnableHeadersVisualStyles = False
                ' Column positions follow the column order of Entries_tbl from SELECT *, and 14
                ' columns are expected with the last one hidden. A table with fewer columns lands
                ' in the Catch and shows the message.
                .Columns(0).Width = 55
                .Columns(1).Width = 136
                .Columns(2).Width = 37
                .Columns(3).Width = 80
                .Columns(4).Width = 136
                .Columns(5).Width = 80
                .Columns(6).Width = 38
                .Columns(7).Width = 75
                .Columns(8).Width = 136
                .Columns(9).Width = 75
                .Columns(10).Width = 80
                .Columns(11).Width = 80
                .Columns(12).Width = 133

                .Columns(0).HeaderText = "Exh. No."
                .Columns(1).HeaderText = "Exh. Name"
                .Columns(2).HeaderText = "Class"
                .Columns(3).HeaderText = "Reg No."
                .Columns(4).HeaderText = "Horse Name"
                .Columns(5).HeaderText = "Member"
                .Columns(6).HeaderText = "Place"
                .Columns(7).HeaderText = "Exh. Phone"
                .Columns(8).HeaderText = "Owner Name"
                .Columns(9).HeaderText = "Owner State"
                .Columns(10).HeaderText = "Amateur No."
                .Columns(11).HeaderText = "Misc. ID" ' the real name is groom
                .Columns(12).HeaderText = "Email"
                .Columns(13).Visible = False
            End With
        Catch ex As Exception
            MsgBox("Search grid update failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

    End Sub

    Private Sub BoxesM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt12.KeyPress, Txt11.KeyPress, Txt10.KeyPress, Txt9.KeyPress, Txt8.KeyPress, Txt7.KeyPress, Txt6.KeyPress, Txt5.KeyPress, Txt4.KeyPress, Txt3.KeyPress, Txt2.KeyPress

        '*****************************************************************************************
        '*  When a textbox has focus, pressing the return key sends a tab.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '*****************************************************************************************

        If e.KeyChar = ChrW(Keys.Return) Then   ' If it's a return press then
            ' Txt1 is not in this handler's list, so Return in Txt1 does not move on.
            SendKeys.Send("{tab}")                'Change to ensure moves to next cbox.
        Else
            ' Any key other than Return clears every error icon on the form, including the class
            ' number error.
            ErrorProvider1.Clear()
        End If

    End Sub
    Private Sub BoxesM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt12.KeyDown, Txt11.KeyDown, Txt10.KeyDown, Txt9.KeyDown, Txt8.KeyDown, Txt7.KeyDown, Txt6.KeyDown, Txt5.KeyDown, Txt4.KeyDown, Txt3.KeyDown, Txt2.KeyDown

        '*****************************************************************************************
        '*  When any box has focus during an add, pushing F12 does an OK.
        '*****************************************************************************************
        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '*****************************************************************************************

        If pDoingAddNew = True And e.KeyCode = Keys.F12 Then

            ' F12 acts as OK only while adding a new entry.
            OKBut.PerformClick()
        End If

    End Sub
    Private Sub BoxesM_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt1.MouseDown, Txt12.MouseDown, Txt11.MouseDown, Txt10.MouseDown, Txt9.MouseDown, Txt8.MouseDown, Txt7.MouseDown, Txt6.MouseDown, Txt5.MouseDown, Txt4.MouseDown, Txt3.MouseDown

        '*****************************************************************************************
        '*  Move cursor to the beginning of the text on the first click.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '   CHANGED      12/29               FIXED - change txt to txtbox so that it works with numbers.
        '*****************************************************************************************

        Dim txt As TextBox = CType(sender, TextBox)
        ' The caret goes to the start only on the first click into a box, and later clicks in the
        ' same box leave it where clicked.
        If pBoxIclicked <> txt.Name Then
            sender.SelectionStart = 0
        End If
        pBoxIclicked = txt.Name

    End Sub
    Private Sub BoxesM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt1.LostFocus, Txt12.LostFocus, Txt11.LostFocus, Txt10.LostFocus, Txt9.LostFocus, Txt8.LostFocus, Txt7.LostFocus, Txt6.LostFocus, Txt5.LostFocus, Txt4.LostFocus, Txt3.LostFocus

        '*****************************************************************************************
        '*  When a textbox loses focus, check if it's been changed.  If so, do a check 
        '*  and set up the binding manager.  If not, turn the changed picture off.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '   CHANGED      11/10/05 FIXED - Multi class function wasn't clearing pInEdit 
        '                                     after being typed in.  Corrected by added 
        '                                     pMultiSelUsed flag.
        '*****************************************************************************************

        If pInEdit = True Or pDoingAddNew = True Then Exit Sub
        EditOff()

    End Sub
    Private Sub BoxesM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt1.TextChanged, Txt12.TextChanged, Txt11.TextChanged, Txt10.TextChanged, Txt9.TextChanged, Txt8.TextChanged, Txt7.TextChanged, Txt6.TextChanged, Txt5.TextChanged, Txt4.TextChanged, Txt3.TextChanged, Txt2.TextChanged

        '*****************************************************************************************
        '*  When any textbox is changed, this reacts by:
        '*  -Setting the bDirty flag
        '*  -Turning the bluebox "glow" on
        '*  -Turning on the update button
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '*****************************************************************************************
        Dim txt As TextBox


        ' pSkipTxtBox lets code fill the boxes without marking them dirty or starting an edit.
        If pSkipTxtBox = True Then Exit Sub
        pBxsDrty = True
        pInEdit = True
        TmrBluBx.Enabled = True

        txt = CType(sender, TextBox)
        ' The blue box frames the changed text box. For a box at (100, 40) sized 120 x 20, it sits
        ' at (98, 37) sized 125 x 25.
        With BluBox
            .Left = txt.Left - 2
            .Top = txt.Top - 3
            .Width = txt.Width + 5
            .Height = txt.Height + 5
        End With

        UpdBut.Enabled = True
        CanBut.Enabled = True
        ShowItems(False)

    End Sub

    Private Sub UpdBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdBut.Click

        '*****************************************************************************************
        '*  This saves the entry data and re-binds manager.  It's called from the update button.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CHANGED      05/07               Added new fields-
        '                                    & replaced UpdBut_Click with new sub for D/B updates
        '   CHANGED      03/21/05 FIXED- corrected propblem with call to entries_dv
        '                                   if tabctrl isn't pointing to entries.   Made this sub
        '                                   private so updateadoall can call this sub.

        Dim pK1 As OleDbParameter
        Dim tmpSQL As String
        Dim tmpLCmd As OleDbCommand
        Dim OldSharEx As String
        Dim I As Integer

        ' Validation runs before any database work, and any box error stops the save.
        CheckTxtBoxes()

        If pBoxErr > 0 Then
            ShowBoxErrIcon1()
            Exit Sub
        End If

        ' The exhibitor number is captured here for the status note and the hold values below.
        OldSharEx = Txt1.Text
        I = Abs(Val(Txt5.Text))
        '-***************-')
        '** Update data from DataReader using Update method to Mach.mdb  **
        '*****************************************************************
        'set up data adapter then use GetRows method
        tmpSQL = "SELECT * from Entries_tbl WHERE ShowExhNo = ? AND ClassNo = " & pHoldClsNum
        pTmp_da = New OleDbDataAdapter(tmpSQL, pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", pHoldExhNum)
        pTmp_da.Fill(pShowDS, "UpdDatSet")

        'Hook a row to the update dataset
        With pShowDS.Tables("UpdDatSet").Rows(0)
            .Item("ShowExhNo") = Txt1.Text
            .Item("ShowExhNam") = Txt3.Text
            .Item("HorseName") = Txt2.Text
            .Item("RegNo") = Txt4.Text
            .Item("ClassNo") = I
            .Item("MemberNumber") = Txt6.Text
            .Item("ExhibitorPhone") = Txt7.Text
            .Item("OwnerName") = Txt8.Text
            .Item("OwnerState") = Txt9.Text
            .Item("AmateurNo") = Txt10.Text
            .Item("MiscID") = Txt11.Text
            .Item("Email") = Txt12.Text
        End With

        'set up manual update command
        tmpSQL = "UPDATE Entries_tbl SET ShowExhNo=?, HorseName=?, ShowExhNam=?, RegNo=?, ClassNo=?, MemberNumber=?, ExhibitorPhone=?, OwnerName=?, OwnerState=?, AmateurNo=?, MiscID=?, Email=? WHERE ShowExhNo=? AND ClassNo=?"
        tmpLCmd = New OleDbCommand(tmpSQL, pShowConn)
        With tmpLCmd.Parameters
            .Add("@ShowExhNo", OleDbType.VarWChar, 7, "ShowExhNo")
            .Add("@HorseName", OleDbType.VarWChar, 50, "HorseName")
            .Add("@ShowExhNam", OleDbType.VarWChar, 50, "ShowExhNam")
            .Add("@RegNo", OleDbType.VarWChar, 20, "RegNo")
            .Add("@ClassNo", OleDbType.Integer, 3, "ClassNo")
            .Add("@MemberNumber", OleDbType.VarWChar, 25, "MemberNumber")
            .Add("@ExhibitorPhone", OleDbType.VarWChar, 25, "ExhibitorPhone")
            .Add("@OwnerName", OleDbType.VarWChar, 25, "OwnerName")
            .Add("@OwnerState", OleDbType.VarWChar, 20, "OwnerState")
            .Add("@AmateurNo", OleDbType.VarWChar, 25, "AmateurNo")
            .Add("@MiscID", OleDbType.VarWChar, 25, "MiscID")
            .Add("@Email", OleDbType.VarWChar, 50, "Email")
        End With  'tmpcmd.Parameters (cmd.Parameters)

        ' the key params for the WHERE clause are added again and point
        ' at the original values of the row
        pK1 = tmpLCmd.Parameters.Add("@ShowExhNo", OleDbType.VarWChar, 7, "ShowExhNo")
        pK1.SourceVersion = DataRowVersion.Original
        pK1 = tmpLCmd.Parameters.Add("@ClassNo", OleDbType.Integer, 3, "ClassNo")
        pK1.SourceVersion = DataRowVersion.Original

        pTmp_da.UpdateCommand = tmpLCmd
        Try
            pTmp_da.Update(pShowDS, "UpdDatSet")
        Catch ex As Exception
            MsgBox("Update Exh. dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            tmpLCmd.Dispose()
            pShowDS.Tables.Remove("UpdDatSet")
            pTmp_da.Dispose()
            Exit Sub
        End Try
        tmpLCmd.Dispose()

        ' The table is removed so the next save fills "UpdDatSet" from empty.
        pShowDS.Tables.Remove("UpdDatSet")
        pTmp_da.Dispose()

        'JOB DONE.  NOW PUT INFO TO NOTIFY ON SCREEN
        pL_Nam_d = Txt3.Text
        pL_Num_d = OldSharEx
        pL_Cls_d = I
        pJustDidEdit = True ' added in ver 4
        pExhNoHold = OldSharEx  'was pNewExhNo in ver 3.0.5-
        pClassHold = I
        LastActionNote.Text = "Entry for exhibitor No. " & pL_Num_d & "  (" & pL_Nam_d & _
            ")  in class " & pL_Cls_d & " was updated"
        DoCanBut()

    End Sub
    Private Sub MultiClsBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MultiClsBut.Click

        '*****************************************************************************************
        '*  This launches the Multi-class form
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '   CHANGED      11/10/05 FIXED - Multi class function wasn't clearing pInEdit after being 
        '                             typed in.  Corrected by added pMultiSelUsed flag.
        '*****************************************************************************************

        EditOff()
        ' The flag is reset here so that only the dialog can set it.
        pMultiSelUsed = False
        MultiClass.ShowDialog()
        ' After a multi-class pick, Txt5 is disabled and shaded darker. Otherwise it stays enabled
        ' with the lighter green.
        Txt5.Enabled = Not (pMultiSelUsed)
        If pMultiSelUsed = False Then Txt5.BackColor = Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer)) Else Txt5.BackColor = Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        MultiClass.Close()

    End Sub

    Private Sub StateDef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StateDef.Click

        '*****************************************************************************************
        '*  The State Default menu item calls this where the user can set a new state to chang all the states to.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '*****************************************************************************************

        Dim tmpStr As String

        tmpStr = InputBox("Enter default state name", "Horse Show Assistant", pStatDef)
        ' An empty result, which includes Cancel, keeps the old default state.
        If tmpStr <> "" Then
            pStatDef = tmpStr
            ' The new default fills Txt9 only while adding or editing.
            If pDoingAddNew = True Or pInEdit = True Then Txt9.Text = pStatDef
        End If

    End Sub

    Private Sub LookUpMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpMem.Click

        '*****************************************************************************************
        '*  Given a member number, this looks up the member data.  Called from LookUp button and 
        '*  from the search form.
        '*  This also launches the find horse name dialoge if there's not one on the database.
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      08/03               initial coding - new from DB trans and user defined controls
        '*****************************************************************************************

        Dim MemNumIn As String
        Dim AT6OleDBconn As OleDbConnection
        Dim AT6OleDbData_da As OleDbDataAdapter
        Dim AT6OleDbData_dv As DataView

        MemNumIn = Txt6.Text

        '*****NOW GET THE MEMBER DB INFO TO POPULATE CONTROLS******

        AT6OleDBconn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        ' The whole Members_tbl is loaded and then filtered in memory on an exact MemNum match.
        AT6OleDbData_da = New OleDbDataAdapter("SELECT * FROM Members_tbl", AT6OleDBconn)
        AT6OleDbData_da.Fill(pShowDS, "FndMemSet")

        AT6OleDbData_dv = New DataView(pShowDS.Tables("FndMemSet"))

        AT6OleDbData_dv.RowFilter = "MemNum = '" & Replace(MemNumIn, "'", "''") & "'"

        Dim tmpmatched As Boolean
        If AT6OleDbData_dv.Count = 0 Then
            MsgBox("Member Number not found...", MsgBoxStyle.Exclamation, "Horse Show Assistant")
        Else
            tmpmatched = True
            ' A Null field in the member row makes its assignment fail, so that box keeps its old
            ' text while the others are still filled. This skipping stays on for the rest of the
            ' sub, including errors raised inside Chk4HorsNams.
            On Error Resume Next
            Txt3.Text = AT6OleDbData_dv.Item(0).Item("MemNam")  'not necessary as callback will do this
            Txt4.Text = AT6OleDbData_dv.Item(0).Item("MemRegNo")
            Txt7.Text = AT6OleDbData_dv.Item(0).Item("MemPhone")
            Txt8.Text = AT6OleDbData_dv.Item(0).Item("MemNam")
            Txt9.Text = AT6OleDbData_dv.Item(0).Item("MemState")
            Txt10.Text = AT6OleDbData_dv.Item(0).Item("MemAmatNo")
            Txt11.Text = AT6OleDbData_dv.Item(0).Item("MemMiscID")
            Txt12.Text = AT6OleDbData_dv.Item(0).Item("MemEmail")
        End If

        ' The table is removed each time so repeated lookups do not pile up rows.
        pShowDS.Tables.Remove("FndMemSet")
        AT6OleDbData_dv.RowFilter = ""
        AT6OleDbData_dv.Dispose()
        AT6OleDBconn.Close()

        'if there's a match then release focus from here by displaying the dialog
        If tmpmatched = True Then
            ' Horse names load only after a match, and the pick list opens only when no horse name
            ' was filled in.
            Chk4HorsNams(MemNumIn)  'call horse name loader here
            If Txt2.Text = "" Then ShowHorsLstBut.PerformClick()     'fire show horse list sub
        End If

    End Sub
    Private Sub FindMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindMem.Click

        '*****************************************************************************************
        '*  This launches the Find member name by name search dialog
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      ?                   initial coding
        '   CHANGED      1/2/06  FIXED -  Somewhere, revision 3.1.4 was updated 1/2/06
        '*****************************************************************************************

        FindMemNamDlg.ShowDialog()
        ' An empty result means no member was picked, so nothing is looked up.
        If pFndMemNamReslt <> "" Then
            Txt6.Text = pFndMemNamReslt
            LookUpMem.PerformClick()
        End If

    End Sub
    Private Sub ShowHorsLstBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHorsLstBut.Click

        '*****************************************************************************************
        '*  This launches the Horse name pick list form
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      08/03               initial coding - new from DB trans and user defined controls
        '*****************************************************************************************

        ErrorProvider1.Clear()
        With HorsPikFrm
            ' The pick list is shown without waiting, so the timer below starts while the list is
            ' still open.
            .Show()
            .Activate()
        End With
        ' Set here as well as in the list's Activated, which Mono raises later, via the window manager.
        pHorsDlgOpn = True
        TmrHorsPik.Enabled = True

    End Sub
    Private Sub EditOff()
        '*****************************************************************************************
        '* This called from a couple places to turn off the blue box and pInEdit flags
        '*****************************************************************************************

        '   HISTORY      DATE    WHO         REASON
        '   CREATED      08/03               initial coding - new from DB trans and user defined controls
        '   CHANGED      06/09               added to turn off blue box when focus is lost
        '*****************************************************************************************

        pInEdit = False
        BluBox.Visible = False

    End Sub
End Class
