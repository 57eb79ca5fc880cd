Imports System.IO
Imports GARVEBEX

''' <summary>
''' Helpers for the scoring and checkout tests: a show with entries added through the Main window,
''' the org's points and payout set, and the user's steps in the MOS, End Class and report dialogs.
''' </summary>
Friend Module ScoringSteps
    ''' <summary>
    ''' A fresh program folder and new show with the given entries, each "exhibitor/class" or
    ''' "exhibitor/class/member" (added through Add, Enter in the number box and OK). Members
    ''' named by entries are put in the org file first. Returns the program folder.
    ''' </summary>
    Function ShowWith(ByVal ParamArray entries() As String) As String
        Dim dir = App.Fresh()
        For Each m In entries.Select(Function(s) s.Split("/"c)).Where(Function(p) p.Length > 2).Select(Function(p) p(2)).Distinct()
            Exec(Org, "INSERT INTO Members_tbl (MemNum, MemNam, MemPoints) VALUES (?, ?, 0)", m, "Member " & m)
        Next
        App.NewShow(dir)
        Ui.Run(Sub()
                   For Each s In entries
                       Dim p = s.Split("/"c)
                       With App.MainForm
                           .AddButt.PerformClick()
                           .Txt1.Text = p(0)
                           Raise(.Txt1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                           .Txt2.Text = "Horse" & p(0)
                           .Txt3.Text = "Rider" & p(0)
                           .Txt5.Text = p(1)
                           .Txt6.Text = If(p.Length > 2, p(2), "")
                           .Txt8.Text = "Owner" & p(0)
                           .Txt9.Text = "OH"
                           .OKBut.PerformClick()
                       End With
                   Next
               End Sub)
        Return dir
    End Function

    ''' <summary>
    ''' Raises a control's key event as a typed key does (SendKeys reaches no window under Xvfb).
    ''' </summary>
    Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        c.Focus()
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ReadOnly Property Org As String
        Get
            Return pBELTADORPath & "BELTADOR ns.org"
        End Get
    End Property

    ''' <summary>Runs SQL with ? parameters on a data file (the show or the org).</summary>
    Sub Exec(ByVal file As String, ByVal sql As String, ByVal ParamArray args() As Object)
        Using cn As Common.DbConnection = P_GetOleDBConn(file, M), cmd = cn.CreateCommand()
            cmd.CommandText = sql
            For Each a In args
                Dim p = cmd.CreateParameter()
                p.Value = a
                cmd.Parameters.Add(p)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Function Rows(ByVal file As String, ByVal sql As String) As DataRowCollection
        ' Read row by row: DataTable.Load would merge rows sharing a key column.
        Dim t As New DataTable
        Using cn As Common.DbConnection = P_GetOleDBConn(file, M), cmd = cn.CreateCommand()
            cmd.CommandText = sql
            Using rd = cmd.ExecuteReader()
                For i = 0 To rd.FieldCount - 1
                    t.Columns.Add(rd.GetName(i), GetType(Object))
                Next
                While rd.Read()
                    Dim v(rd.FieldCount - 1) As Object
                    rd.GetValues(v)
                    t.Rows.Add(v)
                End While
            End Using
        End Using
        Return t.Rows
    End Function

    ''' <summary>Place of each entry of a class, by exhibitor number (0 for none).</summary>
    Function Places(ByVal cls As Integer) As Dictionary(Of String, Integer)
        Return Rows(pCurShowName, "SELECT ShowExhNo, Place FROM Entries_tbl WHERE ClassNo = " & cls).Cast(Of DataRow) _
            .ToDictionary(Function(r) CStr(r("ShowExhNo")), Function(r) If(IsDBNull(r("Place")), 0, CInt(r("Place"))))
    End Function

    ''' <summary>Sets one org table column (Points_tbl X n or PaySch_tbl P n) for places 1, 2, ...</summary>
    Sub Schedule(ByVal table As String, ByVal col As String, ByVal ParamArray values() As Double)
        For i = 0 To values.Length - 1
            Exec(Org, "UPDATE " & table & " SET " & col & " = ? WHERE Place = ?", values(i), i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Edit > MOS Calculation: picks the class, puts the judges' orders in the grid as a drop does
    ''' (grid(place, judge)), calculates to calTo places and closes. Returns the winner list.
    ''' </summary>
    Function RunMos(ByVal cls As Integer, ByVal grid(,) As String, ByVal calTo As Integer) As List(Of String)
        Dim won As New List(Of String)
        pCalToVal = calTo
        Ui.Answer(Sub(f)
                      Dim m = CType(f, MOS)
                      m.ClssLst2.SelectedIndex = CType(m.ClssLst2.DataSource, DataTable).Rows.Cast(Of DataRow).ToList().FindIndex(Function(r) CInt(r("ClassNo")) = cls)
                      For r = 0 To grid.GetUpperBound(0)
                          For j = 0 To 2
                              m.Grid_MOS.Rows(r).Cells(j + 1).Value = grid(r, j)
                          Next
                      Next
                      m.OkCalBut.PerformClick()
                      won.AddRange(m.WinLstBx.Items.Cast(Of String).Select(Function(s) s.Trim()).Where(Function(s) s <> ""))
                      m.OkCalBut.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.MOSButt.PerformClick())
        Return won
    End Function

    ''' <summary>
    ''' Tools > End Class for one class: Alt to enable the button, End. With further handlers (they
    ''' answer what the ending opens) the preview of the log is on, else off.
    ''' </summary>
    Sub EndCls(ByVal cls As Integer, ByVal ParamArray more() As Action(Of Form))
        Ui.Answer(Sub(f)
                      Dim ec = CType(f, EndClass)
                      ec.PreLog.Checked = more.Length > 0
                      ec.EndClssLst.SelectedIndex = CType(ec.EndClssLst.DataSource, DataTable).Rows.Cast(Of DataRow).ToList().FindIndex(Function(r) CInt(r("ClassNo")) = cls)
                      Raise(ec, "OnKeyDown", New KeyEventArgs(Keys.Menu Or Keys.Alt))
                      Later(ec, Sub() ec.EndClss.PerformClick())
                  End Sub)
        Ui.Answer(more)
        Ui.Run(Sub() App.MainForm.EndClassMenuItem.PerformClick())
    End Sub

    ''' <summary>A handler for the report viewer: collects the report's texts and closes it.</summary>
    Function Viewer(ByVal texts As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   texts.AddRange(ReportTexts(CType(f, Rpt_Viewer).PrintViewer1.Document))
                   f.Close()
               End Sub
    End Function

    ''' <summary>
    ''' The texts a report draws, page by page: the report document keeps each page as drawing
    ''' steps, and each text step holds its string.
    ''' </summary>
    Function ReportTexts(ByVal doc As Object) As List(Of String)
        Dim all = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim l As New List(Of String)
        For Each pg In CType(doc.GetType().GetField("pages", all).GetValue(doc), IEnumerable)
            For Each d As [Delegate] In CType(pg.GetType().GetField("Items", all).GetValue(pg), IEnumerable)
                If d.Target Is Nothing Then Continue For
                For Each fi In d.Target.GetType().GetFields(all).Where(Function(x) x.FieldType Is GetType(String))
                    Dim s = CStr(fi.GetValue(d.Target))
                    If s <> "" Then l.Add(s)
                Next
            Next
        Next
        Return l
    End Function
    ''' <summary>
    ''' Runs act after the current answer returns, inside the dialog's own loop: a dialog that act
    ''' opens can then be answered (the answering timer does not fire while an answer runs).
    ''' </summary>
    Sub Later(ByVal f As Form, ByVal act As Action)
        f.BeginInvoke(act)
    End Sub

    ''' <summary>Types text into a grid cell as the user does: the cell, edit, type, leave.</summary>
    Sub TypeCell(ByVal g As DataGridView, ByVal exh As String, ByVal col As String, ByVal text As String)
        Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells("ShowExhNo").Value) = exh)
        g.CurrentCell = r.Cells(col)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.CurrentCell = r.Cells("ShowExhNo")
    End Sub

    ''' <summary>Sets the places (exhibitor, place pairs) of a class straight into the show file.</summary>
    Sub SetPlaces(ByVal cls As Integer, ByVal ParamArray exhPlace() As Object)
        For i = 0 To exhPlace.Length - 1 Step 2
            Exec(pCurShowName, "UPDATE Entries_tbl SET Place = ? WHERE ShowExhNo = ? AND ClassNo = ?", exhPlace(i + 1), exhPlace(i), cls)
        Next
    End Sub

    ''' <summary>A class's fee, multipliers and timed flag, as Edit Classes saves them.</summary>
    Sub SetClass(ByVal cls As Integer, ByVal fee As Decimal, Optional ByVal multi As Double = 1, Optional ByVal payMulti As Double = 1, Optional ByVal timed As Boolean = False)
        Exec(pCurShowName, "UPDATE Class_tbl SET ClassFee = ?, ClassMulti = ?, ClassPayMulti = ?, ClassIsTimed = ? WHERE ClassNo = ?", fee, multi, payMulti, timed, cls)
    End Sub

    ''' <summary>Payout mode, minimum entries and its multiplier, as Payout setup saves them.</summary>
    Sub SetPayRule(ByVal percent As Boolean, ByVal cutOff As Integer, ByVal minMulti As Double)
        Exec(Org, "UPDATE OrgData_tbl SET IsPrcnt = ?, CutOff = ?, MinMultiP = ?", percent, cutOff, minMulti)
        Ui.Run(Sub() P_GetOrgData())
    End Sub

    Function Col(ByVal file As String, ByVal sql As String) As String
        Return String.Join(" ", Rows(file, sql).Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) Convert.ToString(v)))))
    End Function
