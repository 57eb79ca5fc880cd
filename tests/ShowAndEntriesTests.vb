Imports GARVEBEX

''' <summary>Helpers for the show, entry and class tests: the user's steps on the program's windows.</summary>
Friend Module EntrySteps
    ''' <summary>
    ''' A key typed into a control. SendKeys reaches no window under Xvfb (no window manager makes
    ''' one active), so the control's own key events are raised as a typed key raises them.
    ''' </summary>
    Sub TypeKey(ByVal box As Control, ByVal ch As Char)
        ' Focus comes first so the key arrives where a typed key would. OnKeyPress is protected on
        ' Control, so it is reached by reflection with NonPublic and Instance binding. DoEvents
        ' then runs whatever the key's handlers posted to the message loop before the caller goes
        ' on. StartAdd relies on this to confirm the exhibitor number with Enter (char 13).
        box.Focus()
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ch)})
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a dialog's Activated, which Xvfb without a window manager does not.</summary>
    Sub Activated(ByVal f As Form)
        ' Raises Activated through the protected OnActivated, so the dialog's activation handlers
        ' run as if a user had brought it forward. There is no DoEvents here, so only work done
        ' directly inside the handlers has finished when this returns.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
    End Sub

    Sub ClickOn(ByVal c As Control)
        ' Raises Click through the protected OnClick without mouse coordinates. The search tests
        ' use it on the dialog's check boxes, and the entry test uses it on the multi-class
        ' picker's labels.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Answers the search dialog with an empty term, which finds every entry.</summary>
    Function SearchAll() As Action(Of Form)
        ' The returned handler is queued with Ui.Answer and runs once the search dialog opens.
        ' Activation comes first so the dialog's own set-up has run before the term is
        ' overwritten. An empty term matches every entry, which lets the sort tests search without
        ' depending on the entry data.
        Return Sub(f)
                   Activated(f)
                   CType(f, SearchDlg).SrchTxt.Text = ""
                   CType(f, SearchDlg).OKcom.PerformClick()
               End Sub
    End Function

    Function SearchGrid() As DataGridView
        ' Takes the first grid placed directly on Tab4. After a search the program shows that tab,
        ' and the tests click this grid's headers and cells to sort the results and pick an entry.
        Return App.MainForm.Tab4.Controls.OfType(Of DataGridView).First()
    End Function

    ''' <summary>A click on a grid cell (row -1 is the header), as Mono's grid takes it from the mouse.</summary>
    Sub ClickCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer)
        ' With cutOverflow False, GetCellDisplayRectangle gives the whole cell, and row -1 gives
        ' the column header. For example, col 0 and row -1 is the Exh. No. header. The point lands
        ' 5 pixels inside the top-left corner so it falls on the cell and not on its border.
        Dim r = g.GetCellDisplayRectangle(col, row, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0)
        ' Down, up, then click, in the order a real press delivers them, each with the same
        ' left-button arguments and a click count of 1. The grid acts on the sequence: a header
        ' click sorts, and a cell click moves the current row.
        For Each ev In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(ev, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {at})
        Next
    End Sub

    Sub KeyDown(ByVal c As Control, ByVal key As Keys)
        ' Raises only KeyDown, with no KeyPress or KeyUp. This is enough for the F12 that saves
        ' from the name box and for the lone Alt that the delete and End Class dialogs watch for.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Add (toolbar), exhibitor number and Enter, fill the boxes, OK.</summary>
    Sub AddEntry(ByVal exh As String, ByVal horse As String, ByVal name As String, ByVal cls As String, Optional ByVal member As String = "", Optional ByVal state As String = "OH")
        ' The form must be in add mode with the number confirmed before the boxes are filled.
        ' Callers run this on the UI thread inside Ui.Run. The owner box (Txt8) gets the
        ' exhibitor's name, so owner and exhibitor match.
        StartAdd(exh)
        With App.MainForm
            .Txt2.Text = horse
            .Txt3.Text = name
            .Txt5.Text = cls
            .Txt6.Text = member
            .Txt8.Text = name
            ' With state passed as Nothing, the state box keeps whatever the program put there.
            ' DefaultOwnerState uses this to check the default state.
            If state IsNot Nothing Then .Txt9.Text = state
            .OKBut.PerformClick()
        End With
    End Sub

    Sub StartAdd(ByVal exh As String)
        ' Add first, then the number, then Enter in the number box: the same sequence a user
        ' follows, and the other boxes are only filled after it.
        App.MainForm.AddButt.PerformClick()
        App.MainForm.Txt1.Text = exh
        TypeKey(App.MainForm.Txt1, ChrW(13))
    End Sub

    ''' <summary>Types text into a grid cell and presses Enter (ends the edit, moves a row down).</summary>
    Sub EditCell(ByVal g As DataGridView, ByVal row As Integer, ByVal col As String, ByVal text As String)
        ' Each edit is committed with EndEdit, and then the current cell moves one row down in the
        ' same column, as Enter does. The grid must have a row below the one edited, or Rows(row +
        ' 1) throws.
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
        g.CurrentCell = g.Rows(row + 1).Cells(col)
    End Sub

    ''' <summary>The rows of a table or query of the open show file.</summary>
    Function ShowRows(ByVal sql As String) As DataRowCollection
        ' Each call opens its own connection to the current show file, so it reads what the
        ' program has already written. The reader is fully loaded into the table before the
        ' connection is disposed, so the rows stay usable afterwards.
        Dim t As New DataTable
        Using cn As Common.DbConnection = P_GetOleDBConn(pCurShowName, M), cmd = cn.CreateCommand()
            cmd.CommandText = sql
            t.Load(cmd.ExecuteReader())
        End Using
        Return t.Rows
    End Function

    ''' <summary>Changes the open show file behind the program's back (test set-up).</summary>
    Sub ShowExec(ByVal sql As String)
        ' Plain SQL with no parameters, so values go into the text as literals (quoted exhibitor
        ' numbers, for example). Where the program must read entries added this way, the test
        ' calls Reopen afterwards.
        Using cn As Common.DbConnection = P_GetOleDBConn(pCurShowName, M), cmd = cn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Closes and reopens the show through File > Open, so set-up changes are read.</summary>
    Sub Reopen(ByVal show As String)
        ' The file-pick answer is queued before the menu clicks because Open waits in its file
        ' dialog. Close and Open run in one UI step, so the program reloads the show file from
        ' disk with the set-up changes in place.
        Ui.Answer(Ui.FilePick(show))
        Ui.Run(Sub()
                   App.MainForm.CloseMenuItem.PerformClick()
                   App.MainForm.OpenMenuItem.PerformClick()
               End Sub)
    End Sub
End Module

<Collection("UI")>
Public Class ShowAndEntriesTests
    ''' <summary>
    ''' Reads a property of the main window on the UI thread. The lambda stores the value in s, and
    ''' s is returned once Ui.Run comes back.
    ''' </summary>
    Private Shared Function Text(ByVal c As Func(Of Main, String)) As String
        Dim s As String = Nothing
        Ui.Run(Sub() s = c(App.MainForm))
        Return s
    End Function

    <Fact>
    Public Sub AddEntry()
        ' A fresh program folder and a new show with no entries, so the record count after one add
        ' is 1.
        App.NewShow(App.Fresh())
        Ui.Run(Sub() EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12"))
        Dim r = EntrySteps.ShowRows("SELECT * FROM Entries_tbl")
        Assert.Equal(1, r.Count)
        Assert.Equal("Dobbin", r(0)("HorseName"))
        Assert.Equal("Ann Lee", r(0)("ShowExhNam"))
        Assert.Equal(12, CInt(r(0)("ClassNo")))
        Assert.Equal("Exh. 101  (Dobbin) was added to class 12", Text(Function(m) m.LastActionNote.Text))
        Assert.Equal("1", Text(Function(m) m.RecCnt.Text))
        ' A name with an apostrophe, OK by F12 from the name box
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.StartAdd("102")
                   m.Txt2.Text = "Comet" : m.Txt5.Text = "12" : m.Txt8.Text = "Ann Lee" : m.Txt9.Text = "OH"
                   ' The name box has focus before F12 is raised, as when a user presses F12
                   ' there. The apostrophe checks that the name is stored and shown exactly as
                   ' typed.
                   m.Txt3.Focus()
                   m.Txt3.Text = "Ann O'Neil"
                   EntrySteps.KeyDown(m.Txt3, Keys.F12)
               End Sub)
        Assert.Equal("Ann O'Neil", EntrySteps.ShowRows("SELECT ShowExhNam FROM Entries_tbl WHERE ShowExhNo = '102'")(0)(0))
        Assert.Equal("Ann O'Neil", Text(Function(m) m.Txt3.Text))
        ' Classes 11 to 13 at once, for an exhibitor already in class 12: the other two are still added
        Dim msgs As New List(Of String)
        ' Answers are used in the order the dialogs open. First the multi-class picker selects
        ' classes 11, 12 and 13 and presses Done. Then two OK answers are queued for messages, but
        ' the assertion expects only one to be recorded.
        Ui.Answer(Sub(f)
                      For Each n In {"LBL_11", "LBL_12", "LBL_13"}
                          EntrySteps.ClickOn(f.Controls(n))
                      Next
                      Ui.Click(f, "Done")
                  End Sub, Ui.Press("OK", msgs), Ui.Press("OK", msgs))
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.StartAdd("103")
                   m.Txt2.Text = "Dusty" : m.Txt3.Text = "Cy Cole" : m.Txt8.Text = "Cy Cole" : m.Txt9.Text = "OH"
                   m.MultiClsBut.PerformClick()
                   ' The number is changed to 101 after the classes are picked. Exhibitor 101
                   ' already has class 12, so that class brings the one message and 11 and 13 are
                   ' still added, giving 11, 12 and 13 for 101.
                   m.Txt1.Text = "101"
                   m.OKBut.PerformClick()
               End Sub)
        Assert.Equal(1, msgs.Count)
        Assert.Equal({"11", "12", "13"}, EntrySteps.ShowRows("SELECT ClassNo FROM Entries_tbl WHERE ShowExhNo = '101' ORDER BY ClassNo").Cast(Of DataRow).Select(Function(x) CStr(x(0))))
    End Sub

    <Fact>
    Public Sub ClonePickAndHorsePick()
        ' ShowWith also puts member M1 in the org file and gives the entry rider Rider101 and
        ' horse Horse101. These are the values the clone pick is expected to copy.
        ShowWith("101/12/M1")
        ScoringSteps.Exec(Org, "INSERT INTO Horses_tbl (MemNumH, MemHNam) VALUES ('M1', 'Blaze'), ('M1', 'Sparky')")
        Dim got As String = ""
        Ui.Answer(Ui.Press("Done"))
        Ui.Run(Sub()
                   Dim m = App.MainForm, frms = GARVEBEX.My.MyProject.Forms
                   ' The lists are shown without waiting; their timers take the pick once the list fades out.
                   Dim pick = Sub(l As ListBox, i As Integer)
                                  ' 60 steps of 25 ms give about 1.5 s of message pumping. The
                                  ' pick is set at step 5, and the remaining steps let the list's
                                  ' timer fade the list and hand the pick to the main window
                                  ' before the boxes are read.
                                  For t = 1 To 60
                                      If t = 5 Then l.SelectedIndex = i
                                      Threading.Thread.Sleep(25)
                                      Application.DoEvents()
                                  Next
                              End Sub
                   EntrySteps.StartAdd("101")
                   ' A double-click on DLbox opens the clone list. Index 0 copies Rider101 and
                   ' Horse101 into the name and horse boxes. Index 1 in the horse list is Sparky,
                   ' the second horse inserted for M1.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m.DLbox, {EventArgs.Empty})
                   pick(frms.ClonePikFrm.PopUpNam_list, 0)
                   got = m.Txt3.Text & " " & m.Txt2.Text
                   m.ShowHorsLstBut.PerformClick()
                   pick(frms.HorsPikFrm.PopUpHors_list, 1)
                   got &= " " & m.Txt2.Text
               End Sub)
        Assert.Equal("Rider101 Horse101 Sparky", got)
    End Sub

    <Fact>
    Public Sub EntryChecksRefuseBadEntries()
        ' A new show with class 20 marked ended beforehand, so the check for an ended class can be
        ' reached.
        App.NewShow(App.Fresh())
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassEnded = 1 WHERE ClassNo = 20")
        Dim errs As New List(Of String)
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12")
                   ' A second add for exhibitor 101 with no horse, so the first error comes from
                   ' the horse box.
                   EntrySteps.StartAdd("101")
                   m.Txt3.Text = "Ann Lee" : m.Txt8.Text = "Ann Lee" : m.Txt9.Text = "OH"
                   m.OKBut.PerformClick()                      ' no horse
                   errs.Add(m.ErrorProvider1.GetError(m.Txt2))
                   m.Txt2.Text = "Dobbin"
                   ' Each class value trips a different check, in order: blank, not numeric, above
                   ' the range (151), below it (0), already entered for 101 (12), and ended (20).
                   For Each cls In {"", "x", "151", "0", "12", "20"}
                       m.Txt5.Text = cls
                       m.OKBut.PerformClick()
                       errs.Add(m.ErrorProvider1.GetError(m.Txt5))
                   Next
                   m.Txt5.Text = "13" : m.Txt6.Text = "M-404"  ' no such member
                   m.OKBut.PerformClick()
                   errs.Add(m.ErrorProvider1.GetError(m.Txt6))
                   ' A blank state box gives the blank-entry error. Cancel then leaves add mode,
                   ' so only the first entry is stored.
                   m.Txt6.Text = "" : m.Txt9.Text = ""
                   m.OKBut.PerformClick()
                   errs.Add(m.ErrorProvider1.GetError(m.Txt9))
                   m.CanBut.PerformClick()
               End Sub)
        Assert.Equal({"Blank entry or too long", "Blank entry", "Must be a numeric value", "Class number out of range",
                      "Class number out of range", "Exhibitor already in this class", "Class has ended, can't change",
                      "Member number not found", "Blank entry or too long"}, errs)
        Assert.Equal(1, EntrySteps.ShowRows("SELECT * FROM Entries_tbl").Count)
    End Sub

    <Fact>
    Public Sub DemoModeStopsAddingAfterSixteenRecords()
        Dim show = App.NewShow(App.Fresh())
        ' Fifteen records go straight into the file and the show is reopened so the program counts
        ' them. Adding the sixteenth through the window is still allowed, and only the next Add
        ' shows the limit message and stays out of add mode.
        For i = 1 To 15
            EntrySteps.ShowExec("INSERT INTO Entries_tbl (ShowExhNo, ShowExhNam, ClassNo, HorseName, OwnerName, OwnerState) VALUES ('" & i & "', 'N', 1, 'H', 'N', 'OH')")
        Next
        EntrySteps.Reopen(show)
        Dim seen As New List(Of String)
        Ui.Answer(Ui.Press("OK", seen))
        Ui.Run(Sub()
                   EntrySteps.AddEntry("16", "H", "N", "1")     ' the 16th record is still allowed
                   App.MainForm.AddButt.PerformClick()
                   Assert.False(pDoingAddNew)
               End Sub)
        Assert.Equal({"Demo Limit Reached"}, seen)
        Assert.Equal(16, EntrySteps.ShowRows("SELECT * FROM Entries_tbl").Count)
    End Sub

    <Fact>
    Public Sub EditEntry()
        App.NewShow(App.Fresh())
        Ui.Run(Sub()
                   ' The entry just added stays on screen, so changing the boxes and pressing
                   ' Update edits it in place. The table still holds one row.
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12")
                   App.MainForm.Txt2.Text = "Trigger"
                   App.MainForm.Txt5.Text = "14"
                   App.MainForm.UpdBut.PerformClick()
               End Sub)
        Dim r = EntrySteps.ShowRows("SELECT HorseName, ClassNo FROM Entries_tbl")
        Assert.Equal(1, r.Count)
        Assert.Equal("Trigger", r(0)("HorseName"))
        Assert.Equal(14, CInt(r(0)("ClassNo")))
        Assert.Equal("Entry for exhibitor No. 101  (Ann Lee)  in class 14 was updated", Text(Function(m) m.LastActionNote.Text))
    End Sub

    <Fact>
    Public Sub EditChecksRefuseMovesIntoTakenOrOutOfEndedClasses()
        App.NewShow(App.Fresh())
        Dim errs As New List(Of String)
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12")
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "13")
                   m.Txt5.Text = "12"                           ' the entry shown is class 13
                   m.UpdBut.PerformClick()
                   errs.Add(m.ErrorProvider1.GetError(m.Txt5))
                   ' Cancel puts the boxes back to the shown entry, class 13, before the next
                   ' attempt.
                   m.CanBut.PerformClick()
                   ' Class 13, the class the entry is in, is ended directly in the file. Moving
                   ' the entry to 14 is then refused for the old class, and classes 12 and 13 are
                   ' left unchanged.
                   EntrySteps.ShowExec("UPDATE Class_tbl SET ClassEnded = 1 WHERE ClassNo = 13")
                   m.Txt5.Text = "14"
                   m.UpdBut.PerformClick()
                   errs.Add(m.ErrorProvider1.GetError(m.Txt5))
                   m.CanBut.PerformClick()
               End Sub)
        Assert.Equal({"Exhibitor already in this class", "Old class has ended, can't change"}, errs)
        Dim r = EntrySteps.ShowRows("SELECT ClassNo FROM Entries_tbl ORDER BY ClassNo")
        Assert.Equal({12, 13}, r.Cast(Of DataRow).Select(Function(x) CInt(x(0))))
    End Sub

    <Fact>
    Public Sub CancelAddAndEdit()
        App.NewShow(App.Fresh())
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12")
                   EntrySteps.StartAdd("102")
                   m.Txt2.Text = "Flash"
                   ' Cancel during an add leaves add mode and shows the last saved entry again.
                   ' Cancel during an edit restores the saved horse, and Add becomes available
                   ' again.
                   m.CanBut.PerformClick()
                   Assert.False(pDoingAddNew)
                   Assert.Equal("101", m.Txt1.Text)
                   m.Txt2.Text = "Trigger"
                   m.CanBut.PerformClick()
                   Assert.Equal("Dobbin", m.Txt2.Text)
                   Assert.True(m.AddButt.Enabled)
               End Sub)
        Dim r = EntrySteps.ShowRows("SELECT HorseName FROM Entries_tbl")
        Assert.Equal(1, r.Count)
        Assert.Equal("Dobbin", r(0)(0))
    End Sub


    <Fact>
    Public Sub EditShowInformation()
        App.NewShow(App.Fresh())
        ' The answer fills the information dialog and presses OK. The test then checks the saved
        ' ShowData_tbl row and the main window's labels that mirror it.
        Ui.Answer(Sub(f)
                      Dim d = CType(f, ShoDataBELTADOR)
                      d.ShoTxNam.Text = "Spring Show" : d.ShoTxCty.Text = "Dayton" : d.ShoTxSta.Text = "OH"
                      d.ShoTxDat.Text = "5/17/2024" : d.ShoTxClss.Text = "40"
                      d.OK_Button.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.ShowInfoMenuItem.PerformClick())
        Dim r = EntrySteps.ShowRows("SELECT * FROM ShowData_tbl")(0)
        Assert.Equal({"Spring Show", "Dayton", "OH", "40"}, {r("ShoName"), r("ShoCity"), r("ShoState"), CStr(r("TotClassUsed"))})
        Assert.Equal(#5/17/2024#, CDate(r("DateOfEvent")))
        Assert.Equal("Spring Show", Text(Function(m) m.ShoNam.Text))
        Assert.Equal("40", Text(Function(m) m.TotClsUsd.Text))
    End Sub

    <Fact>
    Public Sub ShowInformationChecks()
        App.NewShow(App.Fresh())
        Dim errs As New List(Of String)
        Ui.Answer(Sub(f)
                      Dim d = CType(f, ShoDataBELTADOR)
                      d.ShoTxDat.Text = "5/40/2024"
                      d.OK_Button.PerformClick()
                      errs.Add(d.ErrorProvider2.GetError(d.ShoTxDat))
                      d.ShoTxDat.Text = "5/17/2024"
                      ' "x" fails the number check and 151 is above the range. 11 is refused
                      ' because exhibitor 101 is already in class 12. After these the dialog is
                      ' still visible, and Cancel leaves TotClassUsed at the new show's 150.
                      For Each n In {"x", "151", "11"}
                          d.ShoTxClss.Text = n
                          d.OK_Button.PerformClick()
                          errs.Add(d.ErrorProvider2.GetError(d.ShoTxClss))
                      Next
                      errs.Add(CStr(d.Visible))
                      d.Cancel_Button.PerformClick()
                  End Sub)
        Ui.Run(Sub()
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12")
                   App.MainForm.ShowInfoMenuItem.PerformClick()
               End Sub)
        Assert.Equal({"Value does not qualify as a date", "Must be a numeric value", "Class number out of range",
                      "Exhibitors exsist in higher classes", "True"}, errs)
        Assert.Equal(150, CInt(EntrySteps.ShowRows("SELECT TotClassUsed FROM ShowData_tbl")(0)(0)))
    End Sub

    <Fact>
    Public Sub ShowStatisticsAndClassCounts()
        App.NewShow(App.Fresh())
        ' Class 5 is ended and class 27 gets a name with an ampersand before any entries exist.
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassEnded = 1 WHERE ClassNo = 5")
        EntrySteps.ShowExec("UPDATE Class_tbl SET ClassName = 'Halter & Showmanship' WHERE ClassNo = 27")
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "1")
                   EntrySteps.AddEntry("102", "Flash", "Bo Day", "1")
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "27")
                   ' Three entries with two horses. There are 149 open classes (150 less ended
                   ' class 5), 1 closed, and 148 with no entries (150 less classes 1 and 27). The
                   ' average is 3 / 150 = 0.02.
                   Assert.Equal({"3", "2", "149", "1", "148", "0.02"}, {m.TotEn.Text, m.TotHor.Text, m.OpnClsses.Text, m.ClsdClsses.Text, m.MTclsses.Text, m.AveCls.Text})
                   Assert.Equal(2, CInt(m.L_1.Items(0)))
                   Assert.Equal(1, CInt(m.L_2.Items(1)))
                   Assert.Equal(0, CInt(m.L_1.Items(1)))
                   m.SSTab1.SelectedIndex = 2
                   ' The ampersand shows up doubled in the text: in Windows Forms labels a single
                   ' & marks a mnemonic, so it is doubled to display one.
                   Assert.Equal("Halter && Showmanship", m.CDbx.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BrowseAnExhibitorsEntries()
        App.NewShow(App.Fresh())
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "3")
                   EntrySteps.AddEntry("102", "Flash", "Bo Day", "4")
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "7")
                   ' A grid that keeps repainting itself never lets DoEvents return; leaving the tab stops it.
                   Dim paints As Integer
                   ' After five paints the handler switches back to the first tab, which stops the
                   ' grid repainting and lets the DoEvents loop below finish. The range check at
                   ' the end expects between one and five paints.
                   Dim count As PaintEventHandler = Sub()
                                                        paints += 1
                                                        If paints > 5 Then m.SSTab1.SelectedIndex = 0
                                                    End Sub
                   AddHandler m.Grid_E.Paint, count
                   m.SSTab1.SelectedIndex = 1
                   For i = 1 To 20
                       Threading.Thread.Sleep(10)
                       Application.DoEvents()
                   Next
                   RemoveHandler m.Grid_E.Paint, count
                   ' The grid lists only the current exhibitor's entries (101 in classes 3 and 7).
                   ' Only the current entry, class 7 (the last one added), is selected.
                   Dim shown = m.Grid_E.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ShowExhNo").Value & "/" & r.Cells("ClassNo").Value).ToArray()
                   Dim lit = m.Grid_E.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ClassNo").Value.ToString()).ToArray()
                   Dim heads = m.Grid_E.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText).ToArray()
                   m.SSTab1.SelectedIndex = 0
                   Assert.Equal({"101", "2"}, {m.ExhNo.Text, m.ExhRecCnt.Text})
                   Assert.True(Ui.DrawsText(m.ExhNo), "Exhibitor No. shows no text")
                   Assert.True(Ui.DrawsText(m.Label14), "Total Entries: shows no text")
                   Assert.Equal({"101/3", "101/7"}, shown)
                   Assert.Equal({"7"}, lit) ' one row lit, the current entry's
                   Assert.Equal({"Exh. Name", "Class", "Horse Name", "Reg No.", "Misc ID"}, heads)
                   Assert.InRange(paints, 1, 5)
               End Sub)
    End Sub


    <Fact>
    Public Sub SearchEntries()
        App.NewShow(App.Fresh())
        Dim stayedOpen As Boolean
        Ui.Answer(Sub(f)
                      Dim d = CType(f, SearchDlg)
                      EntrySteps.Activated(d)
                      d.SrchTxt.Text = "dob"
                      ' With the class box checked, "dob" is not a class number, so OK leaves the
                      ' dialog open. The next clicks switch to a horse-name search, which finds
                      ' 101 and 103 and shows them on tab 3.
                      EntrySteps.ClickOn(d.ClasChk)               ' a class search needs a number
                      d.OKcom.PerformClick()
                      stayedOpen = d.Visible
                      EntrySteps.ClickOn(d.HorNamChk) : EntrySteps.ClickOn(d.ExhNumChk) : EntrySteps.ClickOn(d.ClasChk)
                      d.OKcom.PerformClick()
                  End Sub)
        Dim found As New List(Of String)
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "3")
                   EntrySteps.AddEntry("102", "Flash", "Bo Day", "4")
                   EntrySteps.AddEntry("103", "Big Dobby", "Cy Ott", "4")
                   m.SearchButt.PerformClick()
                   Assert.Equal({"2", "dob", "3"}, {m.SrchRecCnt.Text, m.SrxhWrd.Text, CStr(m.SSTab1.SelectedIndex)})
                   For Each r As DataRowView In pSrch_dv
                       found.Add(CStr(r("ShowExhNo")))
                   Next
               End Sub)
        Assert.True(stayedOpen)
        Assert.Equal({"101", "103"}, found)
    End Sub

    <Fact>
    Public Sub SearchAgainAfterSortingByTheExhibitorHeader()
        App.NewShow(App.Fresh())
        ' Two searches, so two empty-term answers are queued. Sorting by the exhibitor header
        ' between them must not lose any rows from the second search.
        Ui.Answer(EntrySteps.SearchAll(), EntrySteps.SearchAll())
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "3")
                   EntrySteps.AddEntry("102", "Flash", "Bo Day", "4")
                   m.SearchButt.PerformClick()
                   EntrySteps.ClickCell(EntrySteps.SearchGrid(), 0, -1) ' the Exh. No. header
                   m.SearchButt.PerformClick()
                   Assert.Equal("2", m.SrchRecCnt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchHeaderSortKeepsThePickedEntry()
        App.NewShow(App.Fresh())
        Ui.Answer(EntrySteps.SearchAll())
        Dim seen As New List(Of String)
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   ' In the search grid the rows come out as 101/3, 102/6, 102/10, 103/8, so row 3
                   ' is 103/8. Sorting up and then down by exhibitor must keep that entry in the
                   ' boxes and keep its row selected.
                   For Each e In {"101/3", "102/6", "103/8", "102/10"}
                       EntrySteps.AddEntry(e.Split("/"c)(0), "Dobbin", "Ann Lee", e.Split("/"c)(1))
                   Next
                   m.SearchButt.PerformClick()
                   Dim g = EntrySteps.SearchGrid()
                   EntrySteps.ClickCell(g, 1, 3) ' 103/8, after 101/3, 102/6, 102/10
                   For i = 1 To 2                ' Exh. No. ascending, then descending
                       EntrySteps.ClickCell(g, 0, -1)
                       seen.Add(m.Txt1.Text & "/" & m.Txt5.Text & " " & String.Join(",", g.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ShowExhNo").Value & "/" & r.Cells("ClassNo").Value)))
                   Next
               End Sub)
        Assert.Equal({"103/8 103/8", "103/8 103/8"}, seen)
    End Sub

    <Fact>
    Public Sub NumericExhibitorSort()
        Dim show = App.NewShow(App.Fresh())
        ' These values put text order and numeric order apart: as text 10, 100, 9; as numbers 9,
        ' 10, 100. Each menu click switches the sort, and the first click gives numeric order.
        For Each n In {"100", "9", "10"}
            EntrySteps.ShowExec("INSERT INTO Entries_tbl (ShowExhNo, ShowExhNam, ClassNo, HorseName, OwnerName, OwnerState) VALUES ('" & n & "', 'N', 1, 'H', 'N', 'OH')")
        Next
        EntrySteps.Reopen(show)
        Dim orders As New List(Of String)
        Ui.Answer(EntrySteps.SearchAll(), EntrySteps.SearchAll())
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   For i = 1 To 2
                       m.NumSortMenuItem.PerformClick()
                       m.SearchButt.PerformClick()
                       orders.Add(pExhNumSort & ": " & String.Join(" ", pSrch_dv.Cast(Of DataRowView).Select(Function(r) r("ShowExhNo"))))
                   Next
               End Sub)
        Assert.Equal({"True: 9 10 100", "False: 10 100 9"}, orders)
    End Sub

    <Fact>
    Public Sub DefaultOwnerState()
        App.NewShow(App.Fresh())
        Ui.Answer(Sub(f)
                      ' The first text box of the default-state dialog gets the state. The entry
                      ' then added with state Nothing must pick it up from the program.
                      Ui.AllControls(f).OfType(Of TextBox).First().Text = "Texas"
                      Ui.Click(f, "OK")
                  End Sub)
        Ui.Run(Sub()
                   App.MainForm.StateDef.PerformClick()
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "3", state:=Nothing)
               End Sub)
        Assert.Equal("Texas", pStatDef)
        Assert.Equal("Texas", EntrySteps.ShowRows("SELECT OwnerState FROM Entries_tbl")(0)(0))
    End Sub

    <Fact>
    Public Sub TimeEntryFormat()
        App.Fresh()
        Dim got As New List(Of String)
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   ' The two time formats are exclusive: picking one unchecks the other. In
                   ' seconds mode "65.25" becomes 00:01:05.250. In minutes mode "1.05" is 1 minute
                   ' 5 seconds, 00:01:05.000.
                   m.SecHundrethMenuItem.PerformClick()
                   got.Add(m.SecHundrethMenuItem.Checked & " " & m.MinSecHundrethMenuItem.Checked & " " & P_FormatTimeIn("65.25"))
                   m.MinSecHundrethMenuItem.PerformClick()
                   got.Add(m.SecHundrethMenuItem.Checked & " " & m.MinSecHundrethMenuItem.Checked & " " & P_FormatTimeIn("1.05"))
               End Sub)
        Assert.Equal({"True False 00:01:05.250", "False True 00:01:05.000"}, got)
    End Sub

    ''' <summary>The delete dialog's answer: optionally "all entries", ALT (which enables OK), OK.</summary>
    Private Shared Function DeleteAnswer(ByVal all As Boolean) As Action(Of Form)
        Return Sub(f)
                   ' The report box is unchecked before OK, and Option2 chooses all of the
                   ' exhibitor's entries instead of only the shown one.
                   Dim d = CType(f, DelExh)
                   d.ReprtChk.Checked = False
                   If all Then d.Option2.Checked = True
                   EntrySteps.KeyDown(d, Keys.Menu Or Keys.Alt) ' a lone ALT press as Mono delivers it
                   d.OKcom.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub DeleteOneEntryThenAllOfExhibitor()
        App.NewShow(App.Fresh())
        Dim notes As New List(Of String)
        Ui.Answer(DeleteAnswer(False), DeleteAnswer(True))
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   ' The first delete removes the entry on screen (101 in class 5). The second
                   ' removes the two left for 101 (classes 3 and 4), which leaves only 102.
                   ' CanClass_tbl gets one row for each deleted class, and only class 5's row has
                   ' CanNew false.
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "3")
                   EntrySteps.AddEntry("102", "Flash", "Bo Day", "3")
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "4")
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "5")
                   m.DeleteButt.PerformClick()                  ' exhibitor 101, class 5 on screen
                   notes.Add(m.LastActionNote.Text)
                   m.DeleteButt.PerformClick()
                   notes.Add(m.LastActionNote.Text)
               End Sub)
        Assert.Equal("Deleted 1 entry(s) for exhibitor 101", notes(0))
        Assert.Equal("Deleted 2 entry(s) for exhibitor 101", notes(1))
        Dim r = EntrySteps.ShowRows("SELECT ShowExhNo FROM Entries_tbl")
        Assert.Equal({"102"}, r.Cast(Of DataRow).Select(Function(x) CStr(x(0))))
        Dim c = EntrySteps.ShowRows("SELECT CanExhNo, CanClassNo, CanNew FROM CanClass_tbl ORDER BY CanClassNo")
        Assert.Equal({"3 True", "4 True", "5 False"}, c.Cast(Of DataRow).Select(Function(x) x(1) & " " & CBool(x(2))))
    End Sub
End Class
