''' <summary>
''' Maintains the members table through a grid and a set of text boxes. ReLoadMemRS fills two tables
''' in the shared dataset: a number-and-name list that drives the grid, and a full-row table that is
''' filtered to the selected member to fill the boxes. Editing a box switches the buttons to
''' Update/Cancel, and Add clears the boxes for OK; both save paths validate through CheckTxtBoxes2
''' before writing to the database. Saves that pass validation, deletes and resets all end by
''' clicking Cancel, which reloads the data and reselects the member held in f_HoldCellVal_4.
''' Boolean flags keep the grid-selection and text-change handlers from reacting while the form
''' itself is changing controls, and Timer2 blinks the pending captions and the highlight picture
''' while those flags are set.
''' </summary>
Public Class MemForm
    ''' <summary>
    ''' f_BxsDrty2 and f_InEdit2 make Timer2 blink the Update caption and the Pic2 frame.
    ''' f_SkipTxtBox2 makes the text-change handler ignore the form's own writes to the boxes.
    ''' f_DoindReload blocks the grid selection handler, and it is cleared only on a reload that
    ''' finds rows.
    ''' </summary>
    Dim f_MemRecsFnd2, f_BxsDrty2, f_InEdit2, f_SkipTxtBox2 As Boolean, f_DoindReload As Boolean
    ''' <summary>
    ''' f_SkipMemRSEmpty limits the browse-mode button setup to once per non-empty load. f_OKpending
    ''' is set during an add and f_Udtpending during an update. f_DidMemDel tells Cancel not to
    ''' search for the held member.
    ''' </summary>
    Dim f_SkipMemRSEmpty, f_OKpending As Boolean, f_Udtpending As Boolean, f_Pass1, f_DidMemDel As Boolean
    ''' <summary>
    ''' f_HoldCellVal_4 holds the member number that filters the detail view and that Cancel
    ''' reselects after a reload; f_Iqut3 is set by Done so that selection events raised during
    ''' closing are ignored.
    ''' </summary>
    Dim f_Iqut3 As Boolean, f_HoldCellVal_4 As String
    ''' <summary>
    ''' Set by the first Activated event; until then, grid selection changes do not fill the boxes.
    ''' </summary>
    Dim f_LoadIsDone2 As Boolean
    ''' <summary>
    ''' f_MemRecCnt is the row count from the last reload; it bounds the Find loop and picks the
    ''' name column width. f_HeaderHit is the grid row index last under the mouse, and it is -1 for
    ''' the header.
    ''' </summary>
    Dim f_MemRecCnt, f_HeaderHit As Integer
    ''' <summary>
    ''' Validation result code: 0 means every box passed, and any other value names the first
    ''' failing box. Double allows the two member-number codes 1.1 and 1.2.
    ''' </summary>
    Dim f_MBoxErr As Double
    ''' <summary>
    ''' f_JustAddedMem and f_JustUpdtMem make the next SetTxtBoxes use f_HoldCellVal_4 instead of
    ''' the selected grid row, once; SetTxtBoxes then clears them.
    ''' </summary>
    Dim f_JustAddedMem, f_JustUpdtMem, f_OrgFileErr As Boolean
    Private Sub MemForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '--------------------
        '- Module Level Inits
        f_SkipMemRSEmpty = False
        f_Iqut3 = False
        f_LoadIsDone2 = False
        f_DidMemDel = False
        f_Udtpending = False
        f_JustAddedMem = False
        f_JustUpdtMem = False
        '- Module Inits
        FindNumBx.Text = ""
        ' These two shared values are filled just before the delete confirmation dialog opens.
        pHldMemN_um = ""
        pHldMemN_am = ""
        f_HoldCellVal_4 = ""
        ' Keeping Pic2 behind the boxes lets it show as a frame around the box being edited.
        Pic2.SendToBack()
        Pic2.Image = My.Resources.BluBox
        ErrorProvider8.Clear()
        '- Open Member file
        pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        ReLoadMemRS()
    End Sub
    Private Sub MemForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation but is never cleared here, so it only matters before the first
        ' one.
        f_LoadIsDone2 = True
    End Sub
    Private Sub DoneBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBut.Click
        ' Set before Close so that selection events raised while the grid is torn down return at
        ' once.
        f_Iqut3 = True
        Me.Close()
    End Sub
    Private Sub ReLoadMemRS()
        ' Replacing the grid's DataSource raises SelectionChanged, which this flag makes the
        ' handler ignore.
        f_DoindReload = True
        With pShowDS
            ' The old tables are removed first so that Fill builds them fresh instead of adding to
            ' the rows already there.
            If Not .Tables("MemGriData") Is Nothing Then .Tables.Remove("MemGriData")
            If Not .Tables("MemDetail") Is Nothing Then .Tables.Remove("MemDetail")
        End With
        Try
            ' The list is ordered by MemNum, so the last row of pTmp_dv is the last number in that
            ' order, which AddNew2 shows as a hint.
            pTmp_da = New OleDb.OleDbDataAdapter("SELECT MemNum, MemNam FROM Members_tbl ORDER BY MemNum", pMemConn)
            pTmp_da.Fill(pShowDS, "MemGriData") 'grid data
            pTmp_dv = New DataView(pShowDS.Tables("MemGriData"))
            Grid_M.DataSource = pTmp_dv
            ' AddNew2 reads this label for its demo-mode limit.
            ExhCntLb.Text = pTmp_dv.Count
            f_MemRecCnt = pTmp_dv.Count
            ' The whole table is loaded once; SetTxtBoxes narrows it through RowFilter instead of
            ' querying again.
            pMemDetail_da = New OleDb.OleDbDataAdapter("SELECT * FROM Members_tbl", pMemConn)
            pMemDetail_da.Fill(pShowDS, "MemDetail")
            pMemDetail_dv = New DataView(pShowDS.Tables("MemDetail"))
        Catch ex As Exception
            MsgBox("Data file may be corrupt;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            f_OrgFileErr = True
            Exit Sub
        End Try
        ' Run after binding, because the grid's columns exist only once DataSource is set.
        ScaleGrid_Mem()
        If f_MemRecCnt < 1 Then
            ' Cleared so that the next load that finds rows runs the browse-mode button setup
            ' again.
            f_SkipMemRSEmpty = False
            MemRSEmpty_YN(True)
        Else
            MemRSEmpty_YN(False)
            ' Row 0 is selected only when no member is held, as on the first load; otherwise
            ' Cancel's Find call reselects the held member.
            If f_HoldCellVal_4 = "" Then Grid_M.Rows(0).Selected = True
            SetTxtBoxes()
            f_DoindReload = False
        End If
    End Sub
    Private Sub MemForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cleanup runs only after a successful load, since the tables and views exist only then.
        If Not f_OrgFileErr Then
            With pShowDS
                .Tables.Remove("MemGriData")
                .Tables.Remove("MemDetail")
            End With
            pTmp_dv.Dispose()
            pMemDetail_dv.Dispose()
            pMemDetail_da.Dispose()
            pMemConn.Close()
        End If
        ' Delete2 turns Timer2 off; in this class only this handler turns it back on.
        Timer2.Enabled = True
    End Sub
    Private Sub ScaleGrid_Mem()
        With Grid_M
            .EnableHeadersVisualStyles = False
            .Height = 438
            .Width = 263
            .ColumnHeadersHeight = 35
            .Columns(0).Width = 91
            .Columns(0).HeaderText = "Member No."
            .Columns(0).ReadOnly = True
            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            ' Columns total 91+169=260 pixels for up to 20 members; at 21 or more the name column
            ' drops to 152, for a total of 243 pixels.
            If f_MemRecCnt < 21 Then
                .Columns(1).Width = 169
            Else
                .Columns(1).Width = 152
            End If
            .Columns(1).HeaderText = "Member Name"
            .Columns(1).ReadOnly = True
            .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        End With
    End Sub
    Private Sub Grid_M_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_M.SelectionChanged
        'SCS via key or mouse seems to fire twice any click after clicking F or U
        If f_OKpending Or f_Udtpending Or f_DoindReload Or f_Iqut3 Then Exit Sub
        ' f_HeaderHit is the row under the mouse from CellMouseEnter. The column header gives -1,
        ' so a header click does not reload the boxes. Mono also raises this while the old row is
        ' deselected and none is selected yet.
        If f_LoadIsDone2 Then If f_HeaderHit > -1 AndAlso Grid_M.SelectedRows.Count > 0 Then SetTxtBoxes()
    End Sub
    ''' <summary>
    ''' Needs a selected grid row unless an add or update flag is set. Example: with the held number
    ''' A12, the detail view is filtered to MemNum = 'A12' and row 0 of that view fills the boxes.
    ''' </summary>
    Private Sub SetTxtBoxes()
        'Set text boxes from dataview
        If f_JustAddedMem = False And f_JustUpdtMem = False Then
            f_HoldCellVal_4 = CStr(Grid_M.SelectedRows(0).Cells(0).Value)
        Else
            f_JustAddedMem = False
            f_JustUpdtMem = False
        End If
        pMemDetail_dv.RowFilter = "MemNum = '" & f_HoldCellVal_4 & "'"
        SetTxtBxesMem(1)
    End Sub
    ''' <summary>
    ''' info 1 fills the boxes from row 0 of the filtered detail view; any other value only clears
    ''' them. f_SkipTxtBox2 keeps these writes from marking the form dirty.
    ''' </summary>
    Private Sub SetTxtBxesMem(ByVal info As Integer)
        f_SkipTxtBox2 = True
        AgeLbl.Text = ""
        Tm.Text = ""
        Tn.Text = ""
        Ta1.Text = ""
        Ta2.Text = ""
        Tc.Text = ""
        Ts.Text = ""
        Tz.Text = ""
        Tp.Text = ""
        Te.Text = ""
        Tg.Text = ""
        Tu.Text = ""
        Ti.Text = ""
        Tpt.Text = ""
        Tdat.Text = ""
        Tbal.Text = ""
        Tbth.Text = ""
        Tm.Text = ""
        ' A null field or an empty view raises an error on its line; execution then continues with
        ' the next line, so that box stays blank. If the birthday is missing, the age label stays
        ' empty.
        On Error Resume Next
        Select Case info
            Case 1
                Tm.Text = pMemDetail_dv(0)("MemNum")
                Tn.Text = pMemDetail_dv(0)("MemNam")
                Ta1.Text = pMemDetail_dv(0)("MemAdd_1")
                Ta2.Text = pMemDetail_dv(0)("MemAdd_2")
                Tc.Text = pMemDetail_dv(0)("MemCity")
                Ts.Text = pMemDetail_dv(0)("MemState")
                Tz.Text = pMemDetail_dv(0)("MemZip")
                Tp.Text = pMemDetail_dv(0)("MemPhone")
                Te.Text = pMemDetail_dv(0)("MemEmail")
                Tg.Text = pMemDetail_dv(0)("MemRegNo")
                Tu.Text = pMemDetail_dv(0)("MemAmatNo")
                Ti.Text = pMemDetail_dv(0)("MemMiscID")
                Tpt.Text = pMemDetail_dv(0)("MemPoints")
                Tdat.Text = pMemDetail_dv(0)("MemStartDat")
                Tbal.Text = pMemDetail_dv(0)("MemFeeBal")
                Tbth.Text = pMemDetail_dv(0)("MemBirthday")
                AgeLbl.Text = "Age: " & P_Age(pMemDetail_dv(0)("MemBirthday"))
        End Select
        f_SkipTxtBox2 = False
    End Sub
    ''' <summary>
    ''' Also enables or disables EditH, which callers sometimes override right after this call.
    ''' </summary>
    Private Sub EnabMemBxes(ByVal enabl As Boolean)
        Tm.Enabled = enabl
        Tn.Enabled = enabl
        Ta1.Enabled = enabl
        Ta2.Enabled = enabl
        Tc.Enabled = enabl
        Ts.Enabled = enabl
        Tz.Enabled = enabl
        Tp.Enabled = enabl
        Te.Enabled = enabl
        Tg.Enabled = enabl
        Tu.Enabled = enabl
        Ti.Enabled = enabl
        Tpt.Enabled = enabl
        Tdat.Enabled = enabl
        Tbal.Enabled = enabl
        Tbth.Enabled = enabl
        EditH.Enabled = enabl
    End Sub
    ''' <summary>
    ''' SelectionChanged checks this value, so a click on the header (-1) does not reload the boxes.
    ''' </summary>
    Private Sub Grid_M_MouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_M.CellMouseEnter
        'Row_num
        f_HeaderHit = e.RowIndex
    End Sub
    ''' <summary>
    ''' Matches the search text against the first grid column, ignoring case, and needs an exact
    ''' match. The loop stops at f_MemRecCnt, the count from the last reload.
    ''' </summary>
    Private Sub FindBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindNumBut.Click
        Dim i As Integer
        Dim sFind As String
        Dim rend_Full As Boolean
        ErrorProvider8.Clear()
        sFind = UCase(FindNumBx.Text)
        ' An empty search returns without setting an error, which Cancel and the name-search
        ' dialog depend on.
        If sFind = "" Then Exit Sub
        For i = 0 To f_MemRecCnt - 1
            If sFind = UCase(Grid_M.Rows(i).Cells(0).Value) Then
                ' Moving the current cell raises SelectionChanged, and that handler fills the
                ' boxes.
                Call SetCurrentRow(i)
                rend_Full = True
                Exit For
            End If
        Next
        If Not rend_Full Then
            ErrorProvider8.SetError(FindNumBx, "Member Number Not Found")
        End If
    End Sub
    ''' <summary>
    ''' Setting CurrentCell moves the selection; the second line scrolls so that the row is at the
    ''' top of the visible area.
    ''' </summary>
    Private Sub SetCurrentRow(ByVal RowNum As Integer)
        Grid_M.CurrentCell = Grid_M.Rows(RowNum).Cells(0)
        Grid_M.FirstDisplayedScrollingRowIndex = RowNum
    End Sub
    Private Sub FindBx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FindNumBx.KeyPress
        'AHA KeyValue 13 is return
        ErrorProvider8.Clear()
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' e.Handled keeps the return character from reaching the search box.
            FindNumBut.PerformClick()
            e.Handled = True
        End If
    End Sub
    Private Sub Boxes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tm.KeyPress, Te.KeyPress, Tn.KeyPress, Ta1.KeyPress, Ta2.KeyPress, Tc.KeyPress, Ts.KeyPress, Tz.KeyPress, Tp.KeyPress, Tg.KeyPress, Tu.KeyPress, Ti.KeyPress, Tpt.KeyPress, Tdat.KeyPress, Tbal.KeyPress, Tbth.KeyPress, EditH.KeyPress
        'AHA KeyValue 13 is return
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Return in any edit box moves the focus on as Tab would, and the character is not
            ' added to the box.
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Each tick swaps a caption between its text and empty, or flips Pic2's visibility, so these
    ''' items blink while their flag is set. Cancel restores the captions and hides Pic2 afterwards,
    ''' because a tick can leave them blank.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If f_BxsDrty2 Then
            If UpdBut.Text = "" Then UpdBut.Text = "&Update" Else UpdBut.Text = ""
        End If
        If f_InEdit2 Then
            If Pic2.Visible Then Pic2.Visible = False Else Pic2.Visible = True
        End If
        If f_OKpending Then
            If OKBut.Text = "" Then OKBut.Text = "&OK" Else OKBut.Text = ""
        End If
    End Sub
    Private Sub BoxesM2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tn.TextChanged, Ta1.TextChanged, Ta2.TextChanged, Tc.TextChanged, Ts.TextChanged, Tz.TextChanged, Tp.TextChanged, Te.TextChanged, Tg.TextChanged, Tu.TextChanged, Ti.TextChanged, Tpt.TextChanged, Tdat.TextChanged, Tbal.TextChanged, Tm.TextChanged, Tbth.TextChanged
        ErrorProvider8.Clear()
        ' Ignored while the form fills the boxes or during an add; an add is completed with OK,
        ' not Update.
        If f_SkipTxtBox2 Or f_OKpending Then Exit Sub
        f_BxsDrty2 = True
        f_InEdit2 = True
        Dim Bx As TextBox = sender
        With Pic2
            ' Places the frame around the edited box. Example: a box at Left 100, Top 50, 120 by
            ' 20 gives a frame at 98, 47, 125 by 25.
            .Left = Bx.Left - 2
            .Top = Bx.Top - 3
            .Width = Bx.Width + 5
            .Height = Bx.Height + 5
        End With
        ' Leaves only Update and Cancel enabled, and hides LstMemNo.
        mSetButts(0, True, True, False, False, False, False, False, False, False, False)
    End Sub
    ''' <summary>
    ''' B6 drives both Delete2 and Reset. B9 drives the search box and FindNumBut, and because it is
    ''' assigned after B7 it decides FindNumBut's final state. Callers pass 0 for False.
    ''' </summary>
    Private Sub mSetButts(ByVal B1 As Boolean, ByVal B2 As Boolean, ByVal B3 As Boolean, ByVal B4 As Boolean, ByVal B5 As Boolean, ByVal B6 As Boolean, ByVal B7 As Boolean, ByVal B8 As Boolean, ByVal B9 As Boolean, ByVal B10 As Boolean, ByVal B11 As Boolean)
        OKBut.Enabled = B1
        UpdBut.Enabled = B2
        CanBut.Enabled = B3
        DoneBut.Enabled = B4
        AddNew2.Enabled = B5
        Delete2.Enabled = B6
        FindNumBut.Enabled = B7
        Grid_M.Enabled = B8
        FindNumBx.Enabled = B9
        FindNumBut.Enabled = B9
        LstMemNo.Visible = B10
        Reset.Enabled = B6
        EditH.Enabled = B11
    End Sub
    Private Sub AddNew2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNew2.Click
        'members Add new
        If pDemMod And Val(ExhCntLb.Text) > 15 Then
            MsgBox("Demo Limit Reached", MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End If
        'set Butts, reset Booleans
        f_OKpending = True
        ' Leaves only OK and Cancel enabled and shows LstMemNo.
        mSetButts(True, False, True, 0, 0, 0, 0, 0, 0, True, 0)
        EnabMemBxes(True)
        EditH.Enabled = False
        'clear TxtBxes
        f_SkipTxtBox2 = True
        SetTxtBxesMem(0)
        ' set today
        Tdat.Text = Date.Today
        ' Show last member number
        If f_MemRecsFnd2 Then LstMemNo.Text = pTmp_dv(pTmp_dv.Count - 1)("MemNum")
        f_SkipTxtBox2 = 0
        ' put focus in first box
        Tm.Focus()
    End Sub
    ''' <summary>
    ''' This is the common exit for cancel, add, update, delete and reset. It restores browse-mode
    ''' buttons, reloads the data and reselects the held member.
    ''' </summary>
    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanBut.Click
        f_BxsDrty2 = 0
        mSetButts(0, 0, 0, True, True, True, True, True, True, 0, True)
        f_InEdit2 = 0
        ' The reload runs while the pending flags are still set, so selection events during it are
        ' ignored. The flags are cleared afterwards, so the Find below can load the boxes.
        ReLoadMemRS()
        f_OKpending = False
        f_Udtpending = False
        ' After a delete the held member no longer exists, so only the flag is cleared.
        If f_DidMemDel Then
            f_DidMemDel = False
        Else
            ' Reselects by putting the held number through the normal search, then empties the
            ' search box.
            FindNumBx.Text = f_HoldCellVal_4
            FindNumBut.PerformClick()
            FindNumBx.Text = ""
        End If
        UpdBut.Text = "&Update"
        OKBut.Text = "&OK"
        Pic2.Visible = 0
        DoneBut.Focus()
    End Sub
    Private Sub OKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBut.Click
        ' On failure the form stays in add mode with the error icon shown, and the user can
        ' correct the entry or cancel.
        CheckTxtBoxes2()
        Dim MemCode As String
        'verify Code
        If f_MBoxErr > 0 Then
            ShowBoxErrIcon5()
        Else
            MemCode = Tm.Text
            'Update Replicate file
            Dim rstbldr_read As New OleDb.OleDbCommandBuilder(pMemDetail_da)
            Dim NewRec_dr As DataRow
            With pShowDS
                NewRec_dr = .Tables("MemDetail").NewRow
            End With
            With NewRec_dr
                .Item("MemNum") = Tm.Text
                .Item("MemNam") = Tn.Text
                .Item("MemAdd_1") = Ta1.Text
                .Item("MemAdd_2") = Ta2.Text
                .Item("MemCity") = Tc.Text
                .Item("MemState") = Ts.Text
                .Item("MemZip") = Tz.Text
                .Item("MemPhone") = Tp.Text
                .Item("MemEmail") = Te.Text
                .Item("MemRegNo") = Tg.Text
                .Item("MemAmatNo") = Tu.Text
                .Item("MemMiscID") = Ti.Text
                ' Points are stored as the absolute value of Val. Examples: "-5" becomes 5, and an
                ' empty box becomes 0.
                .Item("MemPoints") = Math.Abs(Val(Tpt.Text))
                .Item("MemStartDat") = Tdat.Text
                .Item("MemFeeBal") = Val(Tbal.Text)
                .Item("MemBirthday") = Tbth.Text
            End With
            Try
                pShowDS.Tables("MemDetail").Rows.Add(NewRec_dr)
                ' Only the newly added row has changes, so Update sends one INSERT.
                pMemDetail_da.Update(pShowDS, "MemDetail")
            Catch ex As Exception
                MsgBox("Update database with new Member failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                CanBut.PerformClick()
            End Try
            'New dr added - Update replicate file
            rstbldr_read.Dispose()
            EditH.Enabled = True
            ' The held number and the flag make the reload in Cancel show the new member.
            f_HoldCellVal_4 = Tm.Text
            f_JustAddedMem = True
            CanBut.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites the member row found by the held, pre-edit number. If the member number changed,
    ''' the horse rows that carry the old number are changed to match.
    ''' </summary>
    Private Sub UpdBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdBut.Click
        Dim hrserr As Boolean, selhormsg As String, HrsCount As Integer, LoopIndex As Integer
        ' Set before validation so that CheckTxtBoxes2 skips the duplicate-number check, since the
        ' number may be the member's own. On failure it stays set until Cancel clears it.
        f_Udtpending = True
        'verify Code
        CheckTxtBoxes2()
        If f_MBoxErr > 0 Then
            ShowBoxErrIcon5()
            Exit Sub
        End If
        'Updating the Members_tbl Getting rid of the quotes makes it so far
        selhormsg = "SELECT * from Members_tbl WHERE MemNum = ?"
        ' The held number is the original one, so the row is found even when the number box was
        ' edited.
        pTmp_da = New OleDb.OleDbDataAdapter(selhormsg, pMemConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("@MemNum", f_HoldCellVal_4)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        With pShowDS.Tables("TmpDatSet").Rows(0)
            .Item("MemNum") = Tm.Text
            .Item("MemNam") = Tn.Text
            .Item("MemAdd_1") = Ta1.Text
            .Item("MemAdd_2") = Ta2.Text
            .Item("MemCity") = Tc.Text
            .Item("MemState") = Ts.Text
            .Item("MemZip") = Tz.Text
            .Item("MemPhone") = Tp.Text
            .Item("MemEmail") = Te.Text
            .Item("MemRegNo") = Tg.Text
            .Item("MemAmatNo") = Tu.Text
            .Item("MemMiscID") = Ti.Text
            .Item("MemPoints") = Val(Tpt.Text)
            .Item("MemStartDat") = Tdat.Text
            .Item("MemFeeBal") = Val(Tbal.Text)
            .Item("MemBirthday") = Tbth.Text
        End With
        ' OLE DB binds ? markers by position, so the parameters below must be added in the order
        ' of the SET list, followed by the WHERE value.
        selhormsg = "UPDATE Members_tbl SET MemNum=?, MemNam=?, MemAdd_1=?, MemAdd_2=?, " & _
            "MemCity=?, MemState=?, MemZip=?, MemPhone=?, MemEmail=?, MemRegNo=?, MemAmatNo=?, " & _
            "MemMiscID=?, MemPoints=?, MemStartDat=?, MemFeeBal=?, MemBirthday=? WHERE MemNum=?"
        Dim MyCmd2 As New OleDb.OleDbCommand(selhormsg, pMemConn)
        With MyCmd2.Parameters
            ' Each parameter takes its value from the named column of the changed row through
            ' SourceColumn.
            .Add("@MemNum", OleDb.OleDbType.VarWChar, 25, "MemNum")
            .Add("@MemNam", OleDb.OleDbType.VarWChar, 50, "MemNam")
            .Add("@MemAdd_1", OleDb.OleDbType.VarWChar, 50, "MemAdd_1")
            .Add("@MemAdd_1", OleDb.OleDbType.VarWChar, 50, "MemAdd_2")
            .Add("@MemCity", OleDb.OleDbType.VarWChar, 25, "MemCity")
            .Add("@MemState", OleDb.OleDbType.VarWChar, 25, "MemState")
            .Add("@MemZip", OleDb.OleDbType.VarWChar, 25, "MemZip")
            .Add("@MemPhone", OleDb.OleDbType.VarWChar, 25, "MemPhone")
            .Add("@MemEmail", OleDb.OleDbType.VarWChar, 50, "MemEmail")
            .Add("@MemRegNo", OleDb.OleDbType.VarWChar, 50, "MemRegNo")
            .Add("@MemAmatNo", OleDb.OleDbType.VarWChar, 25, "MemAmatNo")
            .Add("@MemMiscID", OleDb.OleDbType.VarWChar, 25, "MemMiscID")
            .Add("@MemPoints", OleDb.OleDbType.Double, 2, "MemPoints")
            .Add("@MemStartDat", OleDb.OleDbType.Date, 15, "MemStartDat")
            .Add("@MemFeeBal", OleDb.OleDbType.Double, 2, "MemFeeBal")
            .Add("@MemBirthday", OleDb.OleDbType.VarWChar, 15, "MemBirthday")
        End With
        Dim parm3 As OleDb.OleDbParameter = _
             MyCmd2.Parameters.Add("@MemNum", OleDb.OleDbType.VarWChar, 25, "MemNum")
        ' The WHERE value uses the row's original MemNum. Example: renaming 12 to 15 sends SET
        ' MemNum='15' ... WHERE MemNum='12'.
        parm3.SourceVersion = DataRowVersion.Original
        pTmp_da.UpdateCommand = MyCmd2
        Try
            pTmp_da.Update(pShowDS, "TmpDatSet")
        Catch ex As Exception
            hrserr = True
            MsgBox("Update Exh. dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        ' The temporary table is removed so that the next Fill under this name starts empty.
        pShowDS.Tables.Remove("TmpDatSet")
        pTmp_da.Dispose() ' detach
        'KLUDGE cascade horse update
        If Not hrserr Then
            selhormsg = "SELECT * FROM Horses_tbl WHERE MemNumH = ?"
            pTmp_da = New OleDb.OleDbDataAdapter(selhormsg, pMemConn)
            pTmp_da.SelectCommand.Parameters.AddWithValue("@MemNumH", f_HoldCellVal_4)
            pTmp_da.Fill(pShowDS, "HrsMovRS")
            ' The builder generates the UPDATE command for the horse rows changed below.
            Dim rstbldr_read As New OleDb.OleDbCommandBuilder(pTmp_da)
            HrsCount = pShowDS.Tables("HrsMovRS").Rows.Count
            If HrsCount > 0 Then
                For LoopIndex = 0 To HrsCount - 1
                    pShowDS.Tables("HrsMovRS").Rows(LoopIndex)("MemNumH") = Tm.Text
                Next
                Try
                    pTmp_da.Update(pShowDS, "HrsMovRS")
                Catch ex As Exception
                    MsgBox("Update member horse dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                End Try
                rstbldr_read.Dispose()
                pShowDS.Tables.Remove("HrsMovRS")
            End If
            ' The held number becomes the new one, so Cancel reselects the renamed member.
            f_HoldCellVal_4 = Tm.Text
        End If
        f_JustUpdtMem = True
        CanBut.PerformClick()
    End Sub
    Private Sub Delete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete2.Click
        ' Timer2 stays off after this handler; FormClosing turns it back on.
        Timer2.Enabled = False
        ' make sure
        pHldMemN_um = Tm.Text
        pHldMemN_am = Tn.Text
        Dim rtn As Integer
        rtn = DelMem.ShowDialog()
        DelMem.Close()
        ' Horse rows are deleted before the member. Each delete has its own Try, so a failure in
        ' one still lets the other run.
        If rtn = DialogResult.OK Then
            ' delete horse needs form!?!
            Dim DelHorseCmd As New OleDb.OleDbCommand("DELETE FROM Horses_tbl WHERE MemNumH=?", pMemConn)
            DelHorseCmd.Parameters.AddWithValue("@MemNumH", pHldMemN_um)
            pTmp_da.DeleteCommand = DelHorseCmd
            Try
                DelHorseCmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Delete member horse(s) failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
            DelHorseCmd.Dispose()
            Dim DelMemCmd As New OleDb.OleDbCommand("DELETE FROM Members_tbl WHERE MemNum=?", pMemConn)
            DelMemCmd.Parameters.AddWithValue("@MemNum", pHldMemN_um)
            pTmp_da.DeleteCommand = DelMemCmd
            Try
                DelMemCmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Delete member failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
            DelMemCmd.Dispose()
            ' Tells Cancel not to search for the deleted member.
            f_DidMemDel = True
        Else
            ' On a declined delete, the reload keeps the held member and Cancel reselects it.
            f_HoldCellVal_4 = pHldMemN_um
            f_JustUpdtMem = True
        End If
        ' PerformClick does nothing on a disabled button, so Cancel is enabled first. Reset_Click
        ' does the same.
        CanBut.Enabled = True
        CanBut.PerformClick()
    End Sub
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ' After the dialog closes, Cancel reloads the data and reselects the held member.
        ResetFrm.ShowDialog()
        ResetFrm.Close()
        CanBut.Enabled = True
        CanBut.PerformClick()
    End Sub
    Private Sub EditH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditH.Click
        ' Opens modally, so this form waits until it closes.
        EditHorses.ShowDialog()
        EditHorses.Close()
    End Sub
    ''' <summary>
    ''' False sets up browse mode once, guarded by f_SkipMemRSEmpty. True clears and disables the
    ''' boxes and leaves only Done and Add, so the first member can be added to an empty table.
    ''' </summary>
    Private Sub MemRSEmpty_YN(ByVal Val As Boolean)
        Dim TrueCon As Boolean, FalseCon As Boolean
        TrueCon = True
        If Not Val Then
            If Not f_SkipMemRSEmpty Then
                ' set buttons for data on file
                EnabMemBxes(True)
                EditH.Enabled = True
                f_MemRecsFnd2 = True
                ' This is the same browse-mode layout that Cancel restores.
                mSetButts(0, 0, 0, True, True, True, True, True, True, 0, True)
                f_Pass1 = True
                f_SkipMemRSEmpty = True
            End If
            Exit Sub
        End If
        Select Case Val
            Case TrueCon
                f_MemRecsFnd2 = 0
                SetTxtBxesMem(0)
                ScaleGrid_Mem()
                EnabMemBxes(False)
                EditH.Enabled = False
                ' First adds in an empy file do data for first use and turn buttons(0)
                mSetButts(0, 0, 0, True, True, 0, 0, 0, 0, 0, 0)
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' Strips quotes from every box, then checks the boxes in a fixed order. It stops at the first
    ''' failure, records its code in f_MBoxErr and jumps to ResetFilter; 0 means every check passed.
    ''' </summary>
    Private Sub CheckTxtBoxes2()
        'Cursory error checking
        ' get rid of ' -->because of subst strings!
        f_SkipTxtBox2 = 1
        Tm.Text = P_RemQuots(Tm.Text)
        Tn.Text = P_RemQuots(Tn.Text)
        Ta1.Text = P_RemQuots(Ta1.Text)
        Ta2.Text = P_RemQuots(Ta2.Text)
        Tc.Text = P_RemQuots(Tc.Text)
        Ts.Text = P_RemQuots(Ts.Text)
        Tz.Text = P_RemQuots(Tz.Text)
        Tp.Text = P_RemQuots(Tp.Text)
        Te.Text = P_RemQuots(Te.Text)
        Tg.Text = P_RemQuots(Tg.Text)
        Tu.Text = P_RemQuots(Tu.Text)
        Ti.Text = P_RemQuots(Ti.Text)
        Tpt.Text = P_RemQuots(Tpt.Text)
        Tdat.Text = P_RemQuots(Tdat.Text)
        Tbal.Text = P_RemQuots(Tbal.Text)
        Tbth.Text = P_RemQuots(Tbth.Text)
        f_MBoxErr = 0
        With Tm
            ' The member number must be 1 to 15 characters long. During an add, a number already
            ' in the list gives 1.1. Example: entering A7 while A7 exists leaves one row in the
            ' filter.
            If Len(.Text) < 16 And Len(.Text) > 0 Then
                If .Text <> LstMemNo.Text Or f_OKpending = True Then
                    pTmp_dv.RowFilter = "MemNum = '" & .Text & "'"
                    If Not f_Udtpending Then
                        'f_OKpending is cushion
                        If pTmp_dv.Count > 0 Then
                            f_MBoxErr = 1.1
                            GoTo ResetFilter
                        End If
                    End If
                End If
            Else
                f_MBoxErr = 1.2
                GoTo ResetFilter
            End If
        End With
        With Tn
            ' Tn, Ta1, Tc, Ts and Tz are required, with maxima of 30, 50, 25, 20 and 25
            ' characters. The optional text boxes that follow are checked only for length.
            If .Text = "" Or Len(.Text) > 30 Then
                f_MBoxErr = 2
                GoTo ResetFilter
            End If
        End With
        With Ta1
            If .Text = "" Or Len(.Text) > 50 Then
                f_MBoxErr = 3
                GoTo ResetFilter
            End If
        End With
        With Ta2
            If Not .Text = "" And Len(.Text) > 50 Then
                f_MBoxErr = 4
                GoTo ResetFilter
            End If
        End With
        With Tc
            If .Text = "" Or Len(.Text) > 25 Then
                f_MBoxErr = 5
                GoTo ResetFilter
            End If
        End With
        With Ts
            If .Text = "" Or Len(.Text) > 20 Then
                f_MBoxErr = 6
                GoTo ResetFilter
            End If
        End With
        With Tz
            If .Text = "" Or Len(.Text) > 25 Then
                f_MBoxErr = 7
                GoTo ResetFilter
            End If
        End With
        With Tp
            If Not .Text = "" And Len(.Text) > 25 Then
                f_MBoxErr = 8
                GoTo ResetFilter
            End If
        End With
        With Te
            If Not .Text = "" And Len(.Text) > 50 Then
                f_MBoxErr = 9
                GoTo ResetFilter
            End If
        End With
        With Tg
            If Not .Text = "" And Len(.Text) > 25 Then
                f_MBoxErr = 10
                GoTo ResetFilter
            End If
        End With
        With Tu
            If Not .Text = "" And Len(.Text) > 25 Then
                f_MBoxErr = 11
                GoTo ResetFilter
            End If
        End With
        With Ti
            If Not .Text = "" And Len(.Text) > 25 Then
                f_MBoxErr = 12
                GoTo ResetFilter
            End If
        End With
        With Tpt
            ' Points and balance may be empty; otherwise they must pass IsNumeric.
            If Not .Text = "" And Not IsNumeric(.Text) Then
                f_MBoxErr = 13
                GoTo ResetFilter
            End If
        End With
        With Tdat
            ' The start date is required; the birthday below may be empty but otherwise must be a
            ' date.
            If Not IsDate(.Text) Then
                f_MBoxErr = 14
                GoTo ResetFilter
            End If
        End With
        With Tbal
            If Not .Text = "" And Not IsNumeric(.Text) Then
                f_MBoxErr = 15
                GoTo ResetFilter
            End If
        End With
        With Tbth
            If Not .Text = "" And Not IsDate(.Text) Then
                f_MBoxErr = 16
                GoTo ResetFilter
            End If
        End With
ResetFilter:
        ' pTmp_dv feeds the grid, so every path clears the filter here; otherwise the grid would
        ' show only the matching rows.
        pTmp_dv.RowFilter = ""
    End Sub
    ''' <summary>
    ''' Sets the error icon on the box that matches the f_MBoxErr code. The codes 1.1 and 1.2 match
    ''' because the same literals are assigned in CheckTxtBoxes2, and 0 matches no case.
    ''' </summary>
    Private Sub ShowBoxErrIcon5()
        Dim ErrMsg As String
        ErrMsg = "Entry is blank or too long"
        With ErrorProvider8
            Select Case f_MBoxErr
                Case 1.1
                    .SetError(Tm, "Member number already exsists")
                Case 1.2
                    .SetError(Tm, ErrMsg)
                Case 2
                    .SetError(Tn, ErrMsg)
                Case 3
                    .SetError(Ta1, ErrMsg)
                Case 4
                    .SetError(Ta2, ErrMsg)
                Case 5
                    .SetError(Tc, ErrMsg)
                Case 6
                    .SetError(Ts, ErrMsg)
                Case 7
                    .SetError(Tz, ErrMsg)
                Case 8
                    .SetError(Tp, ErrMsg)
                Case 9
                    .SetError(Te, ErrMsg)
                Case 10
                    .SetError(Tg, ErrMsg)
                Case 11
                    .SetError(Tu, ErrMsg)
                Case 12
                    .SetError(Ti, ErrMsg)
                Case 13
                    .SetError(Tpt, "Entry is not numeric")
                Case 14
                    .SetError(Tdat, "Entry is not a date")
                Case 15
                    .SetError(Tbal, "Entry is not numeric")
                Case 16
                    .SetError(Tbth, "Entry is not a date")
            End Select
        End With
    End Sub
    Private Sub FindNamBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindNamBut.Click
        ' The form is disabled while the name dialog is open. The number it returns goes through
        ' the normal Find, and an empty result returns quietly.
        Me.Enabled = False
        FindMemNamDlg.ShowDialog()
        Me.Enabled = True
        FindNumBx.Text = pFndMemNamReslt
        FindNumBut.PerformClick()
    End Sub
End Class
