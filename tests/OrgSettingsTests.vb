Imports System.IO
Imports GARVEBEX
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

<Collection("UI")>
Public Class OrgSettingsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Settle()
    End Sub

    ''' <summary>
    ''' The registry path used by the unregister test; the test deletes the tree afterwards only if
    ''' the tree did not already exist.
    ''' </summary>
    Private Const RegKey As String = "SOFTWARE\System Tech\System Data\"

    Private Shared Function Val1(ByVal file As String, ByVal sql As String) As Object
        ' Returns the first column of the first row and fails if the query returns no rows.
        Return Rows(file, sql)(0)(0)
    End Function

    ''' <summary>
    ''' Types text into a grid cell as the user does. (Mono's grid commits the typed text on
    ''' EndEdit, but does not move to another cell after an edit, so one cell per dialog.)
    ''' </summary>
    Private Shared Sub TypeCell(ByVal g As DataGridView, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' The cell must be current before BeginEdit, or no editing control exists to type into.
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    <Fact>
    Public Sub ConfigurePoints()
        Dim dir = App.Fresh()
        ' Fill Row before any cell is picked copies the row's first points cell
        Exec(OrgFile(dir), "UPDATE Points_tbl SET X1 = 5 WHERE Place = 1")
        Ui.Answer(WhenShown(Of PointForm)(Sub(p)
                                          p.FillRow.PerformClick()
                                          p.OkButt.PerformClick()
                                      End Sub))
        Ui.Run(Sub() App.MainForm.PointsMenuItem.PerformClick())
        CheckShown()
        ' Fill Row copied X1's value of 5 across the row, up to X20.
        Assert.Equal(5.0, CDbl(Val1(OrgFile(dir), "SELECT X20 FROM Points_tbl WHERE Place = 1")))
        Ui.Answer(WhenShown(Of PointForm)(Sub(p)
                                          ' Row 1 is Place 2 and column 3 is X3; the typed
                                          ' negative value is stored as its absolute value.
                                          TypeCell(p.Grid_Pnt, 1, 3, "-2.5") ' stored as 2.5
                                          p.InterValu2.Text = "1.5"
                                          ' Filling by iteration starts from X3 = 2.5 and adds 1.5
                                          ' per column: X4 = 4.0, and X20 = 2.5 + 17 × 1.5 = 28.0.
                                          ' X2 keeps 0.
                                          p.FillIterate.PerformClick()
                                          p.OkButt.PerformClick()
                                      End Sub))
        Ui.Run(Sub() App.MainForm.PointsMenuItem.PerformClick())
        CheckShown()
        Dim r = Rows(OrgFile(dir), "SELECT X2, X3, X4, X20 FROM Points_tbl WHERE Place = 2")(0)
        Assert.Equal({0.0, 2.5, 4.0, 28.0}, r.ItemArray.Select(Function(v) CDbl(v)))
    End Sub

    <Fact>
    Public Sub TabAfterBadTextMovesOn()
        Dim dir = App.Fresh()
        Exec(OrgFile(dir), "UPDATE Points_tbl SET X3 = 5 WHERE Place = 2")
        Dim moved As Point
        Ui.Answer(WhenShown(Of PointForm)(Sub(p)
                                          Dim g = p.Grid_Pnt
                                          g.CurrentCell = g.Rows(1).Cells(3)
                                          g.BeginEdit(True)
                                          ' "q" is not a number, but Tab must still move to the
                                          ' next cell; Point(4, 1) is column X4 in the Place 2
                                          ' row.
                                          g.EditingControl.Text = "q"
                                          Ui.Key(p, Keys.Tab)
                                          moved = g.CurrentCellAddress
                                          g.BeginEdit(True)
                                          g.EditingControl.Text = "7"
                                          Ui.Key(p, Keys.Tab)
                                          p.OkButt.PerformClick()
                                      End Sub))
        Ui.Run(Sub() App.MainForm.PointsMenuItem.PerformClick())
        CheckShown()
        Assert.Equal(New Point(4, 1), moved)
        Dim r = Rows(OrgFile(dir), "SELECT X3, X4 FROM Points_tbl WHERE Place = 2")(0)
        ' X3 keeps its old 5 after the bad text, and the 7 typed after the second move lands in
        ' X4.
        Assert.Equal({5.0, 7.0}, r.ItemArray.Select(Function(v) CDbl(v)))
    End Sub

    <Fact>
    Public Sub ConfigurePayout()
        Dim dir = App.Fresh()
        Dim err As String = ""
        Ui.Answer(WhenShown(Of PayOutFrm)(Sub(p)
                                          ' RB2 selects percent payouts, which the IsPrcnt column
                                          ' must then show.
                                          p.RB2.Checked = True
                                          TypeCell(p.Grid_Pay, 1, 1, "abc") ' old value kept
                                          TypeCell(p.Grid_Pay, 0, 1, "-50") ' stored as 50
                                          p.FillRow.PerformClick()
                                          ' The non-numeric minimum blocks OK and sets the error
                                          ' text that is read right after.
                                          p.MinExh.Text = "four"
                                          p.OkButt.PerformClick()
                                          err = p.ErrorProvider7.GetError(p.MinExh)
                                          p.MinExh.Text = "4"
                                          ' The negative multiplier is saved as 0.5, and the
                                          ' globals must match what was stored.
                                          p.MinMultiP.Text = "-0.5"
                                          p.OkButt.PerformClick()
                                      End Sub))
        Ui.Run(Sub() App.MainForm.PayoutsMenuItem.PerformClick())
        CheckShown()
        Assert.Equal("Must be a numeric value", err)
        Dim o = Rows(OrgFile(dir), "SELECT IsPrcnt, CutOff, MinMultiP FROM OrgData_tbl")(0)
        Assert.Equal({True, 4, 0.5}, {CBool(o(0)), CInt(o(1)), CDbl(o(2))})
        Assert.Equal({True, 4, 0.5}, {pPayisPrcnt, pMinExhV, pMinMultiPv})
        Dim r = Rows(OrgFile(dir), "SELECT P1, P20 FROM PaySch_tbl WHERE Place = 1")(0)
        Assert.Equal({50.0, 50.0}, {CDbl(r(0)), CDbl(r(1))})
        ' Place 2's P1 kept its old value of 0 after the rejected "abc".
        Assert.Equal(0.0, CDbl(Rows(OrgFile(dir), "SELECT P1 FROM PaySch_tbl WHERE Place = 2")(0)(0)))
    End Sub

    <Fact>
    Public Sub SaveScheme()
        Dim dir = App.Fresh()
        Exec(OrgFile(dir), "UPDATE Points_tbl SET X5 = 7 WHERE Place = 2")
        Exec(OrgFile(dir), "UPDATE OrgData_tbl SET CutOff = 3")
        Ui.Answer(Ui.FilePick(dir & "Club.hsas"))
        Ui.Run(Sub() App.MainForm.SaveSchemeMenuItem.PerformClick())
        Assert.Equal(7.0, CDbl(Val1(dir & "Club.hsas", "SELECT X5 FROM Points_tbl WHERE Place = 2")))
        ' The scheme file gets all 20 payout places along with the points and the cut-off.
        Assert.Equal(20, Rows(dir & "Club.hsas", "SELECT * FROM PaySch_tbl").Count)
        Assert.Equal(3, CInt(Val1(dir & "Club.hsas", "SELECT CutOff FROM OrgData_tbl")))
        ' The current scheme name is the chosen file name without its extension.
        Assert.Equal("Club", pCurScmName)
    End Sub

    ''' <summary>A scheme file made from the shipped template, at the given version.</summary>
    Private Shared Function MakeScheme(ByVal dir As String, ByVal name As String, ByVal ver As Double) As String
        Dim f = dir & name & ".hsas"
        ' The scheme template is copied from the fresh data folder, then changed so that a load
        ' can be detected.
        File.Copy(dir & "BELTADOR Sch.dat", f)
        Exec(f, "UPDATE Points_tbl SET X1 = 9 WHERE Place = 1")
        Exec(f, "UPDATE PaySch_tbl SET P2 = 30 WHERE Place = 1")
        ' Only the Version value differs between schemes, and the load checks it.
        Exec(f, "UPDATE OrgData_tbl SET CutOff = 5, MinMultiP = 0.25, IsPrcnt = ?, Version = ?", True, ver)
        Return f
    End Function

    <Fact>
    Public Sub LoadScheme()
        Dim dir = App.Fresh()
        Dim f = MakeScheme(dir, "Spring", 4.2)
        ' The Yes answer confirms replacing the org's scheme.
        Ui.Answer(Ui.FilePick(f), Ui.Press("Yes"))
        Ui.Run(Sub() App.MainForm.LoadSchemeMenuItem.PerformClick())
        Dim org = OrgFile(dir)
        Assert.Equal(9.0, CDbl(Val1(org, "SELECT X1 FROM Points_tbl WHERE Place = 1")))
        Assert.Equal(30.0, CDbl(Val1(org, "SELECT P2 FROM PaySch_tbl WHERE Place = 1")))
        Dim o = Rows(org, "SELECT CutOff, MinMultiP, IsPrcnt FROM OrgData_tbl")(0)
        ' VB's True converts to -1, so multiplying by -1 maps it to 1.0.
        Assert.Equal({5.0, 0.25, 1.0}, {CDbl(o(0)), CDbl(o(1)), CDbl(CBool(o(2)) * -1)})
        ' The loaded scheme's name is kept in the program's ini file.
        Assert.Contains("CurSchemeName=Spring", File.ReadAllText(dir & "BELTADOR.ini"))
    End Sub

    <Fact>
    Public Sub SchemeAndBackupOfAnotherVersionAreRefused()
        Dim dir = App.Fresh()
        Dim org = OrgFile(dir)
        ' Comparing the bytes afterwards proves that neither refusal wrote to the org file.
        Dim before = File.ReadAllBytes(org)
        Dim msgs As New List(Of String)
        Ui.Answer(Ui.FilePick(MakeScheme(dir, "Old", 4.1)), Ui.Press("Yes"), Ui.Press("OK", msgs))
        Ui.Run(Sub() App.MainForm.LoadSchemeMenuItem.PerformClick())
        Dim bak = dir & "Old.hsab"
        File.Copy(org, bak)
        ' The backup claims a newer version, and its added member would show if the restore went
        ' ahead.
        Exec(bak, "UPDATE OrgData_tbl SET Version = 4.3")
        AddMember(bak, "A1", "Ann Smith", DBNull.Value)
        Ui.Answer(Ui.Press("Yes"), Ui.FilePick(bak), Ui.Press("OK", msgs))
        Ui.Run(Sub() App.MainForm.RestoreFromBackupMenuItem.PerformClick())
        ' The backup message starts with the full file path followed by two spaces.
        Assert.Equal({"Scheme file is incorrect version", bak & "  is incorrect version"}, msgs)
        Assert.Equal(before, File.ReadAllBytes(org))
    End Sub

    <Fact>
    Public Sub OrganizationDetailAndLogo()
        Dim dir = App.Fresh()
        Dim logo = dir & "logo.bmp"
        ' A 4×4 bitmap is enough to be a loadable logo file.
        Using b As New Bitmap(4, 4)
            b.Save(logo, Imaging.ImageFormat.Bmp)
        End Using
        Dim err As String = ""
        Ui.Answer(WhenShown(Of OrgDataBELTADOR)(Sub(o)
                                                o.OTxtNa.Text = "Valley Riders"
                                                o.OTxtCt.Text = "Waco"
                                                o.OTxtMf.Text = "ten"
                                                o.OKBut.PerformClick()
                                                err = o.ErrorProvider4.GetError(o.OTxtMf)
                                                ' "1,234.5" is accepted with its group separator and
                                                ' saved as 1234.5.
                                                o.OTxtMf.Text = "1,234.5"
                                                o.SetLogo.PerformClick()
                                                o.LogoChkBx.Checked = True
                                                o.OKBut.PerformClick()
                                            End Sub), Ui.FilePick(logo))
        Ui.Run(Sub() App.MainForm.OrgDetailMenuItem.PerformClick())
        CheckShown()
        Assert.Equal("Must be a numeric value", err)
        Dim r = Rows(OrgFile(dir), "SELECT OrgName, OrgCity, OrgMemFee, OrgLogo, UseLogo FROM OrgData_tbl")(0)
        Assert.Equal({"Valley Riders", "Waco", "1234.5", logo, "True"}, {r(0), r(1), CDbl(r(2)).ToString(), r(3), CBool(r(4)).ToString()})
        Assert.Equal("Valley Riders", pOrgName)
    End Sub

    ''' <summary>
    ''' These X11 calls let the test find the child process's window and send it events directly.
    ''' </summary>
    <DllImport("libX11")> Private Shared Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11")> Private Shared Function XDefaultRootWindow(ByVal d As IntPtr) As IntPtr
    End Function
    <DllImport("libX11")> Private Shared Function XQueryTree(ByVal d As IntPtr, ByVal w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef kids As IntPtr, ByRef n As Integer) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XFetchName(ByVal d As IntPtr, ByVal w As IntPtr, ByRef name As IntPtr) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XInternAtom(ByVal d As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    End Function
    ''' <summary>
    ''' ev is 24 longs, the size of an XEvent on a 64-bit platform; fields are set by their long
    ''' slot.
    ''' </summary>
    <DllImport("libX11")> Private Shared Function XSendEvent(ByVal d As IntPtr, ByVal w As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal ev() As Long) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XFlush(ByVal d As IntPtr) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XKeysymToKeycode(ByVal d As IntPtr, ByVal keysym As IntPtr) As Byte
    End Function
    <DllImport("libX11")> Private Shared Function XStringToKeysym(ByVal name As String) As IntPtr
    End Function
    <DllImport("libX11")> Private Shared Function XCloseDisplay(ByVal d As IntPtr) As Integer
    End Function

    ''' <summary>The top-level X windows whose title starts "Horse Show Assistant", with their titles.</summary>
    Private Shared Function MainWindows(ByVal d As IntPtr) As Dictionary(Of IntPtr, String)
        Dim root, parent, kids, name As IntPtr, n As Integer
        ' Lists the root window's direct children; kids points to n window ids, which are read at
        ' IntPtr.Size steps.
        XQueryTree(d, XDefaultRootWindow(d), root, parent, kids, n)
        Dim l As New Dictionary(Of IntPtr, String)
        For i = 0 To n - 1
            Dim w = Marshal.ReadIntPtr(kids, i * IntPtr.Size)
            ' XFetchName returns nonzero only when the window has a name, and only then is the
            ' pointer read.
            If XFetchName(d, w, name) <> 0 AndAlso Marshal.PtrToStringAnsi(name).Trim().StartsWith("Horse Show Assistant") Then l(w) = Marshal.PtrToStringAnsi(name).Trim()
        Next
        Return l
    End Function

    <Fact>
    Public Sub CommandLineOpensShowAndPreferencesAreKept()
        ' Main saves the preferences while closing and then ends the process, so a copy of the
        ' program runs here, given a show to open, and is closed twice: as a window manager closes
        ' a window, then through File > Exit typed as Alt+F, Up, Up (Recent Files, Exit), Enter.
        Dim dir = Path.Combine(Path.GetTempPath(), "garvebex-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each f In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        Dim prefs = {"ScorSkipPP=True", "ScorCopies= 3", "DefaultState=TX", "ShadeRows=True", "MOSCalLimit=7", "JudgeRotate=True", "TimeFormat=True"}
        File.WriteAllLines(Path.Combine(dir, "BELTADOR.ini"), {"[Settings]"}.Concat(prefs))
        File.Copy(Path.Combine(dir, "Base ns.dat"), Path.Combine(dir, "Test.beltador"))
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(dir, "GARVEBEX.exe") & """ """ & Path.Combine(dir, "Test.beltador") & """") With {.UseShellExecute = False}
        ' The child's temp folder also points into the copy.
        psi.EnvironmentVariables("TMPDIR") = dir
        ' The first pass closes the window the way a window manager does; the second pass exits
        ' through the menu.
        For Each viaMenu In {False, True}
            Dim d = XOpenDisplay(IntPtr.Zero)
            ' Windows open before the start are ignored, so only the new process's window is
            ' picked up.
            Dim others = MainWindows(d).Keys.ToList()
            Using p = Diagnostics.Process.Start(psi)
                Dim main = IntPtr.Zero, title = ""
                ' Polls every 200 ms for up to 300 rounds. It stops early if the process exits or
                ' once the title shows the opened show.
                For i = 1 To 300
                    If p.WaitForExit(200) Then Exit For
                    For Each w In MainWindows(d).Where(Function(x) Not others.Contains(x.Key))
                        main = w.Key : title = w.Value
                    Next
                    If title.EndsWith(".beltador") Then Exit For
                Next
                Assert.Equal("Horse Show Assistant  ->  Test.beltador", title)
                ' ClientMessage WM_PROTOCOLS(WM_DELETE_WINDOW), format 32; or KeyPress (2) and
                ' KeyRelease (3) with their modifier state (8 = Alt).
                For Each k In If(viaMenu, {"2 Alt_L 0", "2 f 8", "3 f 8", "3 Alt_L 8", "2 Up 0", "3 Up 0", "2 Up 0", "3 Up 0", "2 Return 0", "3 Return 0"}, {"33"})
                    Dim s = k.Split(" "c)
                    Dim ev(23) As Long
                    ' Slot 0 holds the event type, slot 3 the display and slot 4 the window,
                    ' following the 64-bit XEvent layout.
                    ev(0) = CLng(s(0)) : ev(3) = d.ToInt64() : ev(4) = main.ToInt64()
                    If viaMenu Then
                        ' Slot 10 packs the modifier state in its low 32 bits and the keycode in
                        ' its high 32 bits, which are adjacent ints on a little-endian platform.
                        ' Slot 11 sets same_screen.
                        ev(10) = CLng(s(2)) Or (CLng(XKeysymToKeycode(d, XStringToKeysym(s(1)))) << 32) : ev(11) = 1
                    Else
                        ' For a ClientMessage, slot 5 is message_type, slot 6 the format, and slot
                        ' 7 the first data long.
                        ev(5) = XInternAtom(d, "WM_PROTOCOLS", False).ToInt64() : ev(6) = 32
                        ev(7) = XInternAtom(d, "WM_DELETE_WINDOW", False).ToInt64()
                    End If
                    XSendEvent(d, main, False, IntPtr.Zero, ev)
                Next
                XFlush(d)
                XCloseDisplay(d)
                ' The process must end within 10 seconds of the events being sent.
                Assert.True(p.WaitForExit(10000))
            End Using
            Dim ini = File.ReadAllLines(Path.Combine(dir, "BELTADOR.ini"))
            ' Every seeded preference must survive the save, in its original order.
            Assert.Equal(prefs, ini.Where(Function(l) prefs.Contains(l)))
            Assert.Contains("PrintTitle=False", ini)
        Next
    End Sub

    <Fact>
    Public Sub RegisterIsRefusedAndDemoModeStays()
        Dim dir = App.Fresh()
        Dim msgs As New List(Of String)
        ' Three name and key pairs, each of which must be refused.
        For Each nk In {({"Valley Riders Club", "ABCDE-12345-FGHIJ-67890"}), ({"0000000000", "00000000000"}), ({"Unregistered Org", "****-****-****-****-****"})}
            Ui.Answer(WhenShown(Of RegFrm)(Sub(r)
                                           r.RegNamBx.Text = nk(0)
                                           r.RegKeyBx.Text = nk(1)
                                           r.OKcom.PerformClick()
                                       End Sub), Ui.Press("OK", msgs))
            Ui.Run(Sub() App.MainForm.RegisterMenuItem.PerformClick())
            CheckShown()
        Next
        Assert.Equal(Enumerable.Repeat("Invalid Registration Key", 3), msgs)
        Dim shown As Boolean
        ' The label is read on the UI thread.
        Ui.Run(Sub() shown = App.MainForm.DemModLbl.Visible)
        Assert.True(pDemMod)
        Assert.True(shown)
        Assert.Equal("Demo org", Val1(OrgFile(dir), "SELECT RegName FROM OrgData_tbl"))
    End Sub

    <Fact>
    Public Sub UnregisterReturnsToDemoMode()
        Dim dir = App.Fresh()
        ' A PC registered before: the key in the registry and the name in the org file.
        Dim hadKey = Registry.LocalMachine.OpenSubKey(RegKey) IsNot Nothing
        Assert.True(P_WriteToReg(RegistryHive.LocalMachine, RegKey, "Data link", "ABCDEFGHIJK", ""))
        Exec(OrgFile(dir), "UPDATE OrgData_tbl SET RegName = 'Valley Riders'")
        Dim unRegOn As Boolean
        Try
            ' Sets the program's globals to the registered state on the UI thread, matching the
            ' registry and the org file.
            Ui.Run(Sub()
                       pDemMod = False
                       pRegNam = "Valley Riders"
                       App.MainForm.DemModLbl.Visible = False
                   End Sub)
            Ui.Answer(WhenShown(Of RegFrm)(Sub(r)
                                           unRegOn = r.UnReg.Enabled
                                           r.UnReg.PerformClick()
                                       End Sub), Ui.Press("Yes"), Ui.Press("Yes"))
            Ui.Run(Sub() App.MainForm.RegisterMenuItem.PerformClick())
            CheckShown()
            Assert.True(unRegOn)
            Dim shown As Boolean
            Ui.Run(Sub() shown = App.MainForm.DemModLbl.Visible)
            Assert.True(pDemMod)
            Assert.True(shown)
            Assert.Equal("Unregistered", pRegNam)
            Assert.Equal("Demo org", Val1(OrgFile(dir), "SELECT RegName FROM OrgData_tbl"))
            ' Unregistering must remove the stored value.
            Assert.Null(Registry.LocalMachine.OpenSubKey(RegKey).GetValue("Data link"))
        Finally
            If Not hadKey Then Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\System Tech", False)
        End Try
    End Sub

    <Fact>
    Public Sub CreateMemberBackup()
        Dim dir = App.Fresh()
        AddMember(OrgFile(dir), "A1", "Ann Smith", DBNull.Value)
        Ui.Answer(Ui.FilePick(dir & "Save1.hsab"))
        Ui.Run(Sub() App.MainForm.CreateBackupMenuItem.PerformClick())
        ' The backup must be a byte-for-byte copy of the org file.
        Assert.Equal(File.ReadAllBytes(OrgFile(dir)), File.ReadAllBytes(dir & "Save1.hsab"))
    End Sub

    <Fact>
    Public Sub RestoreFromBackup()
        Dim dir = App.Fresh()
        Dim bak = dir & "Save1.hsab"
        File.Copy(OrgFile(dir), bak)
        AddMember(bak, "A1", "Ann Smith", DBNull.Value)
        Dim msgs As New List(Of String)
        ' Yes confirms the restore, then the backup is picked, then the restart notice is
        ' captured.
        Ui.Answer(Ui.Press("Yes"), Ui.FilePick(bak), Ui.Press("OK", msgs))
        Ui.Run(Sub() App.MainForm.RestoreFromBackupMenuItem.PerformClick())
        Assert.Equal({"You must restart BELTADOR to load changes"}, msgs)
        Assert.Equal("Ann Smith", Val1(OrgFile(dir), "SELECT MemNam FROM Members_tbl"))
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndRegistration()
        App.Fresh()
        Dim seen As String = ""
        Ui.Answer(Sub(f)
                      Dim a = CType(f, About)
                      seen = a.CurHSAverLbl.Text & "|" & a.RegToVal.Text
                      a.Xit.PerformClick()
                  End Sub)
        Ui.Run(Sub()
                   ' P_ChkRegVal sets the registration text that the About box reads.
                   P_ChkRegVal() ' as at start-up, after the org data
                   App.MainForm.AboutBELTADORMenuItem.PerformClick()
               End Sub)
        ' CStr(4.2) follows the current culture's decimal separator, as the label does.
        Assert.Equal("Horse Show Assistant    v." & CStr(4.2) & "    b0|Unregistered", seen)
    End Sub

    <Fact>
    Public Sub ManualMissingDoesNothing()
        Dim dir = App.Fresh()
        ' No manual file exists, so the menu item must open nothing and throw nothing.
        Assert.False(File.Exists(dir & "beltador4man.pdf"))
        ' Any dialog or exception fails Run.
        Ui.Run(Sub() App.MainForm.BELTADORManualToolStripMenuItem.PerformClick())
    End Sub
End Class
