Imports System.Data.OleDb
Imports Microsoft.Win32

''' <summary>
''' Program-wide state shared by the forms (the p* globals and the database password M), and the
''' start-up, settings and licence routines that Main_Load runs.
''' </summary>
Module Module1

#Region "Data access"
    ' pShowDS is never replaced: the forms fill, remove and clear named tables in this one set.
    Public pShowDS As New DataSet
    Public pShowConn As OleDbConnection            ' open show file (.beltador)
    Public pMemConn As OleDbConnection             ' BELTADOR ns.org
    ' Scratch adapter; Main_FormClosing disposes it without a Nothing check.
    Public pTmp_da As New OleDbDataAdapter
    Public pTmp_dv As DataView
    Public pPri_da As OleDbDataAdapter
    Public pSec_da As OleDbDataAdapter
    Public pPri_dv As DataView
    Public pSrch_da As OleDbDataAdapter
    Public pSrch_dv As DataView
    Public pMemDetail_da As OleDbDataAdapter
    Public pMemDetail_dv As DataView
    Public M As String                             ' database password, set by P_GetMword
    Public pBELTADORPath As String = ""            ' program folder, ends with a separator
#End Region

#Region "Org and registration data (OrgData_tbl)"
    Public pOrgName, pOrgAdd1, pOrgAdd2, pOrgCity, pOrgState, pOrgZip, pOrgPhone, pOrgFax, pOrgEmail As String
    Public pOrgMemFee As Double
    Public pOrgLogoPath As String = ""
    Public pUseLogo As Boolean
    Public pOrgVer As Double
    Public pRegNam As String = "Unregistered"
    Public pDemMod As Boolean = True               ' demo limits apply until P_ChkRegVal finds a registration
    Public pMinExhV As Integer                     ' CutOff
    Public pMinMultiPv As Double                   ' MinMultiP
    Public pPayisPrcnt As Boolean                  ' IsPrcnt
#End Region

#Region "BELTADOR.ini [Settings]"
    Public pScorSkipPP, pPaySkipPP, pCanSkipPP As Boolean
    Public pNumScrCopes As Integer = 1
    Public pNumPayCopes As Integer = 1
    Public pStatDef As String = ""
    Public pPrtTtlSht, pShadeRows As Boolean
    Public pCalToVal As Integer = 20               ' MOS places to calculate, 2-20
    Public pExhNumSort, pDelExhReprt, pDoJudgeRot, pPrevEndLog As Boolean
    Public pTimeFrmt4Entry As Boolean = True       ' True: minutes, seconds, hundredths; False: seconds, hundredths
    Public pCurScmName As String = ""
#End Region

#Region "Open show (ShowData_tbl)"
    Public pCurShowName As String = ""             ' full path; "" when no show is open
    Public pShoName, pShoCity, pShoState As String
    Public pDateOfEvent As Date
    Public pTotClassUsed As Integer
    Public pShowVer As Double
    Public pShoRecCnt As Integer
    Public pAvePclas As String
#End Region

#Region "Main form entry and grid state"
    Public pDoingAddNew, pInEdit, pBxsDrty, pSkipTxtBox, pSkpGrdUp_E, pSkpGrdUp_S, pSkipPriAdoEmpty As Boolean
    Public pJustAddedOne, pJustDeletedOne, pJustDidEdit, pNeedToAddSinceDel, pUseQckSrch As Boolean
    Public pMouDwnGrid_E, pSettingBoxHi, pMultiSelUsed, pClnDlgOpn, pHorsDlgOpn, pClnDlgNamChsn As Boolean
    Public pBoxErr As Double                       ' entry-box error code: 1-5, 5.1-5.5, 6.1
    Public pBoxIclicked As String
    Public pClassHold, pExhNoHold As String
    Public pHoldExhNum, pHoldClsNum As String
    Public pL_Num_d, pL_Nam_d As String
    Public pL_Cls_d As Integer
    ' Class numbers taken from grid cells (or from held text), so they may hold any cell value.
    Public pCellHitGrid_E_Clas, pCellHitGrid_S_Clas, pHeaderHitGrid_E_Clas, pHeaderHitGrid_S_Clas As Object
    Public pCellHitGrid_E_ExhNo, pCellHitGrid_S_ExhNo, pHeaderHitGrid_S_ExhNo, pHeaderHitGrid_E_ExhNo As String
    Public pLstSortGrid_E_Col, pLstSortGrid_E_Dir, pLstSortGrid_S_Col, pLstSortGrid_S_order As String
    Public pSortChangedGrid_E_count, pSortChangedGrid_S_count As Integer
