Imports System.IO
Imports GARVEBEX

<Collection("UI")>
Public Class ImportExportTests
    Implements IDisposable

    ''' <summary>
    ''' Runs after every test in this class, so the dialog poll sees a moment with no dialog open
    ''' and forgets any dialog form that the next test reuses.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Settle()
    End Sub

    ''' <summary>
    ''' Flattens the org's members, ordered by number, into "num:name:points:fee:birthday" joined by
    ''' commas. A null birthday joins as an empty field, so a member added with DBNull reads "B2:Bob
    ''' Jones:10:15:".
    ''' </summary>
    Private Shared Function Members(ByVal dir As String) As String
        Return String.Join(",", Rows(OrgFile(dir), "SELECT MemNum, MemNam, MemPoints, MemFeeBal, MemBirthday FROM Members_tbl ORDER BY MemNum").Cast(Of DataRow).
                           Select(Function(r) String.Join(":", r.ItemArray)))
    End Function


    ''' <summary>An org file of an earlier version (the shipped template with another version).</summary>
    Private Shared Function OldOrg(ByVal dir As String, ByVal ver As Double) As String
        ' Each copy gets a folder named after its version, such as "v3.1/", so one test can make
        ' several old files without clashes. The import log is written beside the copy, which is
        ' why the log path is taken from this folder.
        Dim sub1 = dir & "v" & ver & Path.DirectorySeparatorChar
        Directory.CreateDirectory(sub1)
        File.Copy(OrgFile(dir), sub1 & "BELTADOR.org")
        ' Only the Version column differs from the current template, and the importer's version
        ' check reads that column.
        Exec(sub1 & "BELTADOR.org", "UPDATE OrgData_tbl SET Version = ?", ver)
        Return sub1 & "BELTADOR.org"
    End Function

    <Fact>
    Public Sub ImportMembersFromPreviousVersion()
        Dim dir = App.Fresh()
        Dim old = OldOrg(dir, 3.1)
        AddMember(old, "A1", "Ann Smith", ShortDate(New Date(1990, 5, 6)), "Flash")
        AddMember(old, "B2", "Bob Jones", DBNull.Value)
        AddMember(old, "C3", "Cy Young", DBNull.Value, "Echo")
        ' The current org already holds C3 with the horse Echo, so the old C3 must be refused and
        ' the existing name "Cy Other" kept, without a second Echo.
        AddMember(OrgFile(dir), "C3", "Cy Other", DBNull.Value, "Echo")
        ' Answers are used in order: the file picker gets the old file, then the closing message
        ' box is dismissed with OK.
        Ui.Answer(Ui.FilePick(old), Ui.Press("OK"))
        App.FakeOpener()
        Ui.Run(Sub() App.MainForm.PrevVerMemImpMenuItem.PerformClick())
        Assert.Equal(Path.GetDirectoryName(old) & "/Prev import log.txt", App.Opened())
        ' Points 10 and fee 15 come from AddMember, and only A1 was given a birthday.
        Assert.Equal("A1:Ann Smith:10:15:" & ShortDate(New Date(1990, 5, 6)) & ",B2:Bob Jones:10:15:,C3:Cy Other:10:15:", Members(dir))
        Assert.Equal("A1:Flash,C3:Echo", OrgHorses(dir))
        Dim log = File.ReadAllText(Path.GetDirectoryName(old) & "/Prev import log.txt")
        Assert.Contains("Could not add Member No. 'C3' because," & Environment.NewLine & "Member No. exsists", log)
        ' The totals are 2 members (A1, B2), 1 horse (Flash from A1) and 2 errors, both arising
        ' from the duplicate C3.
        Assert.Contains("2 Members added" & Environment.NewLine & "1 Horses added" & Environment.NewLine & "2 Errors", log)
    End Sub

    <Fact>
    Public Sub PreviousVersionImportTakesVersions21ToCurrentOnly()
        Dim dir = App.Fresh()
        Dim msgs As New List(Of String)
        App.FakeOpener()
        ' Versions 2.0 and 4.3 lie outside the accepted range and must be refused; 2.1 must be
        ' accepted. Each pass queues a file pick and two OK presses, which is enough for either a
        ' refusal or a success.
        For Each ver In {2.0, 4.3, 2.1}
            Dim old = OldOrg(dir, ver)
            AddMember(old, "N" & ver, "Member " & ver, DBNull.Value)
            Ui.Answer(Ui.FilePick(old), Ui.Press("OK", msgs), Ui.Press("OK", msgs))
            Ui.Run(Sub() App.MainForm.PrevVerMemImpMenuItem.PerformClick())
        Next
        ' The accepted import's "Done" message is filtered out, which leaves the two refusals in
        ' loop order.
        Assert.Equal({"Member file version is too old, 2.0", "Member file is from a newer version, can't import"}, msgs.Where(Function(m) Not m.StartsWith("Done")))
        ' Only the 2.1 file's member arrives, and its number is built from the version, giving
        ' "N2.1".
        Assert.Equal("N2.1:Member 2.1:10:15:", Members(dir))
    End Sub

    <Fact>
    Public Sub ImportMembersAndHorsesFromCsvLogsBadRows()
        Dim dir = App.Fresh()
        Dim bd = ShortDate(New Date(1990, 5, 6))
        ' Traced with the header counted as row 1: row 3 (B2) has a blank city, and row 4 ("a1")
        ' matches A1 in another case. C3 has unreadable points, start date, fee and birthday, yet
        ' it is still imported. D4 is later refused by a trigger.
        File.WriteAllLines(dir & "members.csv", {
            "Num,Nam,Add_1,Add_2,City,State,Zip,Phone,Email,RegNo,Points,StartDat,FeeBal,AmatNo,MiscID,Birthday",
            "A1,Ann Smith,1 Road,,Town,TX,75001,555,a@x.org,R1,-12,01/02/2020,5,AM1,MI1," & bd,
            "B2,Bob Jones,2 Road,,,TX,75002,,,,,,,,,",
            "a1,Ann Again,3 Road,,Town,TX,75003,,,,,,,,,",
            "C3,Cy Young,4 Road,,Town,TX,75004,,,,x,soon,y,,,notadate",
            "D4,Dee Refused,5 Road,,Town,TX,75005,,,,,,,,,"})
        ' Horse rows, traced: Z9 has no member, C3 has a blank name, the second "A1,Flash"
        ' duplicates the first, and "Refused" hits the trigger, so only Flash is imported.
        File.WriteAllLines(dir & "horses.csv", {"MemNumH,MemHNam", "A1,Flash", "Z9,Ghost", "C3,", "A1,Flash", "A1,Refused"})
        ' The org file refuses D4 and the horse Refused: neither is counted.
        Exec(OrgFile(dir), "CREATE TRIGGER r1 BEFORE INSERT ON Members_tbl WHEN NEW.MemNum = 'D4' BEGIN SELECT RAISE(ABORT, 'refused'); END")
        Exec(OrgFile(dir), "CREATE TRIGGER r2 BEFORE INSERT ON Horses_tbl WHEN NEW.MemHNam = 'Refused' BEGIN SELECT RAISE(ABORT, 'refused'); END")
        Dim msgs As New List(Of String)
        ' The answers in order are: pick the member CSV, answer Yes, pick the horse CSV, capture
        ' the two failure messages, and press OK on the closing box.
        Ui.Answer(Ui.FilePick(dir & "members.csv"), Ui.Press("Yes"), Ui.FilePick(dir & "horses.csv"), Ui.Press("OK", msgs), Ui.Press("OK", msgs), Ui.Press("OK"))
        App.FakeOpener()
        Ui.Run(Sub() App.MainForm.CSVMemImpMenuItem.PerformClick())
        Assert.Equal(dir & "CSV import log.txt", App.Opened())
        ' Only the text before the first ';' is compared, because the rest of each message carries
        ' the database error.
        Assert.Equal({"Update database with new CSV Member failed", "Update database with new CSV Horse failed"}, msgs.Select(Function(m) m.Split(";"c)(0)))
        ' The import must leave no Schema.ini in the data folder.
        Assert.False(File.Exists(dir & "Schema.ini"))
        ' A1's points of -12 are stored as 12. C3's non-numeric points and fee become 0, and its
        ' bad birthday is left blank.
        Assert.Equal("A1:Ann Smith:12:5:" & bd & ",C3:Cy Young:0:0:", Members(dir))
        ' C3's unreadable start date "soon" is replaced with today's date.
        Assert.Equal(Today, CDate(Rows(OrgFile(dir), "SELECT MemStartDat FROM Members_tbl WHERE MemNum = 'C3'")(0)(0)).Date)
        Assert.Equal("A1:Flash", OrgHorses(dir))
        Dim log = File.ReadAllLines(dir & "CSV import log.txt").Where(Function(l) l.Trim <> "")
        ' Rows are numbered with the header as row 1. The trigger-refused D4 and "Refused" rows
        ' add no log line and are absent from the counts.
        Assert.Equal({"Member import> CSV Row 3 has bad data; not added", "Member import> CSV Row 4 Member No. exsists; not added",
                      "Horse import> CSV Row 3 Matching member not found; not added", "Horse import> CSV Row 4 has bad data; not added",
                      "Horse import> CSV Row 5 Member already has that horse; not added", "Members imported: 2", "Horses imported: 1"}, log)
    End Sub

    <Fact>
    Public Sub ExportShowData()
        Dim dir = App.Fresh()
        Dim show = App.NewShow(dir)
        ' The show is closed so the test can write to its file directly, and then it is reopened
        ' through Open so the program reads the edited data.
        Ui.Run(Sub() App.MainForm.CloseMenuItem.PerformClick())
        Exec(show, "UPDATE Class_tbl SET ClassName = 'Halter', ClassDiv = 2 WHERE ClassNo = 3")
        ' The exhibitor name contains a comma, so the export must quote that field.
        Exec(show, "INSERT INTO Entries_tbl (ShowExhNo, ShowExhNam, ClassNo, HorseName, Place, ShowPoints, MemberNumber) VALUES ('12', 'Ann, Smith', 3, 'Flash', 1, 5, 'A1')")
        Ui.Answer(Ui.FilePick(show))
        Ui.Run(Sub() App.MainForm.OpenMenuItem.PerformClick())
        Ui.Answer(Ui.FilePick(dir & "export.csv"))
        Ui.Run(Sub() App.MainForm.ExportShowPointsMenuItem.PerformClick())
        ' Columns that have no data in the entry stay as empty fields, and only the comma-bearing
        ' name is wrapped in quotes.
        Assert.Equal({"Division,Class,Class Name,Exhibitor No.,Exhibitor Name,Horse,Place,Points,Reg No.,Member No.,Exhibitor Phone,Owner Name,Owner State,Amateur No.,Misc ID,Email,EvntTime",
                      "2,3,Halter,12,""Ann, Smith"",Flash,1,5,,A1,,,,,,,"}, File.ReadAllLines(dir & "export.csv"))
    End Sub

    <Fact>
    Public Sub MailMergeFile()
        Dim dir = App.Fresh()
        AddMember(OrgFile(dir), "A1", "Ann Smith", DBNull.Value)
        AddMember(OrgFile(dir), "B2", "Bob Jones", DBNull.Value)
        Ui.Answer(Ui.FilePick(dir & "merge.rtf"))
        Ui.Run(Sub() App.MainForm.MergeMenuItem.PerformClick())
        Dim text = File.ReadAllText(dir & "merge.rtf")
        Assert.StartsWith("{\rtf1", text)
        Assert.EndsWith("\pard}" & Environment.NewLine, text)
        Dim nl = Environment.NewLine
        ' One RTF table row per member: name, address 1, an empty address 2 cell, city, state, zip
        ' and member number, each followed by \cell.
        Assert.Contains("\pard\intbl " & nl & "Ann Smith" & nl & "\cell " & nl & "1 Road" & nl & "\cell " & nl & nl & "\cell " & nl & "Town" & nl &
                        "\cell " & nl & "TX" & nl & "\cell " & nl & "75001" & nl & "\cell " & nl & "A1" & nl & "\cell\row", text)
        Assert.Contains(nl & "Bob Jones" & nl, text)
    End Sub
End Class
