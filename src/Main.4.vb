' These are the main form's show-level routines: closing a show, starting and committing new
' entries, opening the search, classes, winners, members, report and score-sheet dialogs, and
' keeping two grids in step with twelve text boxes. Grid events store the clicked class and
' exhibitor number in shared fields. The highlight routines then make the matching row current and
' pass a class-and-exhibitor filter to BoxsToMatchGrids, which narrows pPri_dv just long enough
' for SetTxtBxes to copy its first row into the boxes. SetTxtBxes re-queries the exhibitor's
' entries unless pSkpGrdUp_E is raised, so callers raise that flag around fills that must not
' re-query. An add starts in AddButt_Click, which clears the boxes and locks the rest of the form,
' and is committed in OKBut_Click or abandoned through CanBut.
Option Explicit On

Imports System.Data.OleDb
Imports System.Resources
Imports System.ComponentModel
Imports dbAutoTrack.DataReports
Imports ADODB

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Routines"

    ''' <summary>
    ''' Returns the form to its no-show state: clears and locks the boxes, empties the six lists,
    ''' turns off show-only menus and buttons, then disposes the view, adapters and data set and
    ''' closes the connection. The close note is written before pCurShowName is blanked, so it still
    ''' names the closed show.
    ''' </summary>
    Private Sub DoClose()
        SetTxtBxes(0)
        EnabTxtBxes(False)
        L_1.Items.Clear()
        L_2.Items.Clear()
        L_3.Items.Clear()
        L_4.Items.Clear()
        L_5.Items.Clear()
        L_6.Items.Clear()
        SSTab1.Enabled = False
        SetMenuItem("OpenMenuItem", True)
        SetMenuItem("NewMenuItem", True)
        SetMenuItem("CloseMenuItem", False)
        SetMenuItem("RepCompMenuItem", False)
        SetMenuItem("ShowInfoMenuItem", False)
        SetMenuItem("ReportMenuItem", False)
        SetMenuItem("EditMenuItem", False)
        SetMenuItem("ToolsMenuItem", False)
        SetMenuItem("AddExhMenuItem", False)
        SetMenuItem("ClassesMenuItem", False)
        SetMenuItem("EndClassMenuItem", False)
        SetMenuItem("DelExhMenuItem", False)
        SetMenuItem("SearchMenuItem", False)
        AddButt.Enabled = False
        DeleteButt.Enabled = False
        ReportsButt.Enabled = False
        ClassesButt.Enabled = False
        WinnersButt.Enabled = False
        MOSButt.Enabled = False
        ScoreButt.Enabled = False
        SearchButt.Enabled = False
        CheckoutButt.Enabled = False
        SSTab1.SelectedIndex = 0
        CDbx.Text = ""
        Text = " Horse Show Assistant"
        LastActionNote.Text = "Closed show named " & pCurShowName
        pCurShowName = ""
        pSrchWasSet = False
        pSkipPriAdoEmpty = False
        pPri_dv.Dispose()
        pPri_da.Dispose()
        pSec_da.Dispose()
        pTmp_da.Dispose()
        pShowDS.Clear()
        pShowDS.Dispose()
        pShowConn.Close()
        ' The recent-files list is left usable so that another show can be opened from the closed
        ' state.
        FileMenuItem.DropDownItems("RecentFilesMenuItem").Enabled = True
        Refresh()
    End Sub
    Private Sub AddButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles AddButt.Click
        ' In demo mode an add is refused once the show holds more than 15 records, that is, from
        ' the 16th on.
        If pDemMod And pShoRecCnt > 15 Then
            MsgBox("Demo Limit Reached", MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' The flag is raised before SetTxtBxes(0), so clearing the boxes does not re-query the
        ' secondary set; SetTxtBxes then clears pMouDwnGrid_E instead.
        pSkpGrdUp_E = True
        SetTxtBxes(0)
        EnabTxtBxes(False)
        ' Menus, toolbar, grids and tabs are locked, leaving the add to be finished or cancelled.
        ' ResetScrnData calls ShowItems(True) to undo this.
        ShowItems(False)
        If Txt1.Enabled = False Then Txt1.Enabled = True
        Txt1.Focus()
        P_ClearMultiSel()
        CanBut.Enabled = True
        pUseQckSrch = True
        pSkipTxtBox = True
        pDoingAddNew = True
        ' Txt9 is the OwnerState box in SetTxtBxes, so a new entry starts with the default state
        ' filled in.
        Txt9.Text = pStatDef
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub SearchButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles SearchButt.Click
        Dim ans As Integer
        ans = SearchDlg.ShowDialog()
        SearchDlg.Close()
        ' A result of 1 is DialogResult.OK. The sort direction is reset to ascending before the
        ' stored filter is searched again.
        If ans = 1 Then
            pSrtDir = "ASC"
            DoSearch(pSrchFltr, pIdidSearch)
        End If
    End Sub

    Private Sub ClassesButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles ClassesButt.Click
        EditClasses.ShowDialog()
        EditClasses.Close()
    End Sub

    Private Sub WinnersButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles WinnersButt.Click
        EditWinners.ShowDialog()
        EditWinners.Close()
    End Sub

    Private Sub MembersButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles MembersButt.Click
        MemForm.ShowDialog()
        MemForm.Close()
    End Sub

    Private Sub ReportsButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles ReportsButt.Click
        DoReportsButtClick()
    End Sub

    Private Sub DoReportsButtClick()
        ' The working folder is recorded before the dialog and restored with ChDir after
        ' ParsePrnChoice on the OK path, so the process ends in the folder it started in.
        pCurFolder = CurDir()
        Dim ans As Integer
        ans = PrnOp.ShowDialog()
        PrnOp.Close()
        If ans = 1 Then
            ParsePrnChoice()
            ChDir(pCurFolder)
        End If
    End Sub

    Private Sub ScoreButt_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles ScoreButt.Click
        Dim ans As Integer
        pCurFolder = CurDir()
        ' ans starts at 0, so the dialog shows at least once and then again after each OK. Only a
        ' result of 2 (Cancel) ends the loop. Each OK prints, empties ScrSht2Prnt_tbl, restores
        ' the folder and shows the last class printed.
        Do Until ans = 2
            ans = ScoreSht.ShowDialog()
            If ans = 1 Then
                ParsePrnChoice()
                P_DelTbleRecs("ScrSht2Prnt_tbl", pShowConn)
                ChDir(pCurFolder)
                LstScrPrnt.Text = pLstClsPrtd
            End If
            ScoreSht.Close()
        Loop
    End Sub

    Private Sub GetShowData()
        ' pShowVer is zeroed before anything can fail. The other fields get defaults after Fill
        ' succeeds, so a missing first row or a failing column leaves them at these values rather
        ' than the previous show's.
        pShowVer = 0.0#
        f_TmpConn = P_GetOleDBConn(pCurShowName, M)
        pTmp_da = New OleDbDataAdapter("SELECT * from ShowData_tbl", f_TmpConn)
        Dim Show_ds As New DataSet
        Try
        pTmp_da.Fill(Show_ds, "ShoDatSet")
        pShoName = ""
        pShoCity = ""
        pShoState = ""
        pDateOfEvent = "1/1/2009"
        pTotClassUsed = 150
        With Show_ds.Tables("ShoDatSet").Rows(0)
            pShoName = .Item("ShoName")
            pShoCity = .Item("ShoCity")
            pShoState = .Item("ShoState")
            pDateOfEvent = .Item("DateOfEvent")
            pTotClassUsed = .Item("TotClassUsed")
            pShowVer = .Item("Version")
        End With
        Finally
        Show_ds.Clear()
        Show_ds.Dispose()
        pTmp_da.Dispose()
        f_TmpConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Enables or disables a menu item by its Name anywhere in the menu tree, returning True if it
    ''' was found. Every caller in this file ignores the result, so a misspelt name silently does
    ''' nothing.
    ''' </summary>
    Private Function SetMenuItem(ByVal name As String, _
                                 ByVal enabled As Boolean)
        Dim menuItem As ToolStripMenuItem
        menuItem = FindToolStripMenuItem(MenuStrip.Items, name)
        If Not menuItem Is Nothing Then
            menuItem.Enabled = enabled
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' First tries a direct keyed lookup by Name in this collection. If that misses, it walks the
    ''' items in order and recurses depth-first into the drop-downs of items whose type is exactly
    ''' ToolStripMenuItem, stopping at the first hit. It returns Nothing when the name is found
    ''' nowhere.
    ''' </summary>
    Private Function FindToolStripMenuItem(ByRef menus As ToolStripItemCollection, ByVal name As String) _
    As ToolStripMenuItem
        Dim menu1 As ToolStripMenuItem
        Dim idx As Integer

        Dim found As Boolean = False
        Dim tempMenu As ToolStripMenuItem = CType(menus.Item(name), ToolStripMenuItem)
        If tempMenu Is Nothing Then
            idx = 0
            Do While ((Not found) And (idx < menus.Count))
                If menus.Item(idx).GetType() Is GetType(System.Windows.Forms.ToolStripMenuItem) Then
                    menu1 = CType(menus.Item(idx), ToolStripMenuItem)
                    tempMenu = FindToolStripMenuItem(menu1.DropDownItems, name)
                    found = Not (tempMenu Is Nothing)
                End If
                idx += 1
            Loop
        End If
        Return tempMenu
    End Function
    ''' <summary>
    ''' With info 0 the boxes are only cleared; with 1 they are also filled from the first row of
    ''' pPri_dv. An early exit while pSettingBoxHi is set changes nothing except leaving pSkipTxtBox
    ''' True.
    ''' </summary>
    Private Sub SetTxtBxes(ByVal info As Integer)
        pSkipTxtBox = True
        If pSettingBoxHi Then Exit Sub
        Txt1.Text = "" : Txt2.Text = "" : Txt3.Text = "" : Txt4.Text = "" : Txt5.Text = ""
        Txt6.Text = "" : Txt7.Text = "" : Txt8.Text = "" : Txt9.Text = "" : Txt10.Text = ""
        Txt11.Text = "" : Txt12.Text = ""
        ' If the view is empty or a column is null, each failing assignment is skipped and that
        ' box keeps the blank set above.
        On Error Resume Next
        Select Case info
            Case 1
                Txt1.Text = pPri_dv.Item(0).Item("ShowExhNo")
                pHoldExhNum = Txt1.Text
                Txt2.Text = pPri_dv.Item(0).Item("HorseName")
                Txt3.Text = pPri_dv.Item(0).Item("ShowExhNam")
                Txt4.Text = pPri_dv.Item(0).Item("RegNo")
                Txt5.Text = pPri_dv.Item(0).Item("ClassNo")
                pHoldClsNum = Txt5.Text
                Txt6.Text = pPri_dv.Item(0).Item("MemberNumber")
                Txt7.Text = pPri_dv.Item(0).Item("ExhibitorPhone")
                Txt8.Text = pPri_dv.Item(0).Item("OwnerName")
                Txt9.Text = pPri_dv.Item(0).Item("OwnerState")
                Txt10.Text = pPri_dv.Item(0).Item("AmateurNo")
                Txt11.Text = pPri_dv.Item(0).Item("MiscID")
                Txt12.Text = pPri_dv.Item(0).Item("Email")
                ' After an edit the held class and exhibitor number are not overwritten, so the
                ' grid keys below keep the values held before the edit.
                If pJustDidEdit = False Then
                    pClassHold = Txt5.Text
                    pExhNoHold = Txt1.Text
                End If
                pCellHitGrid_E_Clas = pClassHold
                pCellHitGrid_E_ExhNo = pExhNoHold
        End Select
        pSkipTxtBox = False
        ' The secondary set is refreshed only when no caller has raised pSkpGrdUp_E; otherwise the
        ' pending mouse-down mark is consumed.
        If pSkpGrdUp_E = False Then
            UpdateSecDatSet()
        Else
            pMouDwnGrid_E = False
        End If
    End Sub

    ''' <summary>
    ''' Refills SecDatSet with every entry for pExhNoHold. OleDb binds the ? by position, not by
    ''' name, and a Nothing number becomes an empty string. The flag is raised during the fill so
    ''' the grid's selection events are ignored, and a new adapter replaces pSec_da on each call.
    ''' </summary>
    Private Sub UpdateSecDatSet()
        pShowDS.Tables("SecDatSet").Clear()
        Dim SecDatSetQ As String = "SELECT ShowExhNam, ClassNo, HorseName, RegNo, MiscID, ShowExhNo from Entries_tbl WHERE ShowExhNo = ?"
        pSec_da = New OleDbDataAdapter(SecDatSetQ, pShowConn)
        pSec_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pExhNoHold, ""))
        pSkpGrdUp_E = True
        pSec_da.Fill(pShowDS, "SecDatSet")
        ExhRecCnt.Text = pShowDS.Tables("SecDatSet").Rows.Count
        ExhNo.Text = pExhNoHold
        pSkpGrdUp_E = False
    End Sub
    ''' <summary>
    ''' Headers and widths are set by column position, and the sixth column is hidden. The grid is
    ''' then sorted by Class ascending, and that sort is stored as the baseline
    ''' Grid_E_SelectionChanged compares against.
    ''' </summary>
    Private Sub ScaleGrid_E()
        With Grid_E
            .EnableHeadersVisualStyles = False
            .Columns(0).HeaderText = "Exh. Name"
            .Columns(1).HeaderText = "Class"
            .Columns(2).HeaderText = "Horse Name"
            .Columns(3).HeaderText = "Reg No."
            .Columns(4).HeaderText = "Misc ID"
            .Columns(0).Width = 136
            .Columns(1).Width = 37
            .Columns(2).Width = 136
            .Columns(3).Width = 70
            .Columns(4).Width = 70
            .Columns(5).Visible = False
            .Sort(.Columns(1), ListSortDirection.Ascending)
            pLstSortGrid_E_Col = .SortedColumn.ToString
            pLstSortGrid_E_Dir = (.SortOrder).ToString
        End With
    End Sub
    ''' <summary>
    ''' Resets the sort counter, marks the change as mouse-driven for SelectionChanged, and saves
    ''' the keys of the row selected before the click; a header click that re-sorts uses these keys.
    ''' </summary>
    Private Sub Grid_E_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Grid_E.MouseDown
        On Error Resume Next
        pSortChangedGrid_E_count = 0
        pMouDwnGrid_E = True
        With Grid_E.SelectedRows(0).Cells
            pHeaderHitGrid_E_Clas = .Item("ClassNo").Value
            pHeaderHitGrid_E_ExhNo = .Item("ShowExhNo").Value
        End With
    End Sub

    Private Sub Grid_E_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid_E.CellClick
        ' A RowIndex of -1 means the header was clicked; only a body click starts TmrWhtBx.
        If e.RowIndex > -1 Then
            f_SrchHderHit = False
            TmrWhtBx.Enabled = True
        Else
            f_SrchHderHit = True
        End If
    End Sub
    Private Sub Grid_E_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Grid_E.SelectionChanged
        On Error Resume Next
        If pSkpGrdUp_E Then Exit Sub
        If pSettingBoxHi Then Exit Sub
        ' Only mouse-driven changes are handled. A header click that re-sorts raises a second
        ' change, so at count 2 a differing column or direction sets a new baseline and restores
        ' the class held at mouse-down. For example, a click on Horse Name while the grid is
        ' sorted by Class keeps the previously selected class highlighted.
        If pMouDwnGrid_E = False Then Exit Sub
        pCellHitGrid_E_Clas = Grid_E.SelectedRows(0).Cells("ClassNo").Value
        pCellHitGrid_E_ExhNo = Grid_E.SelectedRows(0).Cells("ShowExhNo").Value
        Dim newSortCol As String = Grid_E.SortedColumn.ToString
        Dim newSortDir As String = (Grid_E.SortOrder).ToString
        pSortChangedGrid_E_count += 1
        If pSortChangedGrid_E_count = 2 Then
            If (pLstSortGrid_E_Col <> newSortCol) Or _
                            (pLstSortGrid_E_Dir <> newSortDir) Then
                pSortChangedGrid_E_count = 1
                pLstSortGrid_E_Col = newSortCol
                pLstSortGrid_E_Dir = newSortDir
                pCellHitGrid_E_Clas = pHeaderHitGrid_E_Clas
            End If
        End If
        ' These keys are the ones ResetScrnData filters on after an add.
        pL_Num_d = pCellHitGrid_E_ExhNo
        pL_Cls_d = pCellHitGrid_E_Clas
    End Sub

    Private Sub Grid_E_Paint(ByVal sender As Object, _
                                    ByVal e As PaintEventArgs) _
                                    Handles Grid_E.Paint
        If pInEdit = False Then Grid_E_HiLiteRow_FillBoxs()
    End Sub
    ''' <summary>
    ''' Matching here uses only the class in the second cell and stops at the first such row. With
    ''' one row or none the search is skipped, but the boxes are still filled.
    ''' </summary>
    Private Sub Grid_E_HiLiteRow_FillBoxs()
        If pSkpGrdUp_E Then Exit Sub
        On Error Resume Next
        Dim i As Integer
        With Grid_E
            Dim cnt As Integer = .Rows.Count
            If cnt <= 1 Then GoTo bxfld
            For i = 0 To cnt - 1
                If .Rows(i).Cells(1).Value = pCellHitGrid_E_Clas Then
                    ' Mono repaints the grid on every Selected set, even to the same value, and
                    ' this runs on each paint.
                    If Not .Rows(i).Selected Then .CurrentCell = .Rows(i).Cells(0)
                    Exit For
                End If
            Next
bxfld:
            BoxsToMatchGrids("ClassNo = " & pCellHitGrid_E_Clas & " AND ShowExhNo = '" & pCellHitGrid_E_ExhNo & "'")
        End With
    End Sub
    Private Sub Grid_S_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        ' This handler has the same header-versus-row rule as Grid_E_CellClick.
        If e.RowIndex > -1 Then
            f_SrchHderHit = False
            TmrWhtBx.Enabled = True
        Else
            f_SrchHderHit = True
        End If
    End Sub
    Private Sub Grid_S_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        On Error Resume Next
        ' Clearing pIdidSearch lets the selection changes that follow a user click through, since
        ' SelectionChanged ignores them while it is set.
        pIdidSearch = False
        pSortChangedGrid_S_count = 0
        With Grid_S.SelectedRows(0).Cells
            pHeaderHitGrid_S_Clas = .Item("ClassNo").Value
            pHeaderHitGrid_S_ExhNo = .Item("ShowExhNo").Value
        End With
    End Sub
    Private Sub Grid_S_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
        On Error Resume Next
        ' Mono also raises this while it deselects the rows it is removing (a sort or refill); a
        ' row selected again then stays in SelectedRows after it is gone, and Dispose throws.
        If pIdidSearch Or pSkpGrdUp_S Or f_JustHiLtngRows Or Grid_S.SelectedRows.Count = 0 Then Exit Sub
        With Grid_S.SelectedRows(0).Cells
            pCellHitGrid_S_Clas = .Item("ClassNo").Value
            pCellHitGrid_S_ExhNo = .Item("ShowExhNo").Value
        End With
        Dim newSortCol As String = Grid_S.SortedColumn.ToString
        Dim newSortDir As String = (Grid_S.SortOrder).ToString
        ' A header click on the first column with more than one row toggles pSrtDir and reruns the
        ' search instead of relying on the grid's own sort. newSortDir and the last order are set
        ' to opposite values so the comparison below detects the change. For example, ASC becomes
        ' DESC, newSortDir becomes "Descending" and the last order becomes "Ascending". The flag
        ' mutes selection events during the refill.
        If f_SrchHderHit = True AndAlso Grid_S.RowCount > 1 Then
            If Grid_S.SortedColumn.Index = 0 Then
                If pSrtDir = "ASC" Then
                    newSortDir = "Descending"
                    pLstSortGrid_S_order = "Ascending"
                    pSrtDir = "DESC"
                Else
                    newSortDir = "Ascending"
                    pLstSortGrid_S_order = "Descending"
                    pSrtDir = "ASC"
                End If
                pSkpGrdUp_S = True
                DoSearch(pSrchFltr, False)
                pSkpGrdUp_S = False
                f_SrchHderHit = False
            End If
        End If
        pSortChangedGrid_S_count += 1
        If pSortChangedGrid_S_count = 2 Then
            If (pLstSortGrid_S_Col <> newSortCol) Or _
                            (pLstSortGrid_S_order <> newSortDir) Then
                ' Setting the counter to -1 means three more changes pass before the comparison
                ' runs again.
                pSortChangedGrid_S_count = -1
                pLstSortGrid_S_Col = newSortCol
                pLstSortGrid_S_order = newSortDir
                pCellHitGrid_S_Clas = pHeaderHitGrid_S_Clas
                pCellHitGrid_S_ExhNo = pHeaderHitGrid_S_ExhNo
            End If
        End If
        pL_Num_d = pCellHitGrid_S_ExhNo
        pL_Cls_d = pCellHitGrid_S_Clas
        Grid_S_HiLiteRow_FillBoxs()
    End Sub
    Private Sub Grid_S_HiLiteRow_FillBoxs()
        On Error Resume Next
        Dim i As Integer
        With Grid_S
            Dim cnt As Integer = .Rows.Count
            If cnt <= 1 Then GoTo bxfld2
            For i = 0 To cnt - 1
                ' Unlike Grid_E, a row must match both class and exhibitor number.
                ' f_JustHiLtngRows is raised around the CurrentCell set so the selection event it
                ' raises exits instead of re-entering.
                If .Rows(i).Cells("ClassNo").Value = pCellHitGrid_S_Clas And _
                        .Rows(i).Cells("ShowExhNo").Value = pCellHitGrid_S_ExhNo Then
                    f_JustHiLtngRows = True
                    .CurrentCell = .Rows(i).Cells(0)
                    f_JustHiLtngRows = False
                    Exit For
                End If
            Next
bxfld2:
            BoxsToMatchGrids("ClassNo = " & pCellHitGrid_S_Clas & " AND ShowExhNo = '" & pCellHitGrid_S_ExhNo & "'")
        End With
    End Sub

    ''' <summary>
    ''' Filters pPri_dv to the clicked entry, fills the boxes from its first match without
    ''' re-querying the secondary set, then removes the filter so the view is whole again. If
    ''' nothing matches, the boxes stay blank.
    ''' </summary>
    Private Sub BoxsToMatchGrids(ByVal GridClickFilter As String)
        pPri_dv.RowFilter = GridClickFilter
        pSkpGrdUp_E = True
        SetTxtBxes(1)
        pSkpGrdUp_E = False
        pPri_dv.RowFilter = ""
    End Sub
    Private Sub EnabTxtBxes(ByVal enabl As Boolean)
        Txt1.Enabled = enabl
        Txt2.Enabled = enabl
        Txt3.Enabled = enabl
        Txt4.Enabled = enabl
        Txt5.Enabled = enabl
        Txt6.Enabled = enabl
        Txt7.Enabled = enabl
        Txt8.Enabled = enabl
        Txt9.Enabled = enabl
        Txt10.Enabled = enabl
        Txt11.Enabled = enabl
        Txt12.Enabled = enabl
    End Sub
    Private Sub ShowItems(ByVal OnOff As Boolean)
        ToolStrip.Enabled = OnOff
        FileMenuItem.Enabled = OnOff
        EditMenuItem.Enabled = OnOff
        ToolsMenuItem.Enabled = OnOff
        OrgMenuItem.Enabled = OnOff
        AboutMenuItem.Enabled = OnOff
        Grid_E.Enabled = OnOff
        Grid_S.Enabled = OnOff
        SSTab1.Enabled = OnOff
        GndsFees.Enabled = OnOff
    End Sub
    Private Sub ResetScrnData()
        ' Any row in view is deleted in memory before the table is cleared and refilled from the
        ' database through pPri_da.
        If pPri_dv.Count > 0 Then
            pPri_dv.Item(0).Delete()
        End If
        pShowDS.Tables("PriDatSet").Clear()
        pPri_da.Fill(pShowDS, "PriDatSet")
        If pJustAddedOne Then
            ' After an add, the view is narrowed to the added entry's number, class and name.
            ' Single quotes are doubled for the filter literal, so O'Neil becomes 'O''Neil'.
            pPri_dv.RowFilter = "ShowExhNo = '" & Replace(pL_Num_d, "'", "''") & "' AND ClassNo = " & pL_Cls_d & " AND ShowExhNam = '" & Replace(pL_Nam_d, "'", "''") & "'"
        Else
            pPri_dv.RowFilter = ""
        End If
        clID.Text = Txt5.Text
        GetShoRecCnt()
        ' With no records the empty state is shown. Otherwise the boxes are filled and unlocked,
        ' the grid row is highlighted and the class description is updated. The buttons and add
        ' flags are reset either way.
        If pShoRecCnt = 0 Then
            pSkipPriAdoEmpty = False
            PriAdoEmpty_YN(True)
        Else
            PriAdoEmpty_YN(False)
            SetTxtBxes(1)
            EnabTxtBxes(True)
            Grid_E_HiLiteRow_FillBoxs()
            UpdateClsDesc()
        End If
        UpdBut.Text = "&Update"
        OKBut.Text = "&OK"
        ShowItems(True)
        OKBut.Enabled = False
        CanBut.Enabled = False
        UpdBut.Enabled = False
        pDoingAddNew = False
        pUseQckSrch = False
    End Sub

#End Region

    Private Sub OKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBut.Click
        Dim cnt As Integer = 0
        CheckTxtBoxes()
        ' Any box error stops the add before the cursor or data change.
        If pBoxErr > 0 Then
            ShowBoxErrIcon1()
            Exit Sub
        End If
        Dim ClsHld As Integer
        Dim msg As String
        Dim rws As DataTable
        Dim rrow As Integer
        Cursor.Current = Cursors.WaitCursor
        ' In multi-select mode, every MultiSelect_tbl row marked Selected puts its Class_No into
        ' Txt5 and adds one entry. ClsHld then holds the last selected class, or Txt5 unchanged if
        ' none was selected.
        If pMultiSelUsed Then
            pTmp_da = New OleDbDataAdapter("SELECT * FROM MultiSelect_tbl", pShowConn)
            pTmp_da.Fill(pShowDS, "MultAddDS")
            pTmp_dv = New DataView(pShowDS.Tables("MultAddDS"))
            rws = pShowDS.Tables("MultAddDS")
            For rrow = 0 To pTmp_dv.Count - 1
                If rws.Rows(rrow)("Selected") = True Then
                    Txt5.Text = rws.Rows(rrow)("Class_No")
                    AddOneEntry()
                    cnt = cnt + 1
                End If
            Next
            ClsHld = Txt5.Text
            rws.Clear() : rws = Nothing : pTmp_dv.Dispose() : pTmp_da.Dispose()
            pMultiSelUsed = False
        Else
            ClsHld = Txt5.Text
            AddOneEntry()
            cnt = 1
        End If
        msg = "Exh. " & Txt1.Text & "  (" & Txt2.Text & ") was added to "
        ' A single add names its class; otherwise the count is shown, so three selections give
        ' "... was added to  3 Classes".
        If cnt = 1 Then
            LastActionNote.Text = msg & "class " & ClsHld
        Else
            LastActionNote.Text = msg & " " & cnt & " Classes"
        End If
        pSkipTxtBox = False
        pSkpGrdUp_E = False
        pJustAddedOne = True
        DoCanBut()
        GetShoRecCnt()
        Cursor.Current = Cursors.Default
        ' The filter uses pL_Cls_d and pL_Num_d as they stand after the adds and the cancel
        ' routine, with quotes doubled in the exhibitor number.
        BoxsToMatchLastAdded("ClassNo = " & pL_Cls_d & " AND ShowExhNo = '" & Replace(pL_Num_d, "'", "''") & "'")
        pNeedToAddSinceDel = False
    End Sub
    ''' <summary>
    ''' This works like BoxsToMatchGrids but does not raise pSkpGrdUp_E, so SetTxtBxes also
    ''' refreshes the secondary set unless the flag is already raised.
    ''' </summary>
    Private Sub BoxsToMatchLastAdded(ByVal LastAddFilter As String)
        pPri_dv.RowFilter = LastAddFilter
        SetTxtBxes(1)
        pPri_dv.RowFilter = ""
    End Sub
    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanBut.Click
        DoCanBut()
    End Sub

End Class