#End Region

#Region "Search"
    Public pSW, pSWhold, pSrchFltr As String
    Public pSrtDir As String = "ASC"
    Public pIdidSearch, pDidSrchWithNil, pSrchWasSet, pSrchRecsFnd As Boolean
#End Region

#Region "Printing and report parameters"
    Public pPrnType As Integer = 69                ' 69 = no report chosen
    Public pRptTypeStr, pPrnTotalRec, pCurFolder As String
    Public pClass2Print, pLstClsPrtd, pPayout2Print, pLstPayPrtd, pMosRslt2Print As Integer
    Public pNumToPrnt As String
    Public pMemOnlyRostr, pOnlyMemProf, pOnlyMemAge As Boolean
    Public pMinAge As Integer = 1
    Public pMaxAge As Integer = 100
    Public pDelExhNum As String = ""               ' "" = all exhibitors
    Public pHideNamScorDht As Boolean
    Public pCusDivRepDecTxt As String
    Public pCusDlgRet As Boolean
    Public pFeeExhNum As String
    Public pChkOutBalAmt As Double
    Public pNotAllClsEnded As Boolean
#End Region

#Region "Dialog hand-offs, MOS, colours"
    Public pICancel As Boolean
    Public pxlSheetNames() As String               ' 1-based sheet names of the chosen workbook
    Public pxlSheetcount As Integer
    Public pSheetSelected As String
    Public pFndMemNamReslt As String
    Public pHldMemN_um, pHldMemN_am As String      ' member number and name shown by DelMem
    Public pDelAllCurExh, pWnersSorted As Boolean
    Public pCommandArgs As String = ""
    Public pMOSclass As Integer
    Public pJD() As String = {"", "A", "B", "C"}   ' judge order, 1-based
    Public pHSAgrn As Color = Color.FromArgb(170, 204, 167)
    Public pWPgrn As Color = Color.FromArgb(199, 235, 195)
    Public pHSAgray As Color = Color.FromArgb(224, 224, 224)
#End Region

