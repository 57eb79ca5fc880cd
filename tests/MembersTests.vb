Imports GARVEBEX

''' <summary>
''' Test helpers for the member and org jobs (their SQL goes through Exec and Rows of ScoringSteps).
''' </summary>
Friend Module OrgDb
    ''' <summary>
    ''' dir must end with a path separator, because the file name is appended to it directly.
    ''' </summary>
    Function OrgFile(ByVal dir As String) As String
        Return dir & "BELTADOR ns.org"
    End Function

    ''' <summary>Adds a member (and its horses) to an org file.</summary>
    Sub AddMember(ByVal file As String, ByVal num As String, ByVal nam As String, ByVal birthday As Object, ByVal ParamArray horses() As String)
        ' Every member gets the same address, 10 points, start date 2020-03-04 and fee 15, and the
        ' expected strings in the tests depend on the 10 and the 15. The birthday is an Object so
        ' that DBNull can store a null.
        Exec(file, "INSERT INTO Members_tbl (MemNum, MemNam, MemAdd_1, MemCity, MemState, MemZip, MemPoints, MemStartDat, MemFeeBal, MemBirthday) " &
             "VALUES (?, ?, '1 Road', 'Town', 'TX', '75001', 10, ?, 15, ?)", num, nam, New Date(2020, 3, 4), birthday)
        ' Adds one Horses_tbl row per name, keyed by member number; no horse rows are added when
        ' no names are given.
        For Each h In horses
            Exec(file, "INSERT INTO Horses_tbl (MemNumH, MemHNam) VALUES (?, ?)", num, h)
        Next
    End Sub

    ''' <summary>The org's horses as "member:horse" in order.</summary>
    Function OrgHorses(ByVal dir As String) As String
        ' Sorting by member and then by horse name gives a stable string, such as
        ' "A9:Dash,A9:Flash".
        Return String.Join(",", Rows(OrgFile(dir), "SELECT MemNumH, MemHNam FROM Horses_tbl ORDER BY MemNumH, MemHNam").Cast(Of DataRow).
                           Select(Function(r) r(0) & ":" & r(1)))
    End Function

    Function ShortDate(
ByVal d As Date) As String
        ' "Short Date" follows the current culture, so the expected strings match the dates the
        ' program writes under the same culture.
        Return Format(d, "Short Date")
    End Function

    ''' <summary>
    ''' A dialog handler that runs act after the handler has returned (posted to the form), so
    ''' that the dialogs act opens are answered too. What act throws is kept for CheckShown. Xvfb has no
    ''' window manager, so a shown dialog is never activated; the form's Activated handlers (which
    ''' several dialogs need) are raised here as activation would.
    ''' </summary>
    Function WhenShown(Of T As Form)(ByVal act As Action(Of T)) As Action(Of Form)
        ' The handler only queues work on the dialog's own message loop and then returns, so the
        ' poll can go on answering whatever dialogs act opens.
        Return Sub(f)
                   f.BeginInvoke(New Action(Sub()
                                                Try
                                                    ' OnActivated is protected on Form, so reflection is
                                                    ' used to raise it before act touches controls that
                                                    ' an Activated handler sets up.
                                                    GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                                                    act(CType(f, T))
                                                Catch ex As Exception
                                                    ' The failure is stored rather than thrown, because
                                                    ' an exception here would escape on the UI thread
                                                    ' and not in the test.
                                                    Failed.Add(ex)
                                                    ' Closing a visible dialog ends its modal loop, so
                                                    ' Ui.Run returns and the test can reach CheckShown
                                                    ' instead of hanging.
                                                    If f.Visible Then f.Close()
                                                End Try
                                            End Sub))
               End Sub
    End Function

    ''' <summary>
    ''' Shared by all WhenShown handlers and emptied only by CheckShown, so a failure that is never
    ''' checked would surface in a later test's CheckShown.
    ''' </summary>
    Private ReadOnly Failed As New List(Of Exception)

    ''' <summary>Rethrows the first failure of a WhenShown handler.</summary>
    Sub CheckShown()
        If Failed.Count > 0 Then
            ' Only the first failure is rethrown and the rest are discarded. The original's
            ' ToString becomes the message, so its stack text survives being thrown again on the
            ' test thread.
            Dim ex = Failed(0)
            Failed.Clear()
            Throw New Exception(ex.ToString(), ex)
        End If
    End Sub
    ''' <summary>
    ''' Lets the dialog poll tick once with no dialog open. The poll forgets a dialog only when it
    ''' sees it hidden, and it ticks only while a dialog runs; a dialog form the next test reuses
    ''' (e.g. Main's SaveFileDialog1) would otherwise stay unanswered. Run after each test.
    ''' </summary>
    Sub Settle()
        ' The sleep runs inside Ui.Run with no dialog queued, which gives the poll a tick in which
        ' no dialog is open.
        Ui.Run(Sub() Threading.Thread.Sleep(120))
    End Sub
