Imports System.Drawing
Imports System.Globalization
Imports GARVEBEX
Imports Rpt = dbAutoTrack.DataReports.Design.dbATReport

''' <summary>
''' The reports (Reports button > PrnOp option > OK, or their menu items), each read back from the
''' viewer's document as lines of text: the texts drawn at one height of one page, left to right,
''' joined by " | ".
''' </summary>
<Collection("UI")>
Public Class ReportsTests
    ' Three classes (1 and 2 ended, 3 open), three exhibitors; class 1 places 102, 103, 101 (5, 3, 1
    ' points), class 2 places 101, 102 (5, 2). Fees: 3 x 10 + 2 x 15 + 1 x 20 = 80 class fees,
    ' 2 x 40 (two equal charges) + 3 x 8 = 104 grounds fees; payouts 25 + 15 + 30 + 10 = 80.
    Private Const ShowSeed As String = "
UPDATE ShowData_tbl SET ShoName = 'Spring Classic', ShoCity = 'Ocala', ShoState = 'FL', TotClassUsed = 5;
UPDATE Class_tbl SET ClassName = 'Western Pleasure', ClassDiv = 1, ClassFee = 10, ClassEnded = 1 WHERE ClassNo = 1;
UPDATE Class_tbl SET ClassName = 'Barrel Race', ClassDiv = 2, ClassFee = 15, ClassIsTimed = 1, ClassEnded = 1 WHERE ClassNo = 2;
UPDATE Class_tbl SET ClassName = 'Halter', ClassDiv = 1, ClassFee = 20 WHERE ClassNo = 3;
UPDATE DivNams_tbl SET DivNam = 'Western' WHERE DivID = 1;
UPDATE DivNams_tbl SET DivNam = 'Speed' WHERE DivID = 2;
INSERT INTO Entries_tbl (ShowExhNo, ShowExhNam, ClassNo, HorseName, MemberNumber, Place, OwnerName, OwnerState, ShowPoints, EvntTime) VALUES
 ('101', 'Ann Avery', 1, 'Blaze', 'M1', 3, 'Avery Farm', 'FL', 1, NULL),
 ('102', 'Bob Brown', 1, 'Comet', 'M2', 1, 'Brown Stables', 'GA', 5, NULL),
 ('103', 'Cy Cole', 1, 'Dusty', NULL, 2, 'Cole Ranch', 'TX', 3, NULL),
 ('101', 'Ann Avery', 2, 'Blaze', 'M1', 1, 'Avery Farm', 'FL', 5, '16.20'),
 ('102', 'Bob Brown', 2, 'Comet', 'M2', 2, 'Brown Stables', 'GA', 2, '17.50'),
 ('102', 'Bob Brown', 3, 'Comet', 'M2', 0, 'Brown Stables', 'GA', 0, NULL);
INSERT INTO Payout_tbl VALUES (1, '102', 'Bob Brown', 1, 25, 'Comet'), (1, '103', 'Cy Cole', 2, 15, 'Dusty'),
 (2, '101', 'Ann Avery', 1, 30, 'Blaze'), (2, '102', 'Bob Brown', 2, 10, 'Comet');
UPDATE FeeNams_tbl SET FeeDesc = 'Stall', FeeAmt = 40 WHERE FeeID = 1;
UPDATE FeeNams_tbl SET FeeDesc = 'Shavings', FeeAmt = 8 WHERE FeeID = 2;
INSERT INTO Fees_tbl (FeeQty, FeeExhNum, FeeID, FeePaid) VALUES (1, '101', 1, 1), (1, '101', 1, 1), (3, '102', 2, 0);
INSERT INTO CanClass_tbl VALUES ('103', 'Cy Cole', 2, 1, '2024-05-04 09:30:00', 0), ('103', 'Cy Cole', 3, 0, '2024-05-04 09:40:00', 0);
INSERT INTO MosRsltHist_tbl VALUES (1, '102', 1, 1, 2), (1, '103', 2, 3, 1), (1, '101', 3, 2, 0);"

    ' Members aged 12 (M1 'Ann B. Avery', 25 points), 30 (M2, 10 points) and 16 (M3, 40 points) today.
    Private Shared Function OrgSeed() As String
        ' bd quotes a birthday y years and one extra month before today, so the member passed the
        ' y-th birthday a month ago and the printed age is exactly y on any run date. Invariant
        ' culture keeps the M/d/yyyy slashes whatever the machine's locale is. Example: bd(12)
        ' gives an age of 12.
        Dim bd = Function(y As Integer) "'" & Date.Today.AddYears(-y).AddMonths(-1).ToString("M/d/yyyy", CultureInfo.InvariantCulture) & "'"
        ' Members M1 to M3 go into the organisation template together with three horse rows, two
        ' under M1 and one under M2, which the roster and profile tests read back grouped under
        ' their owners.
        Return "
INSERT INTO Members_tbl (MemNum, MemNam, MemAdd_1, MemCity, MemState, MemZip, MemPoints, MemStartDat, MemBirthday) VALUES
 ('M1', 'Ann B. Avery', '1 Oak Rd', 'Ocala', 'FL', '34470', 25, '2020-01-15 00:00:00', " & bd(12) & "),
 ('M2', 'Bob Brown', '2 Elm St', 'Macon', 'GA', '31201', 10, '2019-03-01 00:00:00', " & bd(30) & "),
 ('M3', 'Cara Dunn', '3 Pine Ln', 'Tyler', 'TX', '75701', 40, '2021-06-10 00:00:00', " & bd(16) & ");
INSERT INTO Horses_tbl VALUES ('M1', 'Blaze'), ('M1', 'Sparky'), ('M2', 'Comet');"
    End Function

    <Fact>
    Public Sub EndOfShow()
        ' A show made from an unseeded folder has no entries, yet the End of Show viewer still
        ' opens and draws its totals block.
        App.NewShow(App.Fresh())
        Assert.Contains(RunReport(1), Function(l) l.Contains("Total horses shown in this show:"))   ' no entries yet
        ' The seeded show replaces the empty one, and its class 3 is left not ended.
        NewSeededShow()
        Dim warned As Boolean
        ' The pick callback runs inside PrnOp after option 1 is chosen and before OK, so it
        ' samples Label2 while the dialog is live.
        Dim got = RunReport(1, Sub(p) warned = p.Label2.Visible)
        Assert.True(warned)   ' class 3 is still open
        ' Total Sales 184 is 80 class fees plus 104 grounds fees, and minus 80 payouts that leaves
        ' the Balance of 104. The average 1.20 is the six seeded entries over TotClassUsed = 5
        ' classes.
        Has(got, "Total entries on this report: | 5 | Total Sales: | 184", "Total horses shown in this show: | 3 | Total Pay Outs: | 80",
            "Number of classes for this show: | 5 | Balance: | 104", "Average per class: | 1.20")
        ' Each popularity row ends with rank and entry count: class 1 has 3 entries, class 2 has
        ' 2, class 3 has 1.
        InOrder(got, ": 1 | 3", ": 2 | 2", ": 3 | 1")                                          ' most popular classes
        ' High points add ShowPoints per exhibitor: 102 has 5 + 2 = 7, 101 has 1 + 5 = 6, and 103
        ' has 3.
        InOrder(got, "7 | 102 | Bob Brown", "6 | 101 | Ann Avery", "3 | 103 | Cy Cole")   ' high point winners
        ' Inside each class the rows follow place. The timed class 2 adds its EvntTime value
        ' (16.20) before place and points.
        InOrder(got, "Western Pleasure", "102 | Bob Brown | Comet | M2 | 1 | 5", "101 | Ann Avery | Blaze | M1 | 3 | 1",
                "Barrel Race", "101 | Ann Avery | Blaze | M1 | 16.20 | 1 | 5")
    End Sub

    <Fact>
    Public Sub ClassList()
        ' Only the seed's names and entries matter here; no dialog beyond PrnOp is answered.
        NewSeededShow()
        Dim got = RunReport(2)
        ' The entry counts per class are 3, 2 and 1, and classes 4 and 5 print as Blank with none.
        InOrder(got, "Western Pleasure | 3", "Barrel Race | 2", "Halter | 1", "Blank | 0", "Blank | 0")
        ' Counting with EndsWith catches surplus Blank rows, which InOrder would not notice
        ' because it only needs the first matches.
        Assert.Equal(2, got.Where(Function(l) l.EndsWith("Blank | 0")).Count)   ' classes 1 to 5 only
    End Sub

    <Fact>
    Public Sub ClassListPagesShowWhole()
        NewSeededShow()
        ' boxes collects the size of every page box in the viewer, captured before the viewer is
        ' closed.
        Dim boxes As New List(Of Size)
        Ui.Answer(Sub(f)
                      ' This chooses option 2 directly rather than through RunReport, because the
                      ' viewer's controls are needed here, not its document's text.
                      CType(f.Controls.Find("Opt2", True)(0), RadioButton).PerformClick()
                      CType(f, PrnOp).OkBut.PerformClick()
                  End Sub,
                  Sub(f)
                      ' Single() fails the test unless the viewer holds exactly one
                      ' FlowLayoutPanel; each of its child controls is taken as one page box.
                      boxes.AddRange(CType(f, Rpt_Viewer).PrintViewer1.Controls.OfType(Of FlowLayoutPanel).Single().Controls.Cast(Of Control).Select(Function(c) c.Size))
                      ' Closing the viewer ends the report, so Ui.Run can return.
                      f.Close()
                  End Sub)
        ' Handlers are queued before the click, one per form in the order the forms open.
        Ui.Run(Sub() App.MainForm.ReportsButt.PerformClick())
        ' each page box keeps the paper's shape (8.5 x 11) once the viewer is shown, so the whole page fits
        Assert.NotEmpty(boxes)
        ' A letter page gives 11 / 8.5 ≈ 1.294, so 1.28 to 1.31 allows pixel rounding but rejects
        ' boxes stretched to the viewer's width.
        Assert.All(boxes, Sub(b) Assert.InRange(b.Height / b.Width, 1.28, 1.31))
    End Sub

    <Fact>
    Public Sub ExhibitorReport()
        Dim show = NewSeededShow()
        ' PickNo selects exhibitor 101 in the number list before OK is pressed.
        Dim got = RunReport(3, PickNo("101"))
        ' Exhibitor 101 has entries in classes 1 and 2 only, hence 2 classes out of the show's 5.
        Has(got, "Exhibitor Name: | Ann Avery | Owner's Name: | Avery Farm", "Total classes for this exhibitor: | 2 | Number of classes for this show: | 5")
        ' In class 1, 101 placed 3rd and got 1 point among 3 exhibitors. In the timed class 2 the
        ' time 16.20 comes before place 1 and 5 points.
        InOrder(got, "Western Pleasure | 3 | 1", "Horse's Name: | Blaze | 3 | exhibitors", "Barrel Race | 16.20 | 1 | 5")
        ' a second run prints only the newly picked exhibitor
        got = RunReport(3, PickNo("102"))
        ' Exhibitor 102 counts 3 classes, because the entry in open class 3 with place 0 still
        ' counts.
        Has(got, "Exhibitor Name: | Bob Brown | Owner's Name: | Brown Stables", "Total classes for this exhibitor: | 3 | Number of classes for this show: | 5")
        Assert.DoesNotContain(got, Function(l) l.Contains("Ann Avery"))
        ' The show file's Exh2Prnt_tbl holds just one row after two runs, so earlier picks are not
        ' carried over.
        Assert.Equal(1L, Scalar(show, "SELECT COUNT(*) FROM Exh2Prnt_tbl"))
    End Sub

    <Fact>
    Public Sub MemberRoster()
        NewSeededShow()
        Dim got As New List(Of String)
        ' The roster menu item opens the viewer with no PrnOp first, so only a viewer handler is
        ' queued.
        Ui.Answer(Viewer(got))
        Ui.Run(Sub() App.MainForm.MemRostMenuItem.PerformClick())
        ' Members follow member-number order, and each member's horses are printed beneath them.
        InOrder(got, "Mem. No. | M1", "Member Name | Ann B. Avery | State | FL", "Blaze", "Sparky",
                "Mem. No. | M2", "Comet", "Mem. No. | M3", "City | Tyler | Points | 40")
    End Sub

    <Fact>
    Public Sub MemberProfile()
        NewSeededShow()
        Dim got As New List(Of String), locked As Boolean
        Ui.Answer(Sub(f)
                      Dim p = CType(f, PrnOp)
                      ' locked records that the profile menu opens PrnOp with option 5 already
                      ' checked and Panel1 disabled, read before anything is changed.
                      locked = p.Opt5.Checked AndAlso Not p.Panel1.Enabled
                      ' PickNo returns an Action(Of PrnOp), and calling it with p selects M1
                      ' within this same handler.
                      PickNo("M1")(p)
                      p.OkBut.PerformClick()
                  End Sub, Viewer(got))
        Ui.Run(Sub() App.MainForm.MemProfMenuItem.PerformClick())
        Assert.True(locked)
        ' "Age | 12" follows from the birthday OrgSeed put 12 years and one month back.
        Has(got, "Member Name | Ann B. Avery | Phone", "Address | 1 Oak Rd | Reg. No.", "State | FL | Member Points | 25", "Age | 12")
        InOrder(got, "Horse Name(s)", "Blaze", "Sparky")
        ' Only M1's data may appear: M3's name and M2's horse must be absent.
        Assert.DoesNotContain(got, Function(l) l.Contains("Cara Dunn") OrElse l.Contains("Comet"))
    End Sub

    <Fact>
    Public Sub MemberAgeGroup()
        NewSeededShow()
        Dim got As New List(Of String)
        ' AgeSpan answers the age dialog with 10 and 17, then the viewer handler reads the report.
        Ui.Answer(AgeSpan("10", "17"), Viewer(got))
        Ui.Run(Sub() App.MainForm.MemAgeMenuItem.PerformClick())
        ' ages 10 to 17 only (not Bob Brown, 30), youngest first
        Has(got, "Member Age Group", "Age Group: | 10 to 17 | Members on this Report | 2")
        ' M1 at age 12 comes before M3 at 16; member 2, aged 30, is outside the span.
        InOrder(got, "M1 | ", "12 | FL | 25", "M3 | ", "16 | TX | 40")
        Assert.DoesNotContain(got, Function(l) l.Contains("Bob Brown"))
    End Sub

    <Fact>
    Public Sub ShowCallout()
        NewSeededShow()
        ' Option 7 with ChkMem checked limits the callout to entries whose exhibitor has a member
        ' number.
        Dim got = RunReport(7, Sub(p) p.ChkMem.Checked = True)
        Has(got, "Show CallOut MEMBERS | Classes in Show | 5 | Total Entries: | 4 | Show Date: | 01/01/2009")
        ' Rows read class, place, (the time, only in timed class 2), exhibitor, horse, name,
        ' member number, points.
        InOrder(got, "1 | 1 | 102 | Comet | Bob Brown | M2 | 5", "1 | 3 | 101 | Blaze | Ann Avery | M1 | 1",
                "2 | 1 | 16.20 | 101 | Blaze | Ann Avery | M1 | 5", "2 | 2 | 17.50 | 102 | Comet | Bob Brown | M2 | 2")
        ' Exhibitor 103's entries carry a NULL MemberNumber.
        Assert.DoesNotContain(got, Function(l) l.Contains("Cy Cole"))   ' no member number
    End Sub

    <Fact>
    Public Sub GroundsFees()
        Dim show = NewSeededShow()
        Dim got = RunReport(8)
        ' Each Fees_tbl row prints quantity, exhibitor, unit fee, extended amount and paid flag.
        ' Stall is 2 x 40 = 80, Shavings 3 x 8 = 24, and together they make 104.
        InOrder(got, "Stall", "1 | 101 | 40.00 | 40.00 | Yes", "1 | 101 | 40.00 | 40.00 | Yes", "Section Total | 80.00",
                "Shavings", "3 | 102 | 8.00 | 24.00 | No", "Section Total | 24.00", "Grounds Fees Total | 104.00")
        ' InvRpt_tbl is empty once the report is done, so its working rows do not outlive the run.
        Assert.Equal(0L, Scalar(show, "SELECT COUNT(*) FROM InvRpt_tbl"))
    End Sub

    <Fact>
    Public Sub PayoutSheet()
        NewSeededShow()
        ' Option 9 opens PayOutSht. The dlg handler clicks the label named "1" to choose class 1,
        ' types 3 copies and presses OK; the after handler presses DoneBut once the viewer has
        ' been read.
        Dim got = RunReport(9, Nothing, Sub(f)
                                            Dim d = CType(f, PayOutSht)
                                            d.LabelClickEventProc2(d.Controls("1"), EventArgs.Empty)
                                            d.CopBox2.Text = "3"
                                            d.OKbut.PerformClick()
                                        End Sub, Sub(f) CType(f, PayOutSht).DoneBut.PerformClick())
        ' pNumPayCopes is shared state read back after the run.
        Assert.Equal(3, pNumPayCopes)   ' the copies typed before OK
        Has(got, "Description: | Western Pleasure", "Total Entries: | 2 | Show Date: | 01/01/2009")
        ' Class 1 payouts are 25 to 102 and 15 to 103, making 40.
        InOrder(got, "1 | 102 | Bob Brown | Comet | 25.00", "2 | 103 | Cy Cole | Dusty | 15.00", "Class Total Pay Out: | 40.00")
        Dim shown As String = Nothing
        ' The main form's control is read inside Ui.Run.
        Ui.Run(Sub() shown = App.MainForm.LstPayPrnt.Text)
        Assert.Equal("1", shown)   ' last payout sheet printed
    End Sub

    <Fact>
    Public Sub DivisionCallout()
        NewSeededShow()
        ' Option 11 puts each division on its own page: the Western classes on p1 and Speed on p2.
        Dim got = RunReport(11)
        ' Rows read division, class, place, (time), exhibitor, horse, name, member number, points.
        InOrder(got, "p1: 1 | 1 | 1 | 102 | Comet | Bob Brown | M2 | 5", "p1: 1 | 1 | 3 | 101 | Blaze | Ann Avery | M1 | 1", "p1: Exhibitors in this division | 3",
                "p2: 2 | 2 | 1 | 16.20 | 101 | Blaze | Ann Avery | M1 | 5", "p2: Exhibitors in this division | 2")
    End Sub

    <Fact>
    Public Sub DivisionPoints()
        Dim show = NewSeededShow()
        Dim got = RunReport(12)
        ' per division, most points first, placed 1, 2, 3
        InOrder(got, "DIV. | 1 | Western", "1 | 5 | 102 | Brown Stables | M2", "2 | 3 | 103 | Cole Ranch", "3 | 1 | 101 | Avery Farm | M1",
                "Exhibitors in this division | 3", "DIV. | 2 | Speed", "1 | 5 | 101 | Avery Farm | M1", "2 | 2 | 102 | Brown Stables | M2")
        ' DivRwNumb_tbl is left empty after the report runs.
        Assert.Equal(0L, Scalar(show, "SELECT COUNT(*) FROM DivRwNumb_tbl"))
    End Sub

    <Fact>
    Public Sub CancelledClasses()
        NewSeededShow()
        ' The class 2 row (flag 1) adds its 15 fee to the refund; the class 3 row (flag 0) prints
        ' its 20 fee but is left out of both totals.
        Dim got = RunReport(13)
        ' the refund counts only the cancelled class that was paid
        InOrder(got, "Cy Cole | 2 | 9:30 AM * Sat 5/04/24 | 15.00", "Cy Cole | 3 | 9:40 AM * Sat 5/04/24 | 20.00",
                "Exhibitor Refund Total | 15.00", "Total records | 2 | Refund Sheet Total | 15.00")
    End Sub

    <Fact>
    Public Sub MosResults()
        NewSeededShow()
        ' Option 14 opens MosRsltDlg; clicking the label named "1" chooses class 1 before OK, and
        ' the after handler presses DoneBut.
        Dim got = RunReport(14, Nothing, Sub(f)
                                             Dim d = CType(f, MosRsltDlg)
                                             d.LabelClickEventProc2(d.Controls("1"), EventArgs.Empty)
                                             d.OKbut.PerformClick()
                                         End Sub, Sub(f) CType(f, MosRsltDlg).DoneBut.PerformClick())
        Has(got, "Description: | Western Pleasure")
        ' member name from the organisation file; judges' placings, a stored 0 as ---, then the MOS place
        InOrder(got, "Blaze | Avery Farm | Ann B. Avery", "3 | 2 | --- | 3", "101", "Comet | Brown Stables | Bob Brown", "1 | 1 | 2 | 1",
                "Dusty | Cole Ranch", "2 | 3 | 1 | 2", "Cy Cole | TX")
    End Sub

    <Fact>
    Public Sub CustomHighPoints()
        Dim show = NewSeededShow()
        ' Option 16 opens CusHiPnts; each class is chosen by clicking its label named LBL_n.
        Dim got = RunReport(16, Nothing, Sub(f)
                                             Dim d = CType(f, CusHiPnts)
                                             For Each n In {1, 2, 3}   ' class 3 has not ended: not selectable
                                                 d.LabelClickEventProc(d.Controls("LBL_" & n), EventArgs.Empty)
                                             Next
                                             d.DoneBut.PerformClick()
                                         End Sub)
        ' The header lists only classes 1 and 2, so the click on class 3 selected nothing.
        Has(got, "Classes include:   1, 2")
        ' Over classes 1 and 2, 102 has 5 + 2 = 7, 101 has 1 + 5 = 6, and 103 has 3.
        InOrder(got, "1 | 7 | 102 | Brown Stables | M2", "2 | 6 | 101 | Avery Farm | M1", "3 | 3 | 103 | Cole Ranch", "Exhibitors in this division | 3")
        ' No BadPoints_tbl row stays marked BdSelected after the report.
        Assert.Equal(0L, Scalar(show, "SELECT COUNT(*) FROM BadPoints_tbl WHERE BdSelected"))
    End Sub

    <Fact>
    Public Sub MemberHighPoints()
        NewSeededShow()
        Dim got As New List(Of String)
        Ui.Answer(AgeSpan("10", "17"), Viewer(got))
        ' The points report asks for the same age span through the same dialog handlers.
        Ui.Run(Sub() App.MainForm.MemberPointsMenuItem.PerformClick())
        ' the same age span, most points first
        Has(got, "Member High Points", "Age Group: | 10 to 17 | Members on this Report | 2")
        ' M3 with 40 points comes before M1 with 25.
        InOrder(got, "M3 | ", "16 | TX | 40", "M1 | ", "12 | FL | 25")
    End Sub

    ''' <summary>End of Show: ties at the last listed place; no open-classes warning once all are ended.</summary>
    <Fact>
    Public Sub EndOfShowTiesAndClosedClasses()
        ' The seeded show starts with class 3 open.
        Dim show = NewSeededShow()
        ' class 4 gets one exhibitor (as class 3 has); 103 reaches 6 points (as 101 has)
        Sql(show, "UPDATE Class_tbl SET ClassEnded = 1; INSERT INTO Entries_tbl (ShowExhNo, ShowExhNam, ClassNo, HorseName, " &
                  "Place, OwnerName, OwnerState, ShowPoints) VALUES ('103', 'Cy Cole', 4, 'Dusty', 1, 'Cole Ranch', 'TX', 3)")
        ' warned starts True, so the test fails if the pick callback never runs.
        Dim warned As Boolean = True
        Dim got = RunReport(1, Sub(p) warned = p.Label2.Visible)
        ' With every class ended, Label2 stays hidden.
        Assert.False(warned)
        ' The extra entry gives class 4 one exhibitor, as class 3 has, and lifts 103 to 3 + 3 = 6
        ' points, equal to 101. Each tie line therefore reports 1.
        Assert.Equal(2, got.Where(Function(l) l.EndsWith("Ties for place 4: | 1") OrElse l.EndsWith("Ties for place 3: | 1")).Count)
        ' 101 and 103 both show 6 points under 102's 7.
        InOrder(got, "7 | 102 | Bob Brown", "6 | 101 | Ann Avery", "6 | 103 | Cy Cole")
    End Sub

    ''' <summary>Reports with nothing to show (and a bad age span) say so and open no viewer.</summary>
    <Fact>
    Public Sub EmptyReportsOnlySaySo()
        ' An unseeded show has no members, entries or member numbers.
        App.NewShow(App.Fresh())
        Dim said As New List(Of String)
        ' Each message box is answered with the same said list, and the final assertion shows its
        ' texts arrive in the order the reports raise them.
        Ui.Answer(Ui.Press("OK", said))
        ' An empty member table ends the roster with a message and no viewer.
        Ui.Run(Sub() App.MainForm.MemRostMenuItem.PerformClick())
        Ui.Answer(Sub(f)
                      Dim d = CType(f, AgeDlg)
                      ' A non-numeric lower bound is what makes OK refuse the span.
                      d.Text1.Text = "ten"
                      ' after this handler returns, so the message box it raises gets the next handler
                      d.BeginInvoke(Sub()
                                        d.OkBut.PerformClick()   ' refused: the dialog stays open
                                        ' Cancel then closes the dialog, so the points report ends
                                        ' without a viewer.
                                        d.CanBut.PerformClick()
                                    End Sub)
                  End Sub, Ui.Press("OK", said))
        Ui.Run(Sub() App.MainForm.MemberPointsMenuItem.PerformClick())
        ' Even the span 1 to 99 matches nobody in an empty show.
        Ui.Answer(AgeSpan("1", "99"), Ui.Press("OK", said))
        Ui.Run(Sub() App.MainForm.MemAgeMenuItem.PerformClick())
        ' The third argument answers the message box that comes in place of the viewer.
        RunReport(7, Nothing, Ui.Press("OK", said))
        ' The expected texts follow the order of the four runs above.
        Assert.Equal({"No members found", "Enter the age span as two numbers", "No records matched date range", "No member numbers found in show"}, said)
    End Sub

    ' ---- helpers ----

    ''' <summary>Picks number n in PrnOp's number list (which fills the name list).</summary>
    Private Shared Function PickNo(ByVal n As String) As Action(Of PrnOp)
        ' IndexOf gives -1 when n is not in the list.
        Return Sub(p) p.SelNumBox.SelectedIndex = p.SelNumBox.Items.IndexOf(n)
    End Function

    ''' <summary>Types an age span into the dialog's two boxes (PrnOp's or AgeDlg's) and presses OK.</summary>
    Private Shared Function AgeSpan(ByVal lo As String, ByVal hi As String) As Action(Of Form)
        Return Sub(f)
                   ' Controls.Find searches nested containers too; (0) throws if the form has no
                   ' such control.
                   f.Controls.Find("Text1", True)(0).Text = lo
                   f.Controls.Find("Text2", True)(0).Text = hi
                   CType(f.Controls.Find("OkBut", True)(0), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Each text is a whole line after its page prefix.</summary>
    Private Shared Sub Has(ByVal got As List(Of String), ByVal ParamArray lines() As String)
        For Each l In lines
            ' A match needs ": " right before l, which is the page prefix when l is a whole row.
            ' The failure message dumps every line.
            Assert.True(got.Any(Function(g) g.EndsWith(": " & l)), "missing line: " & l & vbLf & String.Join(vbLf, got))
        Next
    End Sub

    ''' <summary>Lines containing these texts come in this order.</summary>
    Private Shared Sub InOrder(ByVal got As List(Of String), ByVal ParamArray texts() As String)
        Dim at As Integer = -1
        For Each t In texts
            ' The search starts after the previous match, so two texts found in the same row fail.
            ' The guard gives -1 once the list is used up.
            Dim i = If(at + 1 < got.Count, got.FindIndex(at + 1, Function(g) g.Contains(t)), -1)
            ' at starts at -1, so a text that is not found (-1) never passes.
            Assert.True(i > at, "not found in order: " & t & vbLf & String.Join(vbLf, got))
            at = i
        Next
    End Sub

    ''' <summary>A fresh program folder whose templates hold the seed data, and a new show made from them (its path).</summary>
    Private Shared Function NewSeededShow() As String
        Dim dir = App.Fresh()
        ' Base ns.dat gets the show seed before App.NewShow, so the show made next starts from
        ' these classes, entries and fees.
        Sql(dir & "Base ns.dat", ShowSeed)
        Sql(dir & "BELTADOR ns.org", OrgSeed())
        Return App.NewShow(dir)
    End Function

    Private Shared Sub Sql(ByVal file As String, ByVal text As String)
        ' A new connection per call means no open handle stays on the file; one ExecuteNonQuery
        ' runs the whole multi-statement text.
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = text
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Scalar(ByVal file As String, ByVal text As String) As Object
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = text
                ' ExecuteScalar returns the first column of the first row; SQLite COUNT(*) comes
                ' back as a Long, hence the 0L and 1L comparisons.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs report option n through the Reports button and PrnOp; returns the report's lines.</summary>
    Private Shared Function RunReport(ByVal n As Integer, Optional ByVal pick As Action(Of PrnOp) = Nothing,
                                      Optional ByVal dlg As Action(Of Form) = Nothing, Optional ByVal after As Action(Of Form) = Nothing) As List(Of String)
        ' Handlers are queued in the order the forms open: PrnOp, then the optional dlg, the
        ' viewer, and the optional after; Ui.Run then clicks Reports.
        Dim got As New List(Of String)
        Ui.Answer(Sub(f)
                      Dim p = CType(f, PrnOp)
                      ' Report options are radio buttons named "Opt" followed by n.
                      CType(p.Controls.Find("Opt" & n, True)(0), RadioButton).PerformClick()
                      If pick IsNot Nothing Then pick(p)
                      p.OkBut.PerformClick()
                  End Sub)
        ' The optional handlers are queued only when given, so the queue matches the forms the
        ' chosen report opens.
        If dlg IsNot Nothing Then Ui.Answer(dlg)
        Ui.Answer(Viewer(got))
        If after IsNot Nothing Then Ui.Answer(after)
        Ui.Run(Sub() App.MainForm.ReportsButt.PerformClick())
        Return got
    End Function

    ''' <summary>Answers the report viewer: reads its document's lines into got, then closes it.</summary>
    Private Shared Function Viewer(ByVal got As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   ' The document is read before Close, while the viewer still holds it.
                   got.AddRange(Lines(CType(f, Rpt_Viewer).PrintViewer1.Document))
                   f.Close()
               End Sub
    End Function

    ''' <summary>
    ''' The texts each page draws, read from the report stand-in's page items (each a closure that
    ''' holds its text and box), grouped by page and height: "p&lt;n&gt;: text | text ...".
    ''' </summary>
    Private Shared Function Lines(ByVal doc As Printing.PrintDocument) As List(Of String)
        ' The pages list is read from a private field "pages" through reflection; the cast throws
        ' if the document keeps something else there.
        Dim pages = CType(doc.GetType().GetField("pages", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(doc), List(Of Rpt.PageOut))
        Dim res As New List(Of String)
        For i = 0 To pages.Count - 1
            Dim drawn As New List(Of Tuple(Of Single, Single, String))
            For Each d In pages(i).Items
                Dim s As String = Nothing, r As RectangleF
                ' Each page item is a delegate whose Target holds the captured values as public
                ' fields; the last String and RectangleF fields found are used.
                For Each fi In d.Target.GetType().GetFields()
                    If fi.FieldType Is GetType(String) Then s = CStr(fi.GetValue(d.Target))
                    If fi.FieldType Is GetType(RectangleF) Then r = CType(fi.GetValue(d.Target), RectangleF)
                Next
                ' In VB, Nothing <> "" is False, so items with a null or empty text, such as lines
                ' and boxes, are skipped.
                If s <> "" Then drawn.Add(Tuple.Create(r.Top, r.Left, s))
            Next
            ' Texts share a row when their rounded tops match: 99.8 and 100.2 both round to 100.
            ' Math.Round rounds halves to even, so 10.5 gives 10. Rows run top to bottom.
            For Each row In drawn.GroupBy(Function(t) Math.Round(t.Item1)).OrderBy(Function(g) g.Key)
                ' Cells are ordered by left edge, and the page prefix counts from 1.
                res.Add("p" & (i + 1) & ": " & String.Join(" | ", row.OrderBy(Function(t) t.Item2).Select(Function(t) t.Item3)))
            Next
        Next
        Return res
    End Function
End Class
