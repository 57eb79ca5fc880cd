Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Data.OleDb
Partial Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports members and their horses from an older member database that the user picks into the
    ''' current database, and only adds rows whose key is not already in the destination. The source
    ''' version comes from OrgData_tbl and is accepted only from 2.1 up to pOrgVer. The member and
    ''' horse copies then run in turn through the shared pShowDS, pTmp_da and pTmp_dv. Each new row
    ''' is inserted with its own Update call, so one failed insert loses only that row. Results go
    ''' to a text log when LogOk is set, and the cancel, reject and failure paths jump to EndOfProc,
    ''' which closes the log and removes the temporary tables.
    ''' </summary>
    Private Sub DoPrevVerMemImp()
        Dim LogFile As String = ""
        Dim PrevBELTADORPath As String = "" ' selected Members path
        Dim SepLine As String = "=================="
        Dim LogOk As Boolean = False
        Dim NextID As Integer
        Dim MMemNam, MMemNum As String
        Dim CurPath As String = FileSystem.CurDir()
        Dim S As StreamWriter
        Dim HRS As DataRow
        Dim VersionSrce As Double
        Dim RecSrceBELTADORCnt As Integer
        Dim RecSrceHACnt As Integer
        Dim RecCopied As Integer
        Dim HRecCopied As Integer
        Dim RecErrors As Integer
        Dim HFostStr As String
        Dim TableFlds() As String
        Dim F As Integer
        Dim fldval1
        With OpenFileDialog1
            .Title = "Locate the previous version member file"
            .FileName = "BELTADOR.org"
            .Filter = "BELTADOR Member files (*.org)|*.org"
            If CBool(.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                PrevBELTADORPath = .FileName
            Else
                Exit Sub
            End If
        End With
        LogFile = P_GetJstPath(PrevBELTADORPath) & "Prev import log.txt"
        ' LogOk guards every later log write; if the log cannot be created, the import still runs
        ' with nothing logged.
        LogOk = True
        Try
            S = File.CreateText(LogFile)
        Catch ex As Exception
            MsgBox("Log file creation failed - Continueing without log file;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            LogOk = False
        End Try
        f_TmpConn = P_GetOleDBConn(PrevBELTADORPath, M)
        Try
            pTmp_da = New OleDbDataAdapter("SELECT * from OrgData_tbl", f_TmpConn)
            pTmp_da.Fill(pShowDS, "VerDatSet")
            pTmp_da.Dispose()
            ' The version is taken from the first row of OrgData_tbl; an empty table or a missing
            ' column throws here, and the import ends at EndOfProc.
            VersionSrce = CDbl(pShowDS.Tables("VerDatSet").Rows(0)("Version"))
            pShowDS.Tables.Remove("VerDatSet")
        Catch ex As Exception
            MsgBox("Retreive member version info failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            GoTo EndOfProc
        End Try
        ' Accepted range is 2.1 to pOrgVer inclusive; for example, a 2.0 file is rejected as too
        ' old and a file at exactly pOrgVer is accepted.
        If VersionSrce > pOrgVer Then
            MsgBox("Member file is from a newer version, can't import", MsgBoxStyle.Information,
                "Horse Show Assistant")
            GoTo EndOfProc
        ElseIf VersionSrce < 2.1 Then
            MsgBox("Member file version is too old, " & VersionSrce & ".0", MsgBoxStyle.Information,
                "Horse Show Assistant")
            If LogOk Then S.WriteLine("Member file version is too old, " & VersionSrce & ".0")
            GoTo EndOfProc
        End If
        pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        If LogOk Then
            S.WriteLine("Import from;")
            S.WriteLine(PrevBELTADORPath & "     ver " & VersionSrce)
            S.WriteLine("Import to;")
            S.WriteLine(pBELTADORPath & "BELTADOR ns.org" & "     ver " & pOrgVer)
            S.WriteLine(SepLine)
            S.WriteLine("Some fields may be truncated")
            S.WriteLine("For example, Member numbers are restricted to a length of 15 in V.4")
            S.WriteLine(vbCrLf & SepLine)
        End If
        ' copy v2 , v3 & v4 members that don't exist 
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Members_tbl", f_TmpConn)
        ' Only an existing connection that is closed aborts here; a Nothing connection passes this
        ' check.
        If f_TmpConn IsNot Nothing AndAlso f_TmpConn.State = ConnectionState.Closed Then
            MsgBox("Retreive member Data info failed.", MsgBoxStyle.Critical, "Horse Show Assistant")
            GoTo EndOfProc
        End If
        Cursor.Current = Cursors.WaitCursor
        Try
        pTmp_da.Fill(pShowDS, "SrceRS")
        pTmp_da.Dispose()
        RecSrceBELTADORCnt = pShowDS.Tables("SrceRS").Rows.Count ' get total records
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Members_tbl", pMemConn)
        pTmp_da.Fill(pShowDS, "DestRS")
        pTmp_dv = New DataView(pShowDS.Tables("DestRS"))
        ' The command builder supplies the insert command that pTmp_da.Update needs for the new
        ' member rows, so it must exist before the first Update.
        Dim cb1 As New OleDbCommandBuilder(pTmp_da)
        ' TableFlds is used 1-based: index F+1 holds source column F, so source fields are mapped
        ' by position; column 1 is the member number and column 16 the birthday.
        ReDim TableFlds(pShowDS.Tables("SrceRS").Columns.Count)
        For F = 0 To pShowDS.Tables("SrceRS").Columns.Count - 1
            TableFlds(F + 1) = pShowDS.Tables("SrceRS").Columns(F).ColumnName
        Next
        For NextID = 0 To RecSrceBELTADORCnt - 1
            MMemNam = CStr(pShowDS.Tables("SrceRS").Rows(NextID)(TableFlds(1)))
            ' Single quotes are doubled for the RowFilter literal, e.g. O'Neil becomes 'O''Neil';
            ' the lookup uses the untruncated number, while the stored number is cut to 15
            ' characters below.
            pTmp_dv.RowFilter = "MemNum = '" & Replace(MMemNam, "'", "''") & "'"
            If pTmp_dv.Count < 1 Then ' no match... import Member
                HRS = pShowDS.Tables("DestRS").NewRow()
                With pShowDS.Tables("SrceRS").Rows(NextID)
                    ' These cuts fit the destination limits: number 15, name 30, state 20
                    ' characters; other fields are copied as they are.
                    If Len(MMemNam) > 15 Then MMemNam = Mid(MMemNam, 1, 15)
                    HRS("MemNum") = MMemNam
                    fldval1 = .Item(TableFlds(2))
                    If Len(fldval1) > 30 Then fldval1 = Mid(CStr(fldval1), 1, 30)
                    HRS("MemNam") = fldval1
                    HRS("MemAdd_1") = .Item(TableFlds(3))
                    HRS("MemAdd_2") = .Item(TableFlds(4))
                    HRS("MemCity") = .Item(TableFlds(5))
                    fldval1 = .Item(TableFlds(6))
                    If Len(fldval1) > 20 Then fldval1 = Mid(CStr(fldval1), 1, 20)
                    HRS("MemState") = fldval1
                    HRS("MemZip") = .Item(TableFlds(7))
                    HRS("MemPhone") = .Item(TableFlds(8))
                    HRS("MemEmail") = .Item(TableFlds(9))
                    HRS("MemRegNo") = .Item(TableFlds(10))
                    HRS("MemPoints") = .Item(TableFlds(11))
                    ' The start date is turned into a short date string in the current culture
                    ' before storing; unlike the birthday, it has no null check.
                    fldval1 = Format(.Item(TableFlds(12)), "Short Date")
                    HRS("MemStartDat") = fldval1.ToString
                    HRS("MemFeeBal") = .Item(TableFlds(13))
                    HRS("MemAmatNo") = .Item(TableFlds(14))
                    HRS("MemMiscID") = .Item(TableFlds(15))
                    fldval1 = .Item(TableFlds(16))
                    ' A null birthday is stored as an empty string rather than being formatted.
                    If fldval1 Is System.DBNull.Value Then
                        fldval1 = ""
                    Else
                        fldval1 = Format(fldval1, "Short Date")
                    End If
                    HRS("MemBirthday") = fldval1.ToString
                End With
                Dim err As Boolean = False
                Try
                    ' Adding and updating one row at a time keeps failures separate; on failure,
                    ' RejectChanges on the still Added row removes it from DestRS, so later Update
                    ' calls do not retry it.
                    pShowDS.Tables("DestRS").Rows.Add(HRS)
                    pTmp_da.Update(pShowDS, "DestRS")
                Catch ex As Exception
                    RecErrors += 1
                    err = True
                    If HRS.RowState = DataRowState.Added Then HRS.RejectChanges()
                    If LogOk Then S.WriteLine("Could not add Member No. '" & MMemNam & "' because,")
                    If LogOk Then S.WriteLine(ex.Message)
                    If LogOk Then S.WriteLine(SepLine)
                Finally
                    ' The Finally counts a member as copied only when the catch block did not set
                    ' err.
                    If Not err Then RecCopied += 1
                End Try
            Else ' record exists
                ' An existing member number counts toward RecErrors, so that total mixes
                ' duplicates and failed inserts.
                RecErrors += 1
                If LogOk Then S.WriteLine("Could not add Member No. '" & MMemNam & "' because,")
                If LogOk Then S.WriteLine("Member No. exsists")
                If LogOk Then S.WriteLine(SepLine)
            End If
        Next
        pShowDS.Tables.Remove("SrceRS")
        pTmp_dv.Dispose()
        cb1.Dispose()
        ' horses
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Horses_tbl", f_TmpConn)
        pTmp_da.Fill(pShowDS, "HorSrceRS")
        pTmp_da.Dispose()
        RecSrceHACnt = pShowDS.Tables("HorSrceRS").Rows.Count ' all horses
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Horses_tbl", pMemConn)
        pTmp_da.Fill(pShowDS, "HorDestRS")
        pTmp_dv = New DataView(pShowDS.Tables("HorDestRS"))
        ' As with cb1, this builder gives pTmp_da the insert command for HorDestRS.
        Dim cb As New OleDbCommandBuilder(pTmp_da)
        ReDim TableFlds(pShowDS.Tables("HorSrceRS").Columns.Count)
        For F = 0 To pShowDS.Tables("HorSrceRS").Columns.Count - 1
            TableFlds(F + 1) = pShowDS.Tables("HorSrceRS").Columns(F).ColumnName
        Next
        With pShowDS.Tables("HorSrceRS")
            For NextID = 0 To RecSrceHACnt - 1
                With .Rows(NextID)
                    MMemNum = CStr(.Item(TableFlds(1)))
                    HFostStr = CStr(.Item(TableFlds(2)))
                End With
                ' Horse keys are truncated before matching, so two source names that differ only
                ' after character 30 match the same destination horse.
                If Len(MMemNum) > 15 Then MMemNum = Mid(MMemNum, 1, 15)
                If Len(HFostStr) > 30 Then HFostStr = Mid(HFostStr, 1, 30)

                ' A horse is a duplicate only when both the member number and the horse name
                ' match; the same horse name under two members is imported twice.
                pTmp_dv.RowFilter = "MemNumH = '" & Replace(MMemNum, "'", "''") & "' AND MemHNam = '" & Replace(HFostStr, "'", "''") & "'"
                If pTmp_dv.Count < 1 Then ' no match... import horse
                    HRS = pShowDS.Tables("HorDestRS").NewRow()
                    With HRS
                        ' Only the member number and horse name are copied; other destination
                        ' columns keep their defaults.
                        .Item("MemNumH") = MMemNum
                        .Item("MemHNam") = HFostStr
                    End With
                    Dim err As Boolean = False
                    Try
                        pShowDS.Tables("HorDestRS").Rows.Add(HRS)
                        pTmp_da.Update(pShowDS, "HorDestRS")
                    Catch ex As Exception
                        RecErrors += 1
                        err = True
                        If HRS.RowState = DataRowState.Added Then HRS.RejectChanges()
                        If LogOk Then S.WriteLine("Could not add horse '" & HFostStr & "' for '" & MMemNum & "' because,")
                        If LogOk Then S.WriteLine(ex.Message)
                        If LogOk Then S.WriteLine(SepLine)
                    Finally
                        If Not err Then HRecCopied += 1
                    End Try
                Else ' fault, record exists
                    RecErrors += 1
                    If LogOk Then S.WriteLine("Could not add horse '" & HFostStr & "' because,")
                    If LogOk Then S.WriteLine("'" & HFostStr & "' exsists for Member No. '" & MMemNum & "'")
                    If LogOk Then S.WriteLine(SepLine)
                End If
            Next

        End With
        ' DestRS and HorDestRS stay in pShowDS here; the cleanup at EndOfProc removes whichever of
        ' the four work tables remain.
        pShowDS.Tables.Remove("HorSrceRS")
        cb.Dispose()
        If LogOk Then S.WriteLine(SepLine)
        If LogOk Then S.WriteLine(CStr(RecCopied) & " Members added")
        If LogOk Then S.WriteLine(CStr(HRecCopied) & " Horses added")
        ' The totals are written only after both loops finish; an exception caught by the outer
        ' Try skips them.
        If LogOk Then S.WriteLine(CStr(RecErrors) & " Errors/Discrepances")
        Catch ex As Exception
            MsgBox("Import failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
' Reached after a rejected version, a failed read, an import exception or a normal finish; only
' cancelling the dialog leaves the method earlier.
EndOfProc:
        If LogOk Then S.Close()
        ' Restores the working directory saved at the start, since the file dialog can change the
        ' current directory.
        ChDir(CurPath)
        pTmp_da.Dispose()
        If Not pTmp_dv Is Nothing Then pTmp_dv.Dispose()
        With pShowDS
            If Not .Tables("DestRS") Is Nothing Then .Tables.Remove("DestRS")
            If Not .Tables("SrceRS") Is Nothing Then .Tables.Remove("SrceRS")
            If Not .Tables("HorDestRS") Is Nothing Then .Tables.Remove("HorDestRS")
            If Not .Tables("HorSrceRS") Is Nothing Then .Tables.Remove("HorSrceRS")
        End With
        CloseImportConn()
        Cursor.Current = Cursors.Default
        ' The message names the log path even when the log could not be created; only an existing
        ' log is then opened with its associated program.
        MsgBox("Done; For any results see  " & LogFile, MsgBoxStyle.Information, "Horse Show Assistant")
        If LogOk Then Process.Start(LogFile)
        Return
    End Sub
End Class