End Module

<Collection("UI")>
Public Class MembersTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Settle()
    End Sub

    ''' <summary>Opens the membership screen (F4 button) and runs act on it, then Done.</summary>
    Private Shared Sub OnMemForm(ByVal act As Action(Of MemForm), ByVal ParamArray more() As Action(Of Form))
        ' act runs first and then Done is clicked. A disabled Done means act left the form
        ' mid-edit, and the throw is recorded and closes the form.
        Ui.Answer(WhenShown(Of MemForm)(Sub(m)
                                        act(m)
                                        If Not m.DoneBut.Enabled Then Throw New Exception("Done is disabled")
                                        m.DoneBut.PerformClick()
                                    End Sub))
        ' These handlers answer, in order, the dialogs that act opens.
        Ui.Answer(more)
        Ui.Run(Sub() App.MainForm.MembersButt.PerformClick())
        ' Called after Run returns, so a failure in any WhenShown handler fails this test.
        CheckShown()
    End Sub

    <Fact>
    Public Sub BrowseFindsByNameAndNumberAndShowsAge()
        Dim dir = App.Fresh()
        Dim org = OrgFile(dir)
        ' A birthday 30 years and one day ago gives an age of exactly 30 whatever today's date is.
        AddMember(org, "A1", "Ann Smith", ShortDate(Today.AddYears(-30).AddDays(-1)))
        AddMember(org, "B2", "Bob Jones", DBNull.Value)
        AddMember(org, "C3", "Cy Young", DBNull.Value)
        Dim seen As New List(Of String)
        OnMemForm(Sub(m)
                      ' On opening, the form shows the count of 3 and the first member, A1.
                      seen.Add(m.ExhCntLb.Text & "|" & m.Tm.Text & "|" & m.Tn.Text & "|" & m.AgeLbl.Text)
                      m.FindNamBut.PerformClick()
                      seen.Add(m.Tm.Text & "|" & m.Tn.Text & "|" & m.AgeLbl.Text)
                      ' The lower-case "c3" must still find C3.
                      m.FindNumBx.Text = "c3"
                      m.FindNumBut.PerformClick()
                      seen.Add(m.Tm.Text & "|" & m.Tn.Text)
                      ' Setting the current cell stands in for a click and must bring A1 back into
                      ' the boxes.
                      m.Grid_M.CurrentCell = m.Grid_M.Rows(0).Cells(1) ' a click on the first row
                      seen.Add(m.Tm.Text & "|" & m.Tn.Text)
                  End Sub,
                  Sub(f)
                      Dim d = CType(f, FindMemNamDlg)
                      ' The partial text "jon" must find Bob Jones, and the first result row is
                      ' then chosen.
                      d.FindNamBx.Text = "jon"
                      d.FndBut.PerformClick()
                      d.Grid_FM.Rows(0).Selected = True
                      d.OKBut.PerformClick()
                  End Sub)
        Assert.Equal({"3|A1|Ann Smith|Age: 30", "B2|Bob Jones|Age: ", "C3|Cy Young", "A1|Ann Smith"}, seen)
    End Sub

    <Fact>
    Public Sub AddNewMember()
        Dim dir = App.Fresh()
        OnMemForm(Sub(m)
                      m.AddNew2.PerformClick()
                      m.Tm.Text = "M7"
                      m.Tn.Text = "Cara Lee"
                      m.Ta1.Text = "9 Lane"
                      m.Tc.Text = "Austin"
                      m.Ts.Text = "TX"
                      m.Tz.Text = "78701"
                      ' A negative points entry is saved as its absolute value, 4.
                      m.Tpt.Text = "-4"
                      m.Tbth.Text = ShortDate(New Date(2001, 2, 3))
                      m.OKBut.PerformClick()
                  End Sub)
        Dim r = Rows(OrgFile(dir), "SELECT * FROM Members_tbl")
        Assert.Equal(1, r.Count)
        Assert.Equal({"M7", "Cara Lee", "Austin", "78701", ShortDate(New Date(2001, 2, 3))},
                     {r(0)("MemNum"), r(0)("MemNam"), r(0)("MemCity"), r(0)("MemZip"), r(0)("MemBirthday")})
        Assert.Equal(4.0, CDbl(r(0)("MemPoints")))
        ' A blank start date is saved as today.
        Assert.Equal(Today, CDate(r(0)("MemStartDat")).Date)
    End Sub

    <Fact>
    Public Sub HeldMemberShownAfterAddFindAndCancelledDelete()
        Dim dir = App.Fresh()
        For Each n In {"M101", "M102", "M103"}
            AddMember(OrgFile(dir), n, "Name " & n, DBNull.Value)
        Next
        Dim seen As New List(Of String)
        OnMemForm(Sub(m)
                      ' Records the number in the box and the member numbers of the grid's
                      ' selected rows, so each entry shows whether the grid follows the member
                      ' being held.
                      Dim shown = Sub() seen.Add(m.Tm.Text & "|" & String.Join(",", m.Grid_M.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value)))
                      m.AddNew2.PerformClick()
                      ' Every box gets the same value; only the number matters here.
                      For Each b In {m.Tm, m.Tn, m.Ta1, m.Tc, m.Ts, m.Tz}
                          b.Text = "M104"
                      Next
                      m.OKBut.PerformClick()
                      shown()
                      m.FindNumBx.Text = "M102"
                      m.FindNumBut.PerformClick()
                      shown()
                      m.Delete2.PerformClick()
                      ' The delete is cancelled in the DelMem dialog, so M102 must stay both shown
                      ' and selected.
                      shown()
                  End Sub, Sub(f) CType(f, DelMem).CanCom.PerformClick())
        Assert.Equal({"M104|M104", "M102|M102", "M102|M102"}, seen)
    End Sub

    ''' <summary>
    ''' Unlike the import tests' helper of the same name, this leaves out the birthday:
    ''' "num:name:points:fee".
    ''' </summary>
    Private Shared Function Members(ByVal dir As String) As String
        Return String.Join(",", Rows(OrgFile(dir), "SELECT MemNum, MemNam, MemPoints, MemFeeBal FROM Members_tbl ORDER BY MemNum").Cast(Of DataRow).
                           Select(Function(r) r(0) & ":" & r(1) & ":" & r(2) & ":" & r(3)))
    End Function


    <Fact>
    Public Sub UpdateMemberMovesItsHorses()
        Dim dir = App.Fresh()
        AddMember(OrgFile(dir), "A1", "Ann Smith", DBNull.Value, "Flash", "Dash")
        AddMember(OrgFile(dir), "B2", "Bob Jones", DBNull.Value, "Echo")
        OnMemForm(Sub(m)
                      ' Changing the number and pressing Update must renumber the member's horses
                      ' as well. The points 12.5 keep their fraction.
                      m.Tm.Text = "A9"
                      m.Tn.Text = "Ann New"
                      m.Tpt.Text = "12.5"
                      m.UpdBut.PerformClick()
                  End Sub)
        Assert.Equal("A9:Ann New:12.5:15,B2:Bob Jones:10:15", Members(dir))
        Assert.Equal("A9:Dash,A9:Flash,B2:Echo", OrgHorses(dir))
    End Sub

    <Fact>
    Public Sub DeleteMemberAndItsHorses()
        Dim dir = App.Fresh()
        AddMember(OrgFile(dir), "A1", "Ann Smith", DBNull.Value, "Flash")
        AddMember(OrgFile(dir), "B2", "Bob Jones", DBNull.Value, "Echo")
        ' Starts true, so the assertion proves the value was actually read as false.
        Dim okBeforeAlt As Boolean = True
        OnMemForm(Sub(m) m.Delete2.PerformClick(),
                  Sub(f)
                      Dim d = CType(f, DelMem)
                      okBeforeAlt = d.OKcom.Enabled
                      ' OK is disabled until ALT is pressed; Mono delivers a lone ALT press as
                      ' Menu combined with the Alt modifier.
                      EntrySteps.KeyDown(d, Keys.Menu Or Keys.Alt) ' a lone ALT press as Mono delivers it
                      d.OKcom.PerformClick()
                  End Sub)
        Assert.False(okBeforeAlt)
        Assert.Equal("B2:Bob Jones:10:15", Members(dir))
        Assert.Equal("B2:Echo", OrgHorses(dir))
    End Sub

    <Fact>
    Public Sub ResetMembershipZeroesPointsAndAddsFeeToBalance()
        Dim dir = App.Fresh()
        ' P_GetOrgData runs on the UI thread and reloads the org data, so the reset uses the new
        ' fee of 40.
        Exec(OrgFile(dir), "UPDATE OrgData_tbl SET OrgMemFee = 40")
        Ui.Run(Sub() P_GetOrgData())
        AddMember(OrgFile(dir), "A1", "Ann Smith", DBNull.Value)
        AddMember(OrgFile(dir), "B2", "Bob Jones", DBNull.Value)
        OnMemForm(Sub(m) m.Reset.PerformClick(),
                  Sub(f)
                      Dim r = CType(f, ResetFrm)
                      r.Check1.Checked = True
                      r.Check3.Checked = True
                      EntrySteps.KeyDown(r, Keys.Menu Or Keys.Alt)
                      r.OKcom.PerformClick()
                  End Sub)
        ' Traced: points are reset to 0, and each fee balance becomes 15 + 40 = 55.
        Assert.Equal("A1:Ann Smith:0:55,B2:Bob Jones:0:55", Members(dir))
    End Sub

    <Fact>
    Public Sub EditMemberHorses()
        Dim dir = App.Fresh()
        AddMember(OrgFile(dir), "A1", "Ann Smith", DBNull.Value, "Flash")
        Dim msgs As New List(Of String)
        OnMemForm(Sub(m) m.EditH.PerformClick(),
                  WhenShown(Of EditHorses)(Sub(h)
                                           ' Each AddNew3 click opens an input box: "Blaze" is
                                           ' added, and "Flash" repeats an existing horse, so an
                                           ' OK message appears instead.
                                           h.AddNew3.PerformClick()
                                           h.AddNew3.PerformClick()
                                           ' Row 1 is Flash because Blaze now sorts ahead of it.
                                           ' The Yes answer confirms the delete.
                                           h.Grid_H.CurrentCell = h.Grid_H.Rows(1).Cells(1) ' a click on Flash (after Blaze)
                                           h.Delete3.PerformClick()
                                           h.DonButt.PerformClick()
                                       End Sub),
                  AnswerInput("Blaze"), AnswerInput("Flash"), Ui.Press("OK", msgs), Ui.Press("Yes", msgs))
        Assert.Equal("A1:Blaze", OrgHorses(dir))
        Assert.StartsWith("Duplicate horse name", msgs(0))
        Assert.StartsWith("Delete horse named Flash from member no. A1", msgs(1))
    End Sub

    ''' <summary>Answers an InputBox with text.</summary>
    Private Shared Function AnswerInput(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   ' Fills the first TextBox found in the input form, then clicks the button whose
                   ' caption is OK.
                   Ui.AllControls(f).OfType(Of TextBox).First().Text = text
                   Ui.Click(f, "OK")
               End Sub
    End Function

    <Fact>
    Public Sub MemberEntryChecksAndDemoLimit()
        Dim dir = App.Fresh()
        ' Fifteen members exist before the form opens, numbered M01 to M15.
        For i = 1 To 15
            AddMember(OrgFile(dir), "M" & Format(i, "00"), "Member " & i, DBNull.Value)
        Next
        Dim errs As New List(Of String)
        Dim msgs As New List(Of String)
        OnMemForm(Sub(m)
                      m.AddNew2.PerformClick()
                      ' Each attempt sets one box, presses OK, and joins the error texts of six
                      ' boxes. The expected list holds exactly one message per attempt.
                      Dim tryOk = Sub(box As TextBox, text As String)
                                      box.Text = text
                                      m.OKBut.PerformClick()
                                      errs.Add(String.Join("", {m.Tm, m.Tn, m.Tc, m.Tpt, m.Tdat, m.Tbth}.Select(Function(b) m.ErrorProvider8.GetError(b))))
                                  End Sub
                      m.Ta1.Text = "1 Road"
                      m.Ts.Text = "TX"
                      m.Tz.Text = "75001"
                      m.Tc.Text = "Town"
                      ' Traced: "m01" clashes with M01, 17 characters is too long, and M16 then
                      ' fails on the blank name. Next come the blank city, "ten" points, the bad
                      ' birthday, and the start date "soon". The last attempt saves with no error.
                      tryOk(m.Tm, "m01")
                      tryOk(m.Tm, "M1234567890123456")
                      tryOk(m.Tm, "M16")
                      m.Tn.Text = "Sixteen"
                      tryOk(m.Tc, "")
                      m.Tpt.Text = "ten"
                      tryOk(m.Tc, "Town")
                      m.Tbth.Text = "31/31/2000"
                      tryOk(m.Tpt, "10")
                      m.Tdat.Text = "soon"
                      tryOk(m.Tbth, "")
                      tryOk(m.Tdat, ShortDate(Today))
                      ' A further AddNew is refused with "Demo Limit Reached", and the count stays
                      ' at 16 rows, which is the 15 seeded members plus M16.
                      m.AddNew2.PerformClick()
                  End Sub, Ui.Press("OK", msgs))
        Assert.Equal({"Member number already exsists", "Entry is blank or too long", "Entry is blank or too long",
                      "Entry is blank or too long", "Entry is not numeric", "Entry is not a date", "Entry is not a date", ""}, errs)
        Assert.Equal(16, Rows(OrgFile(dir), "SELECT * FROM Members_tbl").Count)
        Assert.Equal({"Demo Limit Reached"}, msgs)
    End Sub
End Class