#Region "Start-up"
    Private f_InstLock As IO.FileStream

    ''' <summary>
    ''' True (after a message) when another copy of the program is running. Under Mono every
    ''' managed program is a process named "mono", so the process list cannot tell copies apart;
    ''' each copy instead holds a lock on a file in the temp folder, which ends with its process.
    ''' </summary>
    Public Function P_PrevInst() As Boolean
        If f_InstLock IsNot Nothing Then Return False
        Dim l_Fs As IO.FileStream
        Try
            l_Fs = New IO.FileStream(IO.Path.Combine(IO.Path.GetTempPath(), "GARVEBEX.lck"), IO.FileMode.OpenOrCreate, _
                                     IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
        Catch ex As Exception
            Return False                           ' no lock file can be made, so no copy can be seen
        End Try
        Try
            l_Fs.Lock(0, 1)
        Catch ex As IO.IOException
            l_Fs.Close()
            MsgBox("Horse Show Assistant is already running.", MsgBoxStyle.Exclamation, "Horse Show Assistant")
            Return True
        End Try
        f_InstLock = l_Fs
        Return False
    End Function

    ''' <summary>
    ''' The program folder must hold the org file and the show and scheme templates.
    ''' </summary>
    Public Function P_ChkExePath() As Boolean
        Dim l_Missing As String = ""
        For Each l_Fil As String In New String() {"BELTADOR ns.org", "Base ns.dat", "BELTADOR Sch.dat"}
            If Not IO.File.Exists(pBELTADORPath & l_Fil) Then l_Missing &= vbCrLf & "    " & l_Fil
        Next
        If l_Missing = "" Then Return True
        MsgBox("Missing Program File(s) in " & pBELTADORPath & l_Missing, MsgBoxStyle.Critical, "Horse Show Assistant")
        Return False
    End Function

    ''' <summary>
    ''' Reads the [Settings] of BELTADOR.ini; a missing file or key leaves the default.
    ''' </summary>
    Public Sub P_CheckINI()
        Dim l_Set As Dictionary(Of String, String) = P_ReadINISection(pBELTADORPath & "BELTADOR.ini", "Settings")
        Dim l_Bool = Function(Key As String, Def As Boolean) As Boolean
                         If Not l_Set.ContainsKey(Key) OrElse l_Set(Key) = "" Then Return Def
                         If IsNumeric(l_Set(Key)) Then Return Val(l_Set(Key)) <> 0
                         Return String.Equals(l_Set(Key), "True", StringComparison.OrdinalIgnoreCase)
                     End Function
        Dim l_Int = Function(Key As String, Def As Integer) As Integer
                        If Not l_Set.ContainsKey(Key) OrElse Not IsNumeric(l_Set(Key)) Then Return Def
                        Return CInt(Math.Abs(Val(l_Set(Key))))
                    End Function

        pScorSkipPP = l_Bool("ScorSkipPP", pScorSkipPP)
        pPaySkipPP = l_Bool("PaySkipPP", pPaySkipPP)
        pCanSkipPP = l_Bool("CanSkipPP", pCanSkipPP)
        pNumScrCopes = l_Int("ScorCopies", pNumScrCopes)
        pNumPayCopes = l_Int("PayCopies", pNumPayCopes)
        If l_Set.ContainsKey("DefaultState") Then pStatDef = l_Set("DefaultState")
        pPrtTtlSht = l_Bool("PrintTitle", pPrtTtlSht)
        pShadeRows = l_Bool("ShadeRows", pShadeRows)
        Dim l_Cal As Integer = l_Int("MOSCalLimit", pCalToVal)
        If l_Cal >= 2 And l_Cal <= 20 Then pCalToVal = l_Cal
        pExhNumSort = l_Bool("ExhNumSort", pExhNumSort)
        pDelExhReprt = l_Bool("DelExhReport", pDelExhReprt)
        pDoJudgeRot = l_Bool("JudgeRotate", pDoJudgeRot)
        pPrevEndLog = l_Bool("PrevEndLog", pPrevEndLog)
        pTimeFrmt4Entry = l_Bool("TimeFormat", pTimeFrmt4Entry)
        If l_Set.ContainsKey("CurSchemeName") Then pCurScmName = l_Set("CurSchemeName")
    End Sub

    ''' <summary>
    ''' The keys and values (trimmed) of one section of an INI file; names ignore case.
    ''' </summary>
    Private Function P_ReadINISection(ByVal IniFile As String, ByVal Section As String) As Dictionary(Of String, String)
        Dim l_Keys As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        If Not IO.File.Exists(IniFile) Then Return l_Keys
        Dim l_InSec As Boolean = False
        For Each l_Line As String In IO.File.ReadAllLines(IniFile)
            Dim l_T As String = l_Line.Trim
            If l_T.StartsWith("[") Then
                l_InSec = String.Equals(l_T.Trim("["c, "]"c).Trim, Section, StringComparison.OrdinalIgnoreCase)
            ElseIf l_InSec AndAlso l_T.Contains("=") Then
                Dim l_Key As String = l_T.Substring(0, l_T.IndexOf("="c)).Trim
                If Not l_Keys.ContainsKey(l_Key) Then l_Keys(l_Key) = l_T.Substring(l_T.IndexOf("="c) + 1).Trim
            End If
        Next
        Return l_Keys
    End Function

    ''' <summary>
    ''' Sets Key=Value in a section of an INI file, adding the section, key or file as needed.
    ''' As with the Windows profile calls, a failed write is not reported.
    ''' </summary>
    Public Sub INIWrite(ByVal IniFile As String, ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Try
            Dim l_Lines As New List(Of String)
            If IO.File.Exists(IniFile) Then l_Lines.AddRange(IO.File.ReadAllLines(IniFile))
            Dim l_Sec As Integer = -1, l_End As Integer = l_Lines.Count
            For i As Integer = 0 To l_Lines.Count - 1
                Dim l_T As String = l_Lines(i).Trim
                If l_T.StartsWith("[") Then
                    If l_Sec >= 0 Then l_End = i : Exit For
                    If String.Equals(l_T.Trim("["c, "]"c).Trim, Section, StringComparison.OrdinalIgnoreCase) Then l_Sec = i
                ElseIf l_Sec >= 0 AndAlso l_T.Contains("=") AndAlso _
                        String.Equals(l_T.Substring(0, l_T.IndexOf("="c)).Trim, Key, StringComparison.OrdinalIgnoreCase) Then
                    l_Lines(i) = Key & "=" & Value
                    IO.File.WriteAllLines(IniFile, l_Lines)
                    Exit Sub
                End If
            Next
            If l_Sec < 0 Then
                l_Lines.Add("[" & Section & "]")
                l_End = l_Lines.Count
            End If
            Do While l_End - 1 > l_Sec AndAlso l_Lines(l_End - 1).Trim = ""
                l_End -= 1                         ' new key goes after the section's last entry
            Loop
            l_Lines.Insert(l_End, Key & "=" & Value)
            IO.File.WriteAllLines(IniFile, l_Lines)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the time-entry format in the Main menu; the items do not check themselves.
    ''' </summary>
    Public Sub P_SetTimFrmtOpt()
        Main.MinSecHundrethMenuItem.Checked = pTimeFrmt4Entry
        Main.SecHundrethMenuItem.Checked = Not pTimeFrmt4Entry
    End Sub

    ''' <summary>
    ''' Sets M, the password of the data files. The shipped data files carry no password (and the
    ''' Jet stand-in ignores PWD), so nothing is decoded here and M is empty.
    ''' </summary>
    Public Sub P_GetMword()
        M = String.Empty
    End Sub

    ''' <summary>
    ''' Makes the bitmap's background colour, taken from its lower-left pixel, transparent.
    ''' </summary>
    Public Function P_MakeTransparant(ByVal Bmp As Bitmap) As Bitmap
        If Bmp Is Nothing Then Return Nothing
        Bmp.MakeTransparent(Bmp.GetPixel(0, Bmp.Height - 1))
        Return Bmp
    End Function
