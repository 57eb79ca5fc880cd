' Main form menu and file handlers: opening, creating and closing show files, settings toggles,
' reports, member imports, organization backup and restore, and a mail merge export. Open, New and
' the recent-files list all set pCurShowName and then call DoOpen, which checks the show version,
' fills the shared dataset pShowDS over pShowConn, and enables the menus and buttons. Many menu
' items only call PerformClick on the matching button, so the menu and the button run the same
' handler. Secondary forms are shown with ShowDialog and then closed. Closing the form writes the
' settings to BELTADOR.ini, closes any open show and ends the process.
Imports dbAutoTrack.DataReports
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.IO


Partial Public Class Main
    Inherits System.Windows.Forms.Form


#Region "Declarations"

#End Region
#Region "Main_FormClosing, ExitMenuItem, NewMenuItem, OpenMenuItem"
    '  Program closing, exit clicked or program ended from other method creates close event, housekeeping done here
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The shared adapter is disposed first. Each connection is then closed only if it exists
        ' and is open, because any of them may never have been created during this session.
        pTmp_da.Dispose()
        If Not pMemConn Is Nothing Then
            If pMemConn.State = ConnectionState.Open Then
                pMemConn.Close()
            End If
        End If
        If Not pShowConn Is Nothing Then
            If pShowConn.State = ConnectionState.Open Then
                pShowConn.Close()
            End If
        End If
        If Not f_TmpConn Is Nothing Then
            If f_TmpConn.State = ConnectionState.Open Then
                f_TmpConn.Close()
            End If
        End If

        ' save settings to ini file
        Dim l_IniPath As String = pBELTADORPath + "BELTADOR.ini"
        ' Flags are stored as the text "True" or "False". l_Sett starts as "True" and is flipped
        ' when the flag is off, so pScorSkipPP = False writes ScorSkipPP=False under [Settings].
        Dim l_Sett As String = "True"
        If Not pScorSkipPP Then l_Sett = "False"
        INIWrite(l_IniPath, "Settings", "ScorSkipPP", l_Sett)

        l_Sett = "True"
        If Not pPaySkipPP Then l_Sett = "False"
        INIWrite(l_IniPath, "Settings", "PaySkipPP", l_Sett)

        l_Sett = "True"
        If Not pCanSkipPP Then l_Sett = "False"
        INIWrite(l_IniPath, "Settings", "CanSkipPP", l_Sett)

        l_Sett = "True"
        ' Str keeps a leading space for non-negative numbers, so 2 copies is written as " 2".
        INIWrite(l_IniPath, "Settings", "ScorCopies", Str(pNumScrCopes))
        INIWrite(l_IniPath, "Settings", "PayCopies", Str(pNumPayCopes))

        INIWrite(l_IniPath, "Settings", "DefaultState", pStatDef)
        INIWrite(l_IniPath, "Settings", "PrintTitle", pPrtTtlSht)
        INIWrite(l_IniPath, "Settings", "ShadeRows", pShadeRows)
        INIWrite(l_IniPath, "Settings", "MOSCalLimit", pCalToVal)
        INIWrite(l_IniPath, "Settings", "ExhNumSort", pExhNumSort)
        INIWrite(l_IniPath, "Settings", "DelExhReport", pDelExhReprt)
        INIWrite(l_IniPath, "Settings", "JudgeRotate", pDoJudgeRot)
        INIWrite(l_IniPath, "Settings", "PrevEndLog", pPrevEndLog)
        INIWrite(l_IniPath, "Settings", "TimeFormat", pTimeFrmt4Entry)

        ' Going through CloseMenuItem runs CloseMenuItem_Click, so f_FileCloseSelected is raised
        ' around DoClose just as it is for a user close. This only happens while a show is open.
        If pCurShowName <> "" Then
            CloseMenuItem.PerformClick()
        End If

        ' Environment.Exit ends the process here with code 0, so the settings save and the show
        ' close above must come before it.
        Environment.Exit(0)
    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click

        ' Close raises FormClosing, so the settings save and show close in Main_FormClosing run
        ' from here too. (Under Mono, Application.Exit keeps its form list locked while FormClosing
        ' runs, and the form finalizers that Environment.Exit runs wait on that lock.)
        Close()

    End Sub

    Private Sub OpenMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenMenuItem.Click

        Dim l_FilNam As String = ""
        With OpenFileDialog1
            .Title = "Open Horse Show File"
            .FileName = "*.beltador"
            .Filter = "BELTADOR files (*.beltador)|*.beltador"
            ' A cancelled dialog leaves l_FilNam empty and nothing is opened.
            If .ShowDialog = DialogResult.OK Then l_FilNam = .FileName
        End With
        If l_FilNam <> "" Then
            Try
                ' DoOpen reads pCurShowName, so it is set first. It is cleared again on an
                ' exception so that closing the form does not try to close a show that failed to
                ' open.
                pCurShowName = l_FilNam
                DoOpen()
            Catch ex As Exception
                MsgBox("Open show file failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                pCurShowName = ""
            End Try
        End If

    End Sub
#End Region
#Region "CloseMenuItem, NewMenuItem, ShowInfoMenuItem, EndClassMenuItem"
    '  reset everything with open or new
    Private Sub CloseMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseMenuItem.Click

        ' f_FileCloseSelected is True only while DoClose runs from this menu path and is lowered
        ' again afterwards.
        f_FileCloseSelected = True
        DoClose()
        f_FileCloseSelected = False

    End Sub

    Private Sub NewMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewMenuItem.Click

        Dim l_FilNam As String = ""
        With SaveFileDialog1
            ' The overwrite prompt is off because an existing file is refused further down with
            ' "Show File Exists".
            .OverwritePrompt = False
            .Title = "Create New Show File"
            .FileName = "*.beltador"
            .Filter = "BELTADOR files (*.beltador)|*.beltador"
            If .ShowDialog = DialogResult.OK Then l_FilNam = .FileName Else Exit Sub
        End With

        ' A new show is a copy of the template "Base ns.dat" in pBELTADORPath, opened the same way
        ' as Open. If the copy fails, nothing is opened.
        Dim l_FilNamBeltador As New FileInfo(l_FilNam)
        If Not l_FilNamBeltador.Exists Then
            Dim l_FilNamDat As New FileInfo(pBELTADORPath + "Base ns.dat")
            If l_FilNamDat.Exists Then
                Try
                    FileCopy(pBELTADORPath + "Base ns.dat", l_FilNam)
                Catch ex As Exception
                    MsgBox("Show file creation failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                    Exit Sub
                End Try
                pCurShowName = l_FilNam
                DoOpen()
            Else
                ' This branch is reached when the template file is absent from pBELTADORPath.
                MsgBox("Missing Program File(s) B001", MsgBoxStyle.Critical, "Horse Show Assistant, File Creation Error")
            End If
        Else
            MsgBox("Show File Exists", MsgBoxStyle.Critical, "Horse Show Assistant, File Creation Error")
        End If

    End Sub

    Private Sub ShowInfoMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowInfoMenuItem.Click

        ' Close after ShowDialog disposes the default instance, so the next use of ShoDataBELTADOR
        ' builds a fresh form.
        ShoDataBELTADOR.ShowDialog()
        ShoDataBELTADOR.Close()
        ' recalculate fees after data changed
        CalEntries()

    End Sub

    Private Sub EndClassMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndClassMenuItem.Click

        ' Same pattern as the other dialogs: modal display, then Close so the next use builds a
        ' fresh default instance.
        EndClass.ShowDialog()
        EndClass.Close()

    End Sub

#End Region
#Region "ExhNumSortMenuItem, RotatJudgMenuItem, MinSecHundrethMenuItem, SecHundrethMenuItem, OrgDetailMenuItem, PointsMenuItem, PayoutsMenuItem"
    '  settings, data entry screen
    Private Sub ExhNumSortMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumSortMenuItem.Click

        ' Copies the item's Checked state into pExhNumSort, which Main_FormClosing saves as
        ' ExhNumSort.
        pExhNumSort = NumSortMenuItem.Checked

    End Sub

    '  settings, data entry screen
    Private Sub RotatJudgMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RotatJudgMenuItem.Click

        ' Stored in pDoJudgeRot and saved as JudgeRotate when the form closes.
        pDoJudgeRot = RotatJudgMenuItem.Checked

    End Sub

    Private Sub MinSecHundrethMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinSecHundrethMenuItem.Click

        ' This item sets pTimeFrmt4Entry to True and SecHundrethMenuItem sets it to False.
        ' P_SetTimFrmtOpt applies the choice, and it is saved as TimeFormat on close.
        pTimeFrmt4Entry = True
        P_SetTimFrmtOpt()

    End Sub

    Private Sub SecHundrethMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecHundrethMenuItem.Click

        pTimeFrmt4Entry = False
        P_SetTimFrmtOpt()

    End Sub

    Private Sub OrgDetailMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrgDetailMenuItem.Click

        ' Modal display followed by Close, as with the other settings dialogs.
        OrgDataBELTADOR.ShowDialog()
        OrgDataBELTADOR.Close()

    End Sub

    Private Sub PointsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PointsMenuItem.Click

        PointForm.ShowDialog()
        PointForm.Close()

    End Sub

    Private Sub PayoutsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayoutsMenuItem.Click

        PayOutFrm.ShowDialog()
        PayOutFrm.Close()

    End Sub

#End Region
#Region "SearchMenuItem, ScoreMenuItem, CheckOutMenuItem, OpenLogFileMenuItem, MembershipMenuItem, WinnersMenuItem, MOSMenuItem, DelExhMenuItem,"

    Private Sub SearchMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchMenuItem.Click

        ' Delegates to the button's Click handler so the menu and the button share one code path.
        SearchButt.PerformClick()

    End Sub

    Private Sub ScoreMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScoreMenuItem.Click

        ScoreButt.PerformClick()

    End Sub

    Private Sub CheckOutMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckOutMenuItem.Click

        CheckoutButt.PerformClick()

    End Sub

    Private Sub OpenLogFileMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenLogFileMenuItem.Click

        Dim l_FilNam As String = ""
        With OpenFileDialog1
            ' The log dialog starts in the "BELTADOR Class Log" folder under pBELTADORPath.
            .InitialDirectory = pBELTADORPath + "BELTADOR Class Log\"
            .Title = "Open Horse Show Log File"
            .FileName = "*.txt"
            .Filter = "Log files (*.txt)|*.txt"
            If .ShowDialog = DialogResult.OK Then l_FilNam = .FileName
        End With
        If l_FilNam <> "" Then
            Try
                ' Process.Start hands the .txt file to the shell's associated program. Any failure
                ' is shown, not raised.
                Process.Start(l_FilNam)
            Catch ex As Exception
                MsgBox("Open show log file failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        End If

    End Sub

    Private Sub MembershipMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MembershipMenuItem.Click

        MembersButt.PerformClick()

    End Sub

    Private Sub WinnersMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinnersMenuItem.Click

        WinnersButt.PerformClick()

    End Sub

    Private Sub MOSMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MOSMenuItem.Click

        MOSButt.PerformClick()

    End Sub

    Private Sub DelExhMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelExhMenuItem.Click

        DeleteButt.PerformClick()

    End Sub

    Private Sub AddExhMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddExhMenuItem.Click

        AddButt.PerformClick()

    End Sub

    Private Sub ClassesMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassesMenuItem.Click

        ClassesButt.PerformClick()

    End Sub

    Private Sub ReportMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportMenuItem.Click

        ' Reports call DoReportsButtClick directly instead of clicking ReportsButt. The member
        ' report items below use the same method with a flag raised.
        DoReportsButtClick()

    End Sub

    Private Sub AboutBELTADORMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutBELTADORMenuItem.Click

        About.ShowDialog()
        About.Close()

    End Sub

    Private Sub RegisterMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegisterMenuItem.Click

        RegFrm.ShowDialog()
        RegFrm.Close()

    End Sub

    Private Sub BELTADORManualToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BELTADORManualToolStripMenuItem.Click

        Dim l_Fil As String = pBELTADORPath + "beltador4man.pdf"
        ' The manual opens only when P_FileExists finds it; otherwise the click does nothing.
        If P_FileExists(l_Fil) Then Process.Start(l_Fil)

    End Sub

    '  show checkout form, also accessible thru clicking new exhibitor num button
    Private Sub CheckoutButt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckoutButt.Click

        ' The exhibitor number in Txt1 is handed over through pFeeExhNum before CheckOut is shown.
        pFeeExhNum = Txt1.Text
        CheckOut.ShowDialog()
        CheckOut.Close()

    End Sub

#End Region
#Region "PrevVerMemImpMenuItem, CSVMemImpMenuItem, CreateBackupMenuItem, RestoreFromBackupMenuItem"

    ' Import previous version 3 or 4 member file
    Private Sub PrevVerMemImpMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrevVerMemImpMenuItem.Click

        DoPrevVerMemImp()

    End Sub

    Private Sub CSVMemImpMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSVMemImpMenuItem.Click

        DoCSVMemImp()

    End Sub

    ' back up current version org file with stamp in user given name
    Private Sub CreateBackupMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateBackupMenuItem.Click

        Dim l_FilNam As String = ""
        With SaveFileDialog1
            ' Unlike New, the backup dialog prompts before replacing an existing .hsab file.
            .OverwritePrompt = True
            .Title = "Create Backup File"
            .FileName = "BELTADOR org.hsab"
            .Filter = "BELTADOR backup files (*.hsab)|*.hsab"
            If .ShowDialog = DialogResult.OK Then l_FilNam = .FileName Else Exit Sub
        End With

        Try
            ' The backup is a plain copy of the organization file "BELTADOR ns.org".
            FileCopy(pBELTADORPath + "BELTADOR ns.org", l_FilNam)
        Catch ex As Exception
            MsgBox("Backup file creation failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

    End Sub

    Private Sub RestoreFromBackupMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestoreFromBackupMenuItem.Click

        Dim l_Result As MsgBoxResult
        Dim l_FilNam As String = ""
        ' Nothing is read or copied unless the user answers Yes.
        l_Result = MsgBox("This will overwrite all current organization data including members;  Are you sure ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Horse Show Assistant")
        If l_Result = MsgBoxResult.Yes Then
            With OpenFileDialog1
                .Title = "Open Backup File"
                .FileName = "*.hsab"
                .Filter = "BELTADOR backup files (*.hsab)|*.hsab"
                If .ShowDialog = DialogResult.OK Then l_FilNam = .FileName
            End With
            If l_FilNam <> "" Then
                Dim l_Ver As Double
                Try
                    ' The backup is opened as an OleDb database, and only its Version column is
                    ' read from OrgData_tbl into the temporary table OrgDatSet.
                    pMemConn = P_GetOleDBConn(l_FilNam, M)
                    pTmp_da = New OleDbDataAdapter("SELECT Version FROM OrgData_tbl", pMemConn)
                    pTmp_da.Fill(pShowDS, "OrgDatSet")
                Catch ex As Exception
                    MsgBox("Open Org dataset read query failed, files may be corrupt;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                    Exit Sub
                End Try

                ' The version is taken from the first row of OrgData_tbl.
                With pShowDS.Tables("OrgDatSet").Rows(0)
                    l_Ver = .Item("Version")
                End With
                ' The table is removed because a later Fill into an existing OrgDatSet would add
                ' rows to it, and Rows(0) would still return the earlier version.
                pShowDS.Tables.Remove("OrgDatSet")
                pTmp_da.Dispose()
                pMemConn.Close()

                ' A backup is copied over "BELTADOR ns.org" only when its version equals pOrgVer. Any
                ' other version leaves the current organization file untouched.
                If l_Ver = pOrgVer Then
                    Try
                        FileCopy(l_FilNam, pBELTADORPath + "BELTADOR ns.org")
                    Catch ex As Exception
                        MsgBox("Open restore file failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                        Exit Sub
                    End Try
                    ' The copy only replaces the file on disk, so the running program keeps its
                    ' old organization data until restart.
                    MsgBox("You must restart BELTADOR to load changes", MsgBoxStyle.Information, "Horse Show Assistant")
                Else
                    MsgBox(l_FilNam & "  is incorrect version", MsgBoxStyle.Critical, "Horse Show Assistant")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the member and temporary connections when they are open. Unlike Main_FormClosing, it
    ''' leaves pShowConn open.
    ''' </summary>
    Private Sub CloseImportConn()

        If Not pMemConn Is Nothing Then
            If pMemConn.State = ConnectionState.Open Then
                pMemConn.Close()
            End If
        End If
        If Not f_TmpConn Is Nothing Then
            If f_TmpConn.State = ConnectionState.Open Then
                f_TmpConn.Close()
            End If
        End If

    End Sub

#End Region
#Region "MemProfMenuItem, MemAgeMenuItem, MemRostMenuItem, MemberPointsMenuItem, MergeMenuItem, "

    Private Sub MemProfMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemProfMenuItem.Click

        ' pOnlyMemProf is True only while DoReportsButtClick runs, which narrows that call to the
        ' member profile report.
        pOnlyMemProf = True
        DoReportsButtClick()
        pOnlyMemProf = False

    End Sub

    Private Sub MemAgeMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemAgeMenuItem.Click

        pOnlyMemAge = True
        DoReportsButtClick()
        pOnlyMemAge = False

    End Sub

    Private Sub MemRostMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemRostMenuItem.Click

        ' pPrnType 4 selects the report that ParsePrnChoice prints over pMemConn. The current
        ' folder is saved and restored with ChDir, so any directory change during printing does
        ' not persist.
        pPrnType = 4
        pCurFolder = CurDir()
        pMemConn = P_GetOleDBConn(pBELTADORPath + "BELTADOR ns.org", M)
        ParsePrnChoice()
        pMemConn.Close()
        ChDir(pCurFolder)

    End Sub

    Private Sub MemberPointsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MemberPointsMenuItem.Click

        ' Member points print only when AgeDlg returns OK with pPrnType 17. AgeDlg is closed in
        ' either case.
        If AgeDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            pPrnType = 17
            pCurFolder = CurDir()
            pMemConn = P_GetOleDBConn(pBELTADORPath + "BELTADOR ns.org", M)
            ParsePrnChoice()
            pMemConn.Close()
            ChDir(pCurFolder)
        End If
        AgeDlg.Close()

    End Sub

    Private Sub MergeMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MergeMenuItem.Click

        ' l_CurSavFol is restored with ChDir once the merge file is written.
        Dim l_CurSavFol As String = CurDir()
        Dim l_FilNam As String
        With SaveFileDialog1
            .OverwritePrompt = True
            .Title = "Create Mail Merge File"
            .FileName = "*.rtf"
            .Filter = "RTF files (*.rtf)|*.rtf"
            If .ShowDialog = DialogResult.OK Then l_FilNam = .FileName Else Exit Sub
        End With

        Dim l_PrevObj As StreamWriter
        Try
            ' File.CreateText replaces any existing file, which the dialog has already confirmed.
            l_PrevObj = File.CreateText(l_FilNam)
        Catch ex As Exception
            MsgBox("Mail Merge file creation failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End Try

        pMemConn = P_GetOleDBConn(pBELTADORPath + "BELTADOR ns.org", M)
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Members_tbl", pMemConn)
        Try
            ' On failure the writer, adapter and connection are all released before returning,
            ' leaving a partly written file.
            pTmp_da.Fill(pShowDS, "MMDatSet")
        Catch ex As Exception
            MsgBox("Mail Merge dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            l_PrevObj.Close()
            pTmp_da.Dispose()
            pMemConn.Close()
            Exit Sub
        End Try

        Dim l_NumMem As Integer = pShowDS.Tables("MMDatSet").Rows.Count

        Cursor.Current = Cursors.WaitCursor
        ' The file is MMBegin, then for each member MMNewRow and seven field values separated by
        ' MMCell and ended by MMEndCell, and finally MMLastCell. For example, two members give two
        ' rows of seven values.
        l_PrevObj.WriteLine(My.Resources.MMBegin)
        With pShowDS.Tables("MMDatSet")
            ' With no members the loop does not run and the file holds only MMBegin and
            ' MMLastCell.
            For l_I = 0 To l_NumMem - 1
                l_PrevObj.WriteLine(My.Resources.MMNewRow)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemNam"))
                l_PrevObj.WriteLine(My.Resources.MMCell)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemAdd_1"))
                l_PrevObj.WriteLine(My.Resources.MMCell)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemAdd_2"))
                l_PrevObj.WriteLine(My.Resources.MMCell)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemCity"))
                l_PrevObj.WriteLine(My.Resources.MMCell)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemState"))
                l_PrevObj.WriteLine(My.Resources.MMCell)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemZip"))
                l_PrevObj.WriteLine(My.Resources.MMCell)
                l_PrevObj.WriteLine(.Rows(l_I).Item("MemNum"))
                l_PrevObj.WriteLine(My.Resources.MMEndCell)
            Next
        End With
        l_PrevObj.WriteLine(My.Resources.MMLastCell)
        l_PrevObj.Close()
        ' The table is removed so the next merge fills MMDatSet fresh instead of adding to the old
        ' rows.
        pShowDS.Tables.Remove("MMDatSet")
        pTmp_da.Dispose()
        pMemConn.Close()
        ChDir(l_CurSavFol)

        Cursor.Current = Cursors.Default

    End Sub

#End Region
#Region "m_MruList_OpenFile, EditMenuItem, EditDivNamMenuItem"

    Private Sub m_MruList_OpenFile(ByVal FullFileNam As String) Handles beltadorMruList.mruOpenFile

        Try
            ' A recent-file pick opens the show exactly as the Open menu does, including clearing
            ' pCurShowName on failure.
            pCurShowName = FullFileNam
            ' open show file, same as open menu choice
            DoOpen()
        Catch ex As Exception
            MsgBox("Open show file failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            pCurShowName = ""
        End Try

    End Sub

    Private Sub EditShowFeesMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditShowFeesMenuItem.Click

        ' Fee edits use the same modal dialog and Close pattern.
        EditFees.ShowDialog()
        EditFees.Close()

    End Sub

    Private Sub EditDivNamMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditDivNamMenuItem.Click

        EditDivs.ShowDialog()
        EditDivs.Close()

    End Sub

#End Region
#Region "DoOpen, CloseImportConn"

    '  show file open reset variable and start entry
    Private Sub DoOpen()

        ' GetShowData loads pShowVer, which decides whether the file may be opened.
        GetShowData()

        ' check if ver 4 else specifiy which older version shw created by with ver #
        If pShowVer <> 4.2 Then

            ' l_VerOk is never set, so any pShowVer other than 4.2 shows the message and returns
            ' before a connection is made. For example, 4.1 is reported as "an older" version.
            Dim l_PrevOrNew As String
            Dim l_VerOk As Boolean
            If pShowVer < 4.2 Then
                l_PrevOrNew = "an older"
            ElseIf pShowVer > 4.2 Then
                l_PrevOrNew = "a newer"
            End If

            If Not l_VerOk Then
                MsgBox(pCurShowName & " was created by " & l_PrevOrNew & " version,  v." & pShowVer & "  is required.  ", MsgBoxStyle.Critical, "Horse Show Assistant   ver. " & 4.2 & "    Incompatible File")
                Exit Sub
            End If

        End If

        ' start open or new file
        Dim l_Sq As String
        Cursor.Current = Cursors.WaitCursor

        ' pShowConn stays open for the whole session and is closed in Main_FormClosing.
        pShowConn = P_GetOleDBConn(pCurShowName, M)

        l_Sq = "SELECT * from Entries_tbl"
        pPri_da = New OleDbDataAdapter(l_Sq, pShowConn)
        Try
            pPri_da.Fill(pShowDS, "PriDatSet")
        Catch ex As Exception
            MsgBox("Primary dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        Finally
            ' pPri_dv is built in Finally, so it is assigned even when the primary Fill fails.
            pPri_dv = New DataView(pShowDS.Tables("PriDatSet"))
        End Try

        ' The secondary set holds only the six columns the entries grid shows.
        l_Sq = "SELECT ShowExhNam, ClassNo, HorseName, RegNo, MiscID, ShowExhNo from Entries_tbl"
        pSec_da = New OleDbDataAdapter(l_Sq, pShowConn)
        Try
            pSec_da.Fill(pShowDS, "SecDatSet")
        Catch ex As Exception
            MsgBox("Secondary dataset failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        ' The sort direction is set to ascending before SetUpSrchRS builds the search set.
        pSrtDir = "ASC"
        SetUpSrchRS("HorseName = '2009-BELTADOR-v4'") ' get something never to be found

        ' GetShoRecCnt sets pShoRecCnt, which decides below which buttons are enabled.
        GetShoRecCnt()

        ' set menu items now that show open
        SetMenuItem("OpenMenuItem", False)
        SetMenuItem("NewMenuItem", False)
        SetMenuItem("CloseMenuItem", True)
        SetMenuItem("RepCompMenuItem", True)
        SetMenuItem("ShowInfoMenuItem", True)
        SetMenuItem("ReportMenuItem", True)
        SetMenuItem("EditMenuItem", True)
        SetMenuItem("ToolsMenuItem", True)
        SetMenuItem("AddExhMenuItem", True)
        SetMenuItem("ClassesMenuItem", True)
        SetMenuItem("EndClassMenuItem", True)

        ' set button states if no exhibitors in file
        AddButt.Enabled = True
        ClassesButt.Enabled = True
        ' The record-dependent buttons are only turned on here when the show has entries. With
        ' zero entries they are left in whatever state they had.
        If pShoRecCnt > 0 Then
            DeleteButt.Enabled = True
            ReportsButt.Enabled = True
            WinnersButt.Enabled = True
            MOSButt.Enabled = True
            ScoreButt.Enabled = True
            SearchButt.Enabled = True
            CheckoutButt.Enabled = True
        End If

        EnabTxtBxes(True)
        SSTab1.Enabled = True

        ' The grid binds to the six-column secondary set, not the full entries set. Mono binds a
        ' grid anew (new columns, without the ScaleGrid_E layout) when its handle is made, which
        ' for this grid on a hidden tab is at the tab's first showing, so the handle is made now.
        Grid_E.Handle.ToString()
        Grid_E.DataSource = pShowDS
        Grid_E.DataMember = "SecDatSet"
        ScaleGrid_E()

        ResetScrnData()

        ' The three print and sort work tables are emptied on every open, so no leftovers from an
        ' earlier session are printed.
        P_DelTbleRecs("Exh2PrntCnt_tbl", pShowConn)
        P_DelTbleRecs("Exh2Prnt_tbl", pShowConn)
        P_DelTbleRecs("MOSsort", pShowConn)

        Me.Text = " Horse Show Assistant  ->  " & P_GetJstFname(pCurShowName)

        ' The counters for the last class and payout printed start at zero for each opened show.
        pLstClsPrtd = 0
        pLstPayPrtd = 0
        LastActionNote.Text = "Opened show named " & pCurShowName

        SSTab1.SelectedIndex = 0
        If Txt1.Text <> "" Then
            ' pL_Num_d takes the exhibitor number text, and pL_Cls_d takes Val of the class field,
            ' so "12" gives 12 and an empty field gives 0.
            pL_Num_d = Txt1.Text
            pL_Cls_d = Val(Txt5.Text)
        End If
        ' The show is added to the recent-files list, and that submenu is disabled while a show is
        ' open.
        beltadorMruList.Addmru(pCurShowName)
        Me.FileMenuItem.DropDownItems("RecentFilesMenuItem").Enabled = False

        ' The wait cursor set before loading is cleared and the form is repainted with the loaded
        ' data.
        Cursor.Current = Cursors.Default
        Me.Refresh()

    End Sub


#End Region

End Class
