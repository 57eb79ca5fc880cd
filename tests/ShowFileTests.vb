Imports GARVEBEX

''' <summary>
''' xUnit runs the tests of one collection one after another, so these tests never race for the
''' single UI thread and the shared state in Ui.
''' </summary>
<Collection("UI")>
Public Class ShowFileTests
    <Fact>
    Public Sub StartShowsDemoModeAndNewShowOpens()
        Dim dir = App.Fresh()
        Assert.True(pDemMod)
        Dim show = App.NewShow(dir)
        Assert.True(IO.File.Exists(show))
        Assert.Equal(show, pCurShowName)
        ' pShowVer should match the version that a new show file is written with; the last test
        ' sets 4.1 to make a file Open refuses.
        Assert.Equal(4.2, pShowVer)
    End Sub

    <Fact>
    Public Sub OpenShowShowsItsFirstEntry()
        Dim show = App.NewShow(App.Fresh())
        ' AddEntry touches form controls, so it goes through Ui.Run onto the UI thread.
        Ui.Run(Sub() EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12"))
        EntrySteps.Reopen(show)
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   Assert.Equal(show, pCurShowName)
                   Assert.Equal(" Horse Show Assistant  ->  Test.beltador", m.Text)
                   Assert.Equal("Opened show named " & show, m.LastActionNote.Text)
                   ' The third AddEntry argument is not in any of these boxes; Txt5 should hold
                   ' the fourth, "12".
                   Assert.Equal({"101", "Dobbin", "12"}, {m.Txt1.Text, m.Txt2.Text, m.Txt5.Text})
                   Assert.True(m.AddButt.Enabled And m.DeleteButt.Enabled And m.CloseMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub RecentFilesReopensTheShow()
        Dim show = App.NewShow(App.Fresh())
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   m.CloseMenuItem.PerformClick()
                   ' After the close, the show just closed should head the list, captioned with
                   ' its "&1" accelerator.
                   Dim recent = m.RecentFilesMenuItem.DropDownItems(0)
                   Assert.Equal("&1 Test", recent.Text)
                   recent.PerformClick()
                   Assert.Equal(show, pCurShowName)
                   Assert.Equal(" Horse Show Assistant  ->  Test.beltador", m.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenClassLogHandsTheChosenLogToTheViewer()
        Dim dir = App.Fresh()
        IO.Directory.CreateDirectory(dir & "BELTADOR Class Log")
        Dim log = IO.Path.Combine(dir & "BELTADOR Class Log", "Class 1.txt")
        IO.File.WriteAllText(log, "Class 1")
        ' The file dialog that the menu opens takes this queued answer and is filled with the
        ' log's path.
        Ui.Answer(Ui.FilePick(log))
        App.FakeOpener()
        Ui.Run(Sub()
                   App.MainForm.OpenLogFileMenuItem.PerformClick()
                   ' dir is joined by plain concatenation, so it must already end with a
                   ' separator; the dialog should start inside the log folder.
                   Assert.Equal(dir & "BELTADOR Class Log\", App.MainForm.OpenFileDialog1.InitialDirectory)
               End Sub)
        ' Run returns only after the click has finished, so the opened path can be read here.
        Assert.Equal(log, App.Opened())
    End Sub

    <Fact>
    Public Sub CloseShow()
        Dim show = App.NewShow(App.Fresh())
        Ui.Run(Sub()
                   Dim m = App.MainForm
                   EntrySteps.AddEntry("101", "Dobbin", "Ann Lee", "12")
                   m.CloseMenuItem.PerformClick()
                   Assert.Equal("", pCurShowName)
                   Assert.Equal(" Horse Show Assistant", m.Text)
                   Assert.Equal("Closed show named " & show, m.LastActionNote.Text)
                   Assert.Equal("", m.Txt1.Text)
                   Assert.False(m.AddButt.Enabled Or m.CloseMenuItem.Enabled)
                   Assert.True(m.OpenMenuItem.Enabled And m.NewMenuItem.Enabled)
               End Sub)
        ' The connection should be closed as well as the form reset.
        Assert.Equal(ConnectionState.Closed, pShowConn.State)
    End Sub

    <Fact>
    Public Sub NewRefusesAnExistingFileAndOpenRefusesOtherVersions()
        Dim dir = App.Fresh()
        Dim show = App.NewShow(dir)
        ' With the stored version below pShowVer, Open should refuse this file.
        EntrySteps.ShowExec("UPDATE ShowData_tbl SET Version = 4.1")
        Dim seen As New List(Of String)
        ' The handlers are used in order: New's file dialog, its "exists" box, Open's file dialog,
        ' then its version box. Press records each box's text in seen.
        Ui.Answer(Ui.FilePick(show), Ui.Press("OK", seen), Ui.FilePick(show), Ui.Press("OK", seen))
        Ui.Run(Sub()
                   App.MainForm.CloseMenuItem.PerformClick()
                   App.MainForm.NewMenuItem.PerformClick()
                   App.MainForm.OpenMenuItem.PerformClick()
                   Assert.False(App.MainForm.AddButt.Enabled)
                   Assert.Equal(" Horse Show Assistant", App.MainForm.Text)
               End Sub)
        ' seen follows the order the boxes opened, so index 0 is New's and index 1 is Open's.
        Assert.Equal("Show File Exists", seen(0))
        Assert.StartsWith(show & " was created by an older version", seen(1))
    End Sub
End Class