End Module

<Collection("UI")>
Public Class ScoringTests
    <Fact>
    Public Sub MosCalculationPlacesClass()
        Dim dir = ShowWith("11/1", "12/1", "13/1")
        ' Judges A and B put 11 first, C puts 12 first.
        Dim won = RunMos(1, {{"11", "11", "12"}, {"12", "12", "11"}}, 2)
        Assert.Equal({"1 - 11", "2 - 12"}, won)
        Dim p = Places(1)
        Assert.Equal(1, p("11")) : Assert.Equal(2, p("12")) : Assert.Equal(0, p("13"))
        Dim h = Rows(pCurShowName, "SELECT MosRsltExhNo, Jud1, Jud2, Jud3 FROM MosRsltHist_tbl WHERE MosRsltClass = 1 ORDER BY MosRsltExhNo")
        Assert.Equal("11:1,1,2 12:2,2,1", String.Join(" ", h.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1) & "," & r(2) & "," & r(3))))
        Assert.Single(Directory.GetFiles(dir, "*Class 1 MOS Log*", SearchOption.AllDirectories))
    End Sub
    <Fact>
    Public Sub MosTiedMediansAreAllCandidates()
        ShowWith("11/1", "12/1", "13/1", "14/1")
        ' 11 and 12 both rank 1,2,3 and 13 ranks 1,2,-: all three tie on the median. 11 beats 12
        ' head to head (identical tie), 12 beats 13 (similar tie).
        Assert.Equal({"1 - 11", "2 - 12", "3 - 13"}, RunMos(1, {{"11", "12", "13"}, {"12", "13", "11"}, {"14", "11", "12"}}, 3))
        ' Again to 2 places: 11 (1,2,-) and 12 (2,2,-) tie on the median in both rows; the better
        ' best rank wins. The earlier third place is cleared.
        Assert.Equal({"1 - 11", "2 - 12"}, RunMos(1, {{"11", "13", "14"}, {"12", "12", "11"}}, 2))
        Dim p = Places(1)
        Assert.Equal({1, 2, 0, 0}, {p("11"), p("12"), p("13"), p("14")})
    End Sub

    <Fact>
    Public Sub JudgeRotationChangesParadoxOrder()
        ShowWith("11/1", "12/1", "13/1")
        Dim first As New Dictionary(Of String, String) From {{"A", "11"}, {"B", "12"}, {"C", "13"}}
        Dim order = Function() Enumerable.Range(1, 3).Select(Function(i) i & " - " & first(pJD(i))).ToArray()
        ' Each judge ranks all three, in a cycle: no majority, so the places follow the judge order.
        Dim cycle = {{"11", "12", "13"}, {"12", "13", "11"}, {"13", "11", "12"}}
        Ui.Run(Sub() App.MainForm.RotatJudgMenuItem.PerformClick())
        Try
            Assert.True(pDoJudgeRot)
            Dim was = order()
            Assert.Equal(was, RunMos(1, cycle, 3))
            ' Closing after a calculation moved each judge up one slot.
            Dim now = order()
            Assert.Equal({was(1).Substring(4), was(2).Substring(4), was(0).Substring(4)}, now.Select(Function(s) s.Substring(4)))
            Assert.Equal(now, RunMos(1, cycle, 3))
        Finally
            Ui.Run(Sub() App.MainForm.RotatJudgMenuItem.PerformClick())
        End Try
        Assert.False(pDoJudgeRot)
    End Sub

    <Fact>
    Public Sub PrintMosWorksheet()
        ShowWith("11/1", "12/1", "13/2")
        Dim texts As New List(Of String)
        pScorSkipPP = False
        Ui.Answer(Sub(f)
                      Dim m = CType(f, MOS)
                      m.ClssLst2.SelectedIndex = 0
                      Later(f, Sub()
                                   m.MOSwrksht.PerformClick()
                                   m.CanButt.PerformClick()
                               End Sub)
                  End Sub, Viewer(texts))
        Ui.Run(Sub() App.MainForm.MOSButt.PerformClick())
        ' A blank worksheet for the class: a numbered line per entry (2 in class 1).
        Assert.Contains("MOS Worksheet", texts)
        Assert.Equal("2", texts(texts.IndexOf("Total Entries:") + 1))
        Assert.Empty(Rows(pCurShowName, "SELECT * FROM ScrSht2Prnt_tbl"))
    End Sub

    <Fact>
    Public Sub EnterPlacingsAndTimes()
        ShowWith("11/1", "12/1", "21/2", "22/2", "23/2", "24/2")
        SetClass(2, 0, timed:=True)
        pWnersSorted = False
        Dim heads As String = ""
        Ui.Answer(Sub(f)
                      Dim w = CType(f, EditWinners)
                      w.ClssLst.SelectedIndex = 0
                      TypeCell(w.Grid_3, "11", "Place", "2")
                      TypeCell(w.Grid_3, "12", "Place", "1")
                      w.ClssLst.SelectedIndex = 1
                      heads = String.Join("|", w.Grid_3.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText & " " & c.Width))
                      TypeCell(w.Grid_3, "21", "EvntTime", "01:05.500")
                      TypeCell(w.Grid_3, "22", "EvntTime", "01:02.000")
                      TypeCell(w.Grid_3, "23", "EvntTime", "01:02.000")
                      TypeCell(w.Grid_3, "24", "EvntTime", "59:59.999")
                      w.DoneBut.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.WinnersButt.PerformClick())
        ' The other class keeps the grid's headings, widths and hidden ClassNo.
        Assert.Equal("Exh. No. 68|Exhibitor Name 164|Time 68", heads)
        Assert.Equal("11:2 12:1", Col(pCurShowName, "SELECT ShowExhNo, Place FROM Entries_tbl WHERE ClassNo = 1 ORDER BY ShowExhNo"))
        ' Timed: ranked by time, equal times share a place, the next time takes the next place.
        Assert.Equal("21:01:05.500:2 22:01:02.000:1 23:01:02.000:1 24:59:59.999:3",
                     Col(pCurShowName, "SELECT ShowExhNo, EvntTime, Place FROM Entries_tbl WHERE ClassNo = 2 ORDER BY ShowExhNo"))
    End Sub

    <Fact>
    Public Sub OneEntryClassKeepsItsPlaceAndTime()
        ShowWith("11/1", "21/2")
        SetClass(2, 0, timed:=True)
        pWnersSorted = False
        Ui.Answer(Sub(f)
                      Dim w = CType(f, EditWinners)
                      w.ClssLst.SelectedIndex = 0
                      TypeCell(w.Grid_3, "11", "Place", "1")
                      w.ClssLst.SelectedIndex = 1
                      TypeCell(w.Grid_3, "21", "EvntTime", "46")
                      w.DoneBut.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.WinnersButt.PerformClick())
        Assert.Equal("11:1: 21:1:00:46.000", Col(pCurShowName, "SELECT ShowExhNo, Place, EvntTime FROM Entries_tbl ORDER BY ShowExhNo"))
    End Sub

    <Fact>
    Public Sub TimedClassKeepsExhibitorsInView()
        ShowWith("11/1", "12/1", "13/1")
        SetClass(1, 0, timed:=True)
        pWnersSorted = False
        Dim offset As Integer = -1
        Ui.Answer(Sub(f)
                      Dim w = CType(f, EditWinners)
                      w.Grid_3.CurrentCell = w.Grid_3.Rows(0).Cells("EvntTime")
                      For Each t In {"46", "47"}
                          w.Grid_3.BeginEdit(True)
                          w.Grid_3.EditingControl.Text = t
                          Ui.Key(w, Keys.Enter)
                      Next
                      offset = w.Grid_3.HorizontalScrollingOffset
                      w.DoneBut.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.WinnersButt.PerformClick())
        Assert.Equal(0, offset)
        Assert.Equal("11:00:46.000 12:00:47.000 13:", Col(pCurShowName, "SELECT ShowExhNo, EvntTime FROM Entries_tbl ORDER BY ShowExhNo"))
    End Sub

    <Fact>
    Public Sub TabAfterATimeStoresItAndMovesOn()
        ShowWith("11/1", "12/1")
        SetClass(1, 0, timed:=True)
        pWnersSorted = False
        Dim seen As New List(Of String)
        Ui.Answer(Sub(f)
                      Dim w = CType(f, EditWinners)
                      For Each t In {"1.01.5", "0.58.4"}
                          w.Grid_3.CurrentCell = w.Grid_3.Rows(seen.Count).Cells("EvntTime")
                          w.Grid_3.BeginEdit(True)
                          w.Grid_3.EditingControl.Text = t
                          Ui.Key(w, Keys.Tab)
                          seen.Add(w.Grid_3.IsCurrentCellInEditMode & " " & w.Grid_3.ContainsFocus & " " & w.Grid_3.CurrentCell.OwningColumn.Name & w.Grid_3.CurrentCellAddress.Y)
                      Next
                      w.DoneBut.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.WinnersButt.PerformClick())
        ' Tab goes on to the next row's first cell; from the last row, out of the grid.
        Assert.Equal({"False True ShowExhNo1", "False False EvntTime1"}, seen)
        Assert.Equal("11:01:01.500 12:00:58.400", Col(pCurShowName, "SELECT ShowExhNo, EvntTime FROM Entries_tbl ORDER BY ShowExhNo"))
    End Sub

    <Fact>
    Public Sub TimesTypedInSecondsRankAndPayInTimeOrder()
        ShowWith("21/2", "22/2", "23/2", "24/2", "25/2")
        SetClass(2, 10, timed:=True)
        Schedule("PaySch_tbl", "P5", 30, 20, 10, 5, 1)
        SetPayRule(False, 0, 1)
        ' Sorted by results (class 1, which the dialog loads first, has no entries): a time typed
        ' with Enter leaves the rows in place until the class is loaded again.
        pWnersSorted = True
        Dim order As New List(Of String)
        For Each t In {"46", ""}
            Ui.Answer(Sub(f)
                          Dim w = CType(f, EditWinners)
                          If t <> "" Then
                              w.Grid_3.CurrentCell = w.Grid_3.Rows(2).Cells("EvntTime")
                              w.Grid_3.BeginEdit(True)
                              w.Grid_3.EditingControl.Text = t
                              Ui.Key(w, Keys.Enter)
                          End If
                          order.Add(String.Join(" ", w.Grid_3.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ShowExhNo").Value)))
                          w.DoneBut.PerformClick()
                      End Sub)
            Ui.Run(Sub() App.MainForm.WinnersButt.PerformClick())
        Next
        Assert.Equal({"21 22 23 24 25", "21 22 24 25 23"}, order)
        pWnersSorted = False
        Ui.Answer(Sub(f)
                      Dim w = CType(f, EditWinners)
                      w.ClssLst.SelectedIndex = 0
                      For Each t In {"21 58.40", "22 65.23", "23 9.87", "24 58.40", "25 61.5"}
                          TypeCell(w.Grid_3, t.Split(" "c)(0), "EvntTime", t.Split(" "c)(1))
                      Next
                      w.DoneBut.PerformClick()
                  End Sub)
        Ui.Run(Sub()
                   App.MainForm.SecHundrethMenuItem.PerformClick()
                   App.MainForm.WinnersButt.PerformClick()
                   App.MainForm.MinSecHundrethMenuItem.PerformClick()
               End Sub)
        Assert.Equal("23:00:09.870:1 21:00:58.400:2 24:00:58.400:2 25:01:01.500:3 22:01:05.230:4",
                     Col(pCurShowName, "SELECT ShowExhNo, EvntTime, Place FROM Entries_tbl ORDER BY Place, ShowExhNo"))
        EndCls(2)
        Assert.Equal("23:30 21:20 24:20 25:10 22:5", Col(pCurShowName, "SELECT PYExhNo, PYAmt FROM Payout_tbl ORDER BY PYPlace, PYExhNo"))
    End Sub

    <Fact>
    Public Sub EndClassAwardsPointsAndPayouts()
        Dim dir = ShowWith("31/3/M1", "32/3/M2", "33/3")
        Exec(Org, "UPDATE Members_tbl SET MemPoints = 5 WHERE MemNum = 'M1'")
        Schedule("Points_tbl", "X3", 10, 6, 3)
        Schedule("PaySch_tbl", "P3", 50, 30, 20)
        SetPayRule(False, 0, 1)
        SetClass(3, 20, 1.5, 2)
        SetPlaces(3, "31", 1, "32", 2, "33", 3)
        EndCls(3)
        Assert.Equal("31:15 32:9 33:4.5", Col(pCurShowName, "SELECT ShowExhNo, ShowPoints FROM Entries_tbl WHERE ClassNo = 3 ORDER BY ShowExhNo"))
        Assert.Equal("M1:20 M2:9", Col(Org, "SELECT MemNum, MemPoints FROM Members_tbl ORDER BY MemNum"))
        Assert.Equal("31:1:100 32:2:60 33:3:40", Col(pCurShowName, "SELECT PYExhNo, PYPlace, PYAmt FROM Payout_tbl WHERE PYClassNo = 3 ORDER BY PYPlace"))
        Assert.Equal("1", Col(pCurShowName, "SELECT ClassEnded FROM Class_tbl WHERE ClassNo = 3").Replace("True", "1"))
        Dim log = Directory.GetFiles(dir, "*Class 3 Log*", SearchOption.AllDirectories)
        Assert.Contains("Payout = 100", File.ReadAllText(log.Single()))
        Ui.Run(Sub() Assert.Equal("Class 3 has Ended", App.MainForm.LastActionNote.Text))
    End Sub

    <Fact>
    Public Sub EndClassWithPreviewOpensTheLogThenAsks()
        Dim dir = ShowWith("31/3/M1", "32/3")
        Schedule("Points_tbl", "X2", 10, 6)
        Schedule("PaySch_tbl", "P2", 50, 30)
        SetPayRule(False, 0, 1)
        SetClass(3, 20)
        SetPlaces(3, "31", 1, "32", 2)
        App.FakeOpener()
        Dim asked As New List(Of String)
        EndCls(3, Ui.Press("Yes", asked))
        Assert.Equal(Directory.GetFiles(dir, "*Class 3 Log*", SearchOption.AllDirectories).Single(), App.Opened())
        Assert.Equal({"Make results permanent ?"}, asked)
        Assert.Equal("M1:10", Col(Org, "SELECT MemNum, MemPoints FROM Members_tbl"))
        Assert.Equal("31:50 32:30", Col(pCurShowName, "SELECT PYExhNo, PYAmt FROM Payout_tbl WHERE PYClassNo = 3 ORDER BY PYPlace"))
    End Sub

    <Fact>
    Public Sub EndClassPayoutPercentDollarAndMinimumEntries()
        ShowWith("41/4/M1", "42/4", "43/4", "51/5/M1", "52/5", "53/5")
        Schedule("Points_tbl", "X3", 3.333, 2, 1)
        ' Percent of the class fee, classes under 5 entries paid at half.
        Schedule("PaySch_tbl", "P3", 0.5, 0.333, 0.2)
        SetPayRule(True, 5, 0.5)
        SetClass(4, 25, 1.5, 1)
        SetPlaces(4, "41", 1, "42", 2, "43", 3)
        EndCls(4)
        Assert.Equal("1:6.25 2:4.16 3:2.5", Col(pCurShowName, "SELECT PYPlace, PYAmt FROM Payout_tbl WHERE PYClassNo = 4 ORDER BY PYPlace"))
        ' Dollars, times the pay multiplier; 3 entries is not under a minimum of 3.
        Schedule("PaySch_tbl", "P3", 40, 25, 10)
        SetPayRule(False, 3, 0.5)
        SetClass(5, 25, 1, 1.5)
        SetPlaces(5, "51", 1, "52", 2, "53", 3)
        EndCls(5)
        Assert.Equal("1:60 2:37.5 3:15", Col(pCurShowName, "SELECT PYPlace, PYAmt FROM Payout_tbl WHERE PYClassNo = 5 ORDER BY PYPlace"))
        ' Points: 3.333 x 1.5 rounds to 5, then 3.333 x 1 in class 5; both go to the member.
        Assert.Equal("41:5 51:3.33", Col(pCurShowName, "SELECT ShowExhNo, ShowPoints FROM Entries_tbl WHERE Place = 1 ORDER BY ShowExhNo"))
        Assert.Equal("M1:8.33", Col(Org, "SELECT MemNum, MemPoints FROM Members_tbl"))
    End Sub

    <Fact>
    Public Sub EndTimedClassRanksByTimeAndZeroesDQ()
        ShowWith("21/2", "22/2", "23/2", "24/2")
        SetClass(2, 10, timed:=True)
        Schedule("Points_tbl", "X4", 8, 4, 2, 1)
        Schedule("PaySch_tbl", "P4", 30, 20, 10, 5)
        SetPayRule(False, 0, 1)
        Exec(pCurShowName, "UPDATE Entries_tbl SET EvntTime = ? WHERE ShowExhNo = '21'", "01:05.500")
        Exec(pCurShowName, "UPDATE Entries_tbl SET EvntTime = ? WHERE ShowExhNo IN ('22', '23')", "01:02.000")
        ' A missing time: the class cannot be ended (Alt does not enable the button).
        Dim blocked As Boolean
        Ui.Answer(Sub(f)
                      Dim ec = CType(f, EndClass)
                      Raise(ec, "OnKeyDown", New KeyEventArgs(Keys.Menu Or Keys.Alt))
                      blocked = ec.TimeWarn.Visible And Not ec.EndClss.Enabled
                      ec.CanBut.PerformClick()
                  End Sub)
        Ui.Run(Sub() App.MainForm.EndClassMenuItem.PerformClick())
        Assert.True(blocked)
        Exec(pCurShowName, "UPDATE Entries_tbl SET EvntTime = ? WHERE ShowExhNo = '24'", "59:59.999")
        EndCls(2)
        ' Equal times share first; the disqualified time is placed last with no points or pay.
        Assert.Equal("21:2:4 22:1:8 23:1:8 24:3:0", Col(pCurShowName, "SELECT ShowExhNo, Place, ShowPoints FROM Entries_tbl ORDER BY ShowExhNo"))
        Assert.Equal("21:20 22:30 23:30 24:0", Col(pCurShowName, "SELECT PYExhNo, PYAmt FROM Payout_tbl ORDER BY PYExhNo"))
    End Sub

    <Fact>
    Public Sub PrintScoreSheet()
        ShowWith("11/1", "12/1", "21/2")
        Dim texts As New List(Of String)
        Ui.Answer(Sub(f)
                      Dim s = CType(f, ScoreSht)
                      s.SkpPP.Checked = False
                      s.LabelClickEventProc(s.Controls.OfType(Of Label).First(Function(l) l.Name = "1"), EventArgs.Empty)
                      s.OKbut.PerformClick()
                  End Sub, Viewer(texts), Sub(f) CType(f, ScoreSht).DoneBut.PerformClick())
        Ui.Run(Sub() App.MainForm.ScoreButt.PerformClick())
        Assert.Contains("Horse11", texts) : Assert.Contains("Rider12", texts) : Assert.DoesNotContain("Horse21", texts)
        Ui.Run(Sub() Assert.Equal("1", App.MainForm.LstScrPrnt.Text))
        Assert.Empty(Rows(pCurShowName, "SELECT * FROM ScrSht2Prnt_tbl"))
    End Sub
End Class