#End Region

#Region "Licence"
    Private Const f_RegSubKey As String = "SOFTWARE\System Tech\System Data\"

    ''' <summary>
    ''' Demo mode unless the key stored by RegFrm ("Data link", reversed) decodes to the start of
    ''' the registered name. Updates the Main window's registration label and DEMO label.
    ''' </summary>
    Public Sub P_ChkRegVal()
        Dim l_Key As String = ""
        Try
            Using l_Rk As RegistryKey = Registry.LocalMachine.OpenSubKey(f_RegSubKey)
                If l_Rk IsNot Nothing Then l_Key = CStr(l_Rk.GetValue("Data link", ""))
            End Using
        Catch ex As Exception
        End Try
        Dim l_Num As String = ""
        If l_Key <> "" Then l_Num = P_DecdRegNam(P_RevStr(l_Key))
        pDemMod = Not (l_Num <> "" AndAlso Mid(pRegNam, 1, Len(l_Num)) = l_Num)
        If pDemMod Then pRegNam = "Unregistered"
        Main.RegDeclare.Text = "Registered to:  " & pRegNam
        Main.DemModLbl.Visible = pDemMod
    End Sub

    ''' <summary>
    ''' Gives the text a registered name must begin with for a key. No decoder ships with this
    ''' program, so the answer is one no name can begin with: longer than the 35 characters a name
    ''' may have, and made of NUL characters, which cannot be typed. Every key is refused and the
    ''' program stays in demo mode.
    ''' </summary>
    Public Function P_DecdRegNam(ByVal RegKey As String) As String
        Return New String(ChrW(0), 36)
    End Function

    Public Function P_RevStr(ByVal s As String) As String
        Return StrReverse(s)
    End Function

    ''' <summary>
    ''' Creates the registry key if needed and sets a string value. On failure returns False and
    ''' puts the reason in ErrMsg.
    ''' </summary>
    Public Function P_WriteToReg(ByVal Hive As RegistryHive, ByVal SubKey As String, ByVal ValueName As String, _
                                 ByVal Value As String, ByRef ErrMsg As String) As Boolean
        Try
            Using l_Rk As RegistryKey = RegistryKey.OpenBaseKey(Hive, RegistryView.Default).CreateSubKey(SubKey.TrimEnd("\"c))
                l_Rk.SetValue(ValueName, Value)
            End Using
            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function
#End Region

End Module
