' Clones an earlier exhibitor's entry into the entry form, drives the timer-based blink and pulse
' cues, and sends each print choice to its report builder. Typing an exhibitor number and calling
' CloneSearch(1) lists matching names, flags that exhibitor's classes in MultiSelect_tbl and
' starts the DLbox pulse. Double-clicking DLbox opens the picker, and TmrClonNam then waits for it
' to close before PopUpNam_list_Accept copies the chosen entry into the text boxes. Chk4HorsNams
' and CloneSearch(5) then resolve the horse name. All steps share pShowDS, pTmp_da, pTmp_dv and
' pMemConn, and each named temporary table is removed once read so the same name can be filled
' again.
Imports System.Windows.Forms
Imports System.Data
Imports dbAutoTrack.DataReports
Imports System.Data.OleDb
Imports System.Math
Imports System.Convert

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opt 1 searches by exhibitor number in Txt1 and Opt 5 lists horses by member number in Txt6.
    ''' Any other value does nothing.
    ''' </summary>
    Private Sub CloneSearch(ByVal Opt As Integer)
        Dim I As Integer
        Dim srcRst As DataView
        Dim destRst As DataView

        Select Case Opt
            Case 1
                DLbox.Visible = False
                PanelToSpeedUpBlink.Visible = False

                Dim szTypedExh As String = Txt1.Text
                ' An empty exhibitor number ends the search after DLbox is hidden, so no pulse is
                ' shown.
                If szTypedExh = "" Then Return

                ' Populate form list with exhibitor name(s) that match exhibitor number 
                pTmp_da = New OleDbDataAdapter("SELECT DISTINCT ShowExhNam, ShowExhNo FROM Entries_tbl WHERE ShowExhNo = ?", pShowConn)
                ' OleDb binds parameters by position to the ? placeholders, so the parameter name
                ' here is only a label.
                pTmp_da.SelectCommand.Parameters.AddWithValue("ShowExhNo", szTypedExh)
                ' Fill appends to a table that already exists, so the table is removed after
                ' reading to keep earlier searches out of the next list.
                pTmp_da.Fill(pShowDS, "QSDatSet")
                pTmp_dv = New DataView(pShowDS.Tables("QSDatSet"))
                If pTmp_dv.Count > 0 Then
                    ClonePikFrm.PopUpNam_list.Items.Clear()
                    For I = 0 To pTmp_dv.Count - 1
                        ' Rows are read from the table, not the view. With no filter or sort on
                        ' the view, both have the same order.
                        ClonePikFrm.PopUpNam_list.Items.Add(pShowDS.Tables("QSDatSet").Rows(I)("ShowExhNam"))
                    Next
                    pShowDS.Tables.Remove("QSDatSet")
                    ' Showing DLbox and starting TmrSizer makes the clone button pulse, telling
                    ' the user that matching exhibitors were found.
                    DLbox.Visible = True
                    PanelToSpeedUpBlink.Visible = True
                    TmrSizer.Enabled = True
                End If


                ' Lists every class the typed exhibitor has entered, one row per entry.
                pTmp_da = New OleDbDataAdapter("SELECT ShowExhNo, ClassNo FROM Entries_tbl WHERE ShowExhNo = ?", pShowConn)
                pTmp_da.SelectCommand.Parameters.AddWithValue("ShowExhNo", szTypedExh)
                pTmp_da.Fill(pShowDS, "SrceRS")  ' pTmp_da is destroyed after this line

                ' pTmp_da keeps this adapter, so the later Update and its command builder write
                ' back to MultiSelect_tbl.
                pTmp_da = New OleDbDataAdapter("SELECT * FROM MultiSelect_tbl", pShowConn)
                pTmp_da.Fill(pShowDS, "DestRS")

                srcRst = New DataView(pShowDS.Tables("SrceRS"))
                destRst = New DataView(pShowDS.Tables("DestRS"))
                For I = 0 To srcRst.Count - 1
                    ' ClassNo is put into the filter unquoted, so it compares as a number. For
                    ' ClassNo 12 the filter is "Class_No = 12", and the first matching MultiSelect
                    ' row gets OtherExhNa set to True.
                    destRst.RowFilter = "Class_No = " & pShowDS.Tables("SrceRS").Rows(I)("ClassNo")
                    destRst(0)("OtherExhNa") = True
                Next

                Dim cb As OleDbCommandBuilder
                ' Mapping the default source table "Table" to DestRS makes Update(pShowDS) write
                ' only the DestRS changes through the commands that the builder derives from the
                ' SELECT *.
                pTmp_da.TableMappings.Add("Table", "DestRS")
                cb = New OleDbCommandBuilder(pTmp_da)
                Try
                    pTmp_da.Update(pShowDS)
                Catch ex As Exception
                    ' A failed save is reported, and the cleanup below still runs.
                    MsgBox("Update Multi-Select 1 dataset failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                End Try

                cb.Dispose()
                destRst.RowFilter = ""
                With pShowDS
                    ' Removing both tables lets the next call fill SrceRS and DestRS again from
                    ' scratch.
                    .Tables.Remove("SrceRS")   ' Remove tables
                    .Tables.Remove("DestRS")
                End With
                srcRst.Dispose()
                destRst.Dispose()

            Case 5

                Dim szTypedMem As String = Txt6.Text

                If szTypedMem = "" Then Return

                ' Populate form list with horse name(s)
                HorsPikFrm.PopUpHors_list.Items.Clear()

                ' Horse records are in the member database, so a separate connection is opened for
                ' this list.
                pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)

                pTmp_da = New OleDbDataAdapter("SELECT * FROM Horses_tbl WHERE MemNumH = ?", pMemConn)
                pTmp_da.SelectCommand.Parameters.AddWithValue("MemNumH", szTypedMem)
                pTmp_da.Fill(pShowDS, "QHDatSet")
                pTmp_dv = New DataView(pShowDS.Tables("QHDatSet"))
                If pTmp_dv.Count > 0 Then
                    For I = 0 To pTmp_dv.Count - 1
                        HorsPikFrm.PopUpHors_list.Items.Add(pShowDS.Tables("QHDatSet").Rows(I)("MemHNam"))
                    Next
                    pShowDS.Tables.Remove("QHDatSet")
                    pTmp_dv.RowFilter = ""
                    pTmp_dv.Dispose()
                    pMemConn.Close()
                End If
                ' This closes the connection in the case where no horse matched and the block
                ' above did not close it.
                If pMemConn.State = ConnectionState.Open Then pMemConn.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Opens the exhibitor picker without blocking. TmrClonNam then polls until pClnDlgOpn is
    ''' cleared and runs the accept step.
    ''' </summary>
    Private Sub DLbox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLbox.DoubleClick

        With ClonePikFrm
            .SelLbl.Text = "Select an exhibitor"
            .Show()
            .Activate()
        End With
        ' Set here as well as in the list's Activated, which Mono raises later, via the window manager.
        pClnDlgOpn = True
        TmrClonNam.Enabled = True

    End Sub

    ''' <summary>
    ''' Copies the chosen exhibitor's entry fields into the form. If nothing is selected, nothing
    ''' changes and no flag is set.
    ''' </summary>
    Private Sub PopUpNam_list_Accept()

        If ClonePikFrm.PopUpNam_list.SelectedIndex = -1 Then Return
        pClnDlgNamChsn = True
        Dim szExhNam As String = ClonePikFrm.PopUpNam_list.SelectedItem.ToString
        Dim szTypedExh As String = Txt1.Text
        pTmp_da = New OleDbDataAdapter("SELECT * from Entries_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "QSDblSet")
        pTmp_dv = New DataView(pShowDS.Tables("QSDblSet"))

        ' Single quotes are doubled so that a name such as O'Neil becomes 'O''Neil' and the filter
        ' expression still parses.
        pTmp_dv.RowFilter = "ShowExhNo = '" & Replace(szTypedExh, "'", "''") & "' AND ShowExhNam = '" & Replace(szExhNam, "'", "''") & "'"

        ' From here to the end of the method, any failing statement is skipped. A DBNull field or
        ' an empty view leaves that text box unchanged, and the method keeps going.
        On Error Resume Next
        Txt2.Text = pTmp_dv(0)("HorseName")
        Txt3.Text = pTmp_dv(0)("ShowExhNam")
        Txt4.Text = pTmp_dv(0)("RegNo")

        Txt6.Text = pTmp_dv(0)("MemberNumber")
        Txt7.Text = pTmp_dv(0)("ExhibitorPhone")
        Txt8.Text = pTmp_dv(0)("OwnerName")
        Txt9.Text = pTmp_dv(0)("OwnerState")
        Txt10.Text = pTmp_dv(0)("AmateurNo")
        Txt11.Text = pTmp_dv(0)("MiscID")
        Txt12.Text = pTmp_dv(0)("Email")

        ' Populate all fields then Clean up
        pShowDS.Tables.Remove("QSDblSet")
        pTmp_dv.RowFilter = ""
        pTmp_dv.Dispose()
        pTmp_da.Dispose()

        ' Txt1 is greyed and locked so the cloned exhibitor number stays as it is.
        Txt1.BackColor = Color.LemonChiffon
        Txt1.Enabled = False

        ' Look for exhibitor's horse(s)
        ' Return to form will happen when 'MultiClsBut_Click' event happens - HorsPikFrm will pick-up a form or tell user it needs to be added
        If Txt6.Text <> "" Then Chk4HorsNams(Txt6.Text)
        ' Raising the MultiClsBut click moves the flow on to the next step.
        MultiClsBut.PerformClick()
    End Sub

    ''' <summary>
    ''' One horse for the member number fills Txt2 directly. Several enable the green list button
    ''' and load the horse picker through CloneSearch(5). None leaves Txt2 as the cloned entry set
    ''' it.
    ''' </summary>
    Private Sub Chk4HorsNams(ByVal MemNumb As String)

        ' Routine checks to see if the exhibitors horse can be found with the membership #.
        ' Need to pick-up the horse name so the in-ring cards can be looked up

        ShowHorsLstBut.Enabled = False
        ShowHorsLstBut.BackColor = Color.Transparent

        pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Horses_tbl", pMemConn)
        pTmp_da.Fill(pShowDS, "FndHorSet")
        pTmp_dv = New DataView(pShowDS.Tables("FndHorSet"))
        ' Quotes are doubled here for the same reason as in the exhibitor filter.
        pTmp_dv.RowFilter = "MemNumH = '" & Replace(MemNumb, "'", "''") & "'"

        If pTmp_dv.Count > 0 Then
            If pTmp_dv.Count = 1 Then
                ' User filled out membership so pick the horse name up from the members form
                Txt2.Text = pTmp_dv(0)("MemHNam")
            Else
                ' User didn't fill out membership # make them pick the horse from one # for horses
                ShowHorsLstBut.Enabled = True
                ShowHorsLstBut.BackColor = pWPgrn
                CloneSearch(5)
            End If
        End If

        pShowDS.Tables.Remove("FndHorSet")
        pTmp_dv.RowFilter = ""
        pTmp_dv.Dispose()
        pMemConn.Close()
    End Sub

    ''' <summary>
    ''' Copies the picked horse name into Txt2. With no selection, Txt2 keeps its value.
    ''' </summary>
    Private Sub PopUpHors_list_Accept()
        If HorsPikFrm.PopUpHors_list.SelectedIndex = -1 Then
            Exit Sub
        Else
            Txt2.Text = HorsPikFrm.PopUpHors_list.SelectedItem.ToString
        End If
    End Sub

    ''' <summary>
    ''' Each tick flips one visual state for each active flag, so a flag being set makes its control
    ''' blink at the timer's interval. Unsaved edits blink the Update caption, editing blinks
    ''' BluBox, and adding blinks the OK caption.
    ''' </summary>
    Private Sub TmrBluBx_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrBluBx.Tick

        If pBxsDrty Then
            If UpdBut.Text = "" Then
                UpdBut.Text = "&Update"
            Else
                UpdBut.Text = ""
            End If
        End If
        If pInEdit Then
            If BluBox.Visible Then
                BluBox.Visible = False
            Else
                BluBox.Visible = True
            End If
        End If
        If pDoingAddNew Then
            If OKBut.Text = "" Then
                OKBut.Text = "&OK"
            Else
                OKBut.Text = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' The counter rises each time the box hides. On the third hide the counter reaches 3, so the
    ''' timer stops with WhtBox hidden and the counter is reset for the next use.
    ''' </summary>
    Private Sub TmrWhtBx_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrWhtBx.Tick

        If WhtBox.Visible Then
            WhtBox.Visible = False
            f_WhtBxCntr += 1

            If f_WhtBxCntr > 2 Then
                TmrWhtBx.Enabled = False
                f_WhtBxCntr = 0
            End If
        Else
            WhtBox.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' f_Sizer steps by 2 between about -2 and 16, so DLbox ranges from 18 to 36 pixels while
    ''' staying centred at (38, 66). For example, f_Sizer 6 gives a 26x26 box at Left 25, Top 53.
    ''' </summary>
    Private Sub TmrSizer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrSizer.Tick

        If f_Sizer > 14 Then f_SizerGoBig = False
        If f_Sizer < 0 Then
            f_Sizercnt += 1
            f_SizerGoBig = True
        End If
        ' When f_Sizer reaches 16 (>14) the direction turns down. When it falls to -2 (<0) it
        ' turns up and one cycle is counted.
        If f_SizerGoBig Then
            f_Sizer += 2
        Else
            f_Sizer -= 2
        End If
        With DLbox
            .Width = 20 + f_Sizer
            .Height = 20 + f_Sizer
            .Left = 38 - .Width / 2
            .Top = 66 - .Height / 2
        End With
        ' This check comes after the resize, so on the third cycle the box is drawn at 20x20 (Left
        ' 28, Top 56) before the state is reset and the timer stops.
        If f_Sizercnt > 2 Then
            f_SizerGoBig = True
            f_Sizercnt = 0
            f_Sizer = 0
            TmrSizer.Enabled = False
            Return
        End If

    End Sub

    ''' <summary>
    ''' Polls until the exhibitor picker has cleared pClnDlgOpn, then stops itself so the accept
    ''' step runs only once.
    ''' </summary>
    Private Sub TmrClonNam_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrClonNam.Tick

        If pDoingAddNew And Not pClnDlgOpn Then
            TmrClonNam.Enabled = False
            PopUpNam_list_Accept()
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the horse picker, using pHorsDlgOpn.
    ''' </summary>
    Private Sub TmrHorsPik_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrHorsPik.Tick

        If pDoingAddNew And Not pHorsDlgOpn Then
            TmrHorsPik.Enabled = False
            PopUpHors_list_Accept()
        End If
    End Sub

    ''' <summary>
    ''' pRptTypeStr is set before each builder runs because the builders print it as the report
    ''' title. Values 9 and 14 open their own dialogs instead, and any value outside 0 to 17 does
    ''' nothing.
    ''' </summary>
    Public Sub ParsePrnChoice()
        Select Case pPrnType
            Case 0

                pRptTypeStr = "Score Sheet"
                SetScoreSheetReport()
            Case 1
                pRptTypeStr = "End of Show Report"
                SetShowEndReport()
            Case 2
                pRptTypeStr = "Class Description List"
                SetClassListReport()
            Case 3
                pRptTypeStr = "Exhibitor Report"
                SetExhReport()
            Case 4
                pRptTypeStr = "Member Roster"
                SetMemRosReport()
            Case 5
                pRptTypeStr = "Member Profile"
                SetMemProReport()
            Case 6
                pRptTypeStr = "Member Age Group"
                SetMemAgeReport()
            Case 7
                pRptTypeStr = "Show Callout"
                SetShoClOutReport()
            Case 8
                pRptTypeStr = "Grounds Fees Report"
                SetGndFeesReport()
            Case 9
                CallPayoutsSheetDLG()
            Case 10
                pRptTypeStr = "Receipt Statement"
                SetReceiptReport()
            Case 11
                pRptTypeStr = "Division Callout"
                SetDivShoClOutReport()
            Case 12
                pRptTypeStr = "Division Points Report"
                SetDivReport()
            Case 13
                pRptTypeStr = "Cancelled Class Report"
                SetCanExhReport()
            Case 14
                ' Has its own DLG
                CallMosRsltDLG()

            Case 15
                pRptTypeStr = "MOS Score Sheet"
                SetMosScoreSheetReport()
            Case 16
                pRptTypeStr = "Custom High Points"
                SetBadHiPontsReport()
            Case 17
                pRptTypeStr = "Member High Points"
                SetMemHiPontsReport()

        End Select

    End Sub

    Private Sub CallPayoutsSheetDLG()
        Dim res As Integer

        ' Get current (default) folder so it can be reset after prn
        pCurFolder = CurDir$()

        ' res starts at 0, so the dialog always opens at least once. A result of 1 prints and
        ' shows the dialog again, and only 2 (Cancel) ends the loop.
        Do While res <> 2
            res = PayOutSht.ShowDialog
            If res = 1 Then
                pRptTypeStr = "Payout Sheet"
                SetPayOutSheetReport()
                ' The folder saved above is restored after printing, and the last-printed text is
                ' refreshed from pLstPayPrtd.
                ChDir(pCurFolder)
                LstPayPrnt.Text = pLstPayPrtd
            End If
            PayOutSht.Close()
        Loop
    End Sub

    Private Sub SetScoreSheetReport()

        Dim Rs As New DataSet
        Dim SQLQ As String
        Dim DA As OleDbDataAdapter

        Dim RptSSht As RptScorSht
        Dim Rptviewer As Rpt_Viewer
        Dim COPYNR As Integer

        Try
            Cursor.Current = Cursors.WaitCursor
            RptSSht = New RptScorSht

            If pExhNumSort Then
                ' STR(LEN(...)) puts the digit count ahead of the number, so shorter numbers sort
                ' first. Numbers 9, 10 and 100 become " 19", " 210" and " 3100", giving 9, 10, 100
                ' instead of the text order 10, 100, 9.
                SQLQ = "SELECT * FROM ScrSht2Prnt_Q ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo"
            Else
                SQLQ = "SELECT * FROM ScrSht2Prnt_Q ORDER BY ShowExhNo"
            End If
            DA = New OleDbDataAdapter(SQLQ, pShowConn)

            DA.Fill(Rs)
            DA.Dispose()
            ' The "##,###" format turns 1234 into "1,234", and a count of 0 gives an empty string.
            pPrnTotalRec = (Format(Rs.Tables(0).Rows.Count, "##,###"))


            With RptSSht
                .DataSource = Rs
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5
                .L31.Text = pClass2Print
                ' The class name comes from the first row, so every row is taken to belong to the
                ' same class.
                .L33.Text = Rs.Tables(0).Rows(0).Item("ClassName")
                .Fnote.Text = "Registered to:  " & pRegNam
                .L40.Text = pShoName
                .L41.Text = pShoCity
                .L42.Text = pShoState
                .L28.Text = pPrnTotalRec
                .L27.Text = Format(pDateOfEvent, "MMMM d, yyyy")

                ' With pHideNamScorDht set, the horse, exhibitor and owner fields stay unbound and
                ' print blank.
                If pHideNamScorDht = False Then
                    .Dt2.DataField = "HorseName"   ' Set from new report
                    .Dt3.DataField = "ShowExhNam"
                    .Dt4.DataField = "OwnerName"
                End If

                .Dt1.DataField = "ShowExhNo"
                .Dt5.DataField = "OwnerState"
                .Dt6.DataField = "AmateurNo"
                .Dt7.DataField = "RegNo"

                .Generate()
            End With

            Rptviewer = New Rpt_Viewer
            Rptviewer.PrintViewer1.Document = RptSSht.Document
            If pScorSkipPP Then
                ' With pScorSkipPP set, copies print with no preview. A failed copy is reported and
                ' ends the printing, and pNumScrCopes of 0 prints nothing.
                For COPYNR = 1 To pNumScrCopes
                    Try
                        Rptviewer.PrintViewer1.Document.Print()

                    Catch ex As Exception
                        MsgBox("Printing score sheets failed;    " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Horse Show Assistant")
                        Exit For
                    End Try
                Next
            Else
                Try
                    ' Without pScorSkipPP the sheet goes to the preview dialog, which handles
                    ' printing itself.
                    Rptviewer.ShowDialog()
                Catch ex As Exception

                End Try
                Rptviewer.Close()
            End If
            Rptviewer.Dispose()

        Finally
            ' The Finally block runs even when building or printing throws, so the data is
            ' released and the wait cursor is always reset.
            Rs.Clear()
            Rs.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub SetClassListReport()

        Dim DA As OleDbDataAdapter
        Dim Rs As New DataSet

        Dim RptCL As RptShoClassList
        Dim LogoImg As System.Drawing.Image = Nothing
        Dim RptViewer As Rpt_Viewer

        Try
            Cursor.Current = Cursors.WaitCursor
            RptCL = New RptShoClassList

            ' "ClassNo <" & pTotClassUsed + 1 limits the list to classes 1 to pTotClassUsed. For
            ' 40 used classes the filter reads "ClassNo <41".
            DA = New OleDbDataAdapter("SELECT * FROM ClassList_Q WHERE ClassNo <" & pTotClassUsed + 1, pShowConn)
            DA.Fill(Rs)
            DA.Dispose()
            pPrnTotalRec = (Format(Rs.Tables(0).Rows.Count, "##,###"))

            With RptCL
                .DataSource = Rs
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5
                ' The logo is kept open until Finally disposes it, after the viewer has closed,
                ' because the generated report still draws from it.
                If P_CheckLogo() = True Then
                    LogoImg = System.Drawing.Image.FromFile(pOrgLogoPath)
                    .RptLogo.Image = LogoImg
                End If

                .RepDateT.Text = Format(Date.Now, "MMMM d, yyyy")
                .RepDate.Text = .RepDateT.Text
                .ShowDate.Text = pDateOfEvent
                .ShowDate2.Text = pDateOfEvent
                .RptTypN.Text = pRptTypeStr
                .RptTypN2.Text = pRptTypeStr
                .ShowName.Text = pShoName

                .ShoNam.Text = pShoName
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail
                ' The comma is added only when both parts are present, so "Reno" with no state
                ' prints as "Reno".
                If pShoCity = "" Or pShoState = "" Then
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                .TRecs.Text = pPrnTotalRec
                .Fnote.Text = "Registered to:  " & pRegNam

                .CL3.DataField = "ClassNo"                       ' Set from new report
                .CL4.DataField = "ClassName"
                .CL5.DataField = "ClasExhCnt"
                ' The title page is printed only when pPrtTtlSht is set.
                .ReportHeader.Visible = pPrtTtlSht

                .Generate()
            End With

            RptViewer = New Rpt_Viewer
            RptViewer.PrintViewer1.Document = RptCL.Document

            Try
                RptViewer.ShowDialog()
            Catch ex As Exception
            End Try
            RptViewer.Close()
            RptViewer.Dispose()

            ' Next section is standard and doesn't change much between reports
        Finally
            If LogoImg IsNot Nothing Then LogoImg.Dispose()
            Rs.Clear()
            Rs.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds the exhibitor report from Exh2Prnt_Q. The header identifies the exhibitor from the
    ''' first row, and the detail lines list classes, places and points.
    ''' </summary>
    Private Sub SetExhReport()
        Dim DA As OleDbDataAdapter
        Dim Rs As New DataSet
        Dim RptEx As RptExh
        Dim LogoImg As System.Drawing.Image = Nothing
        Dim RptViewer As Rpt_Viewer

        Dim DR As DataRow

        Try
            Cursor.Current = Cursors.WaitCursor
            RptEx = New RptExh

            DA = New OleDbDataAdapter("SELECT * FROM Exh2Prnt_Q", pShowConn)
            DA.Fill(Rs)
            DA.Dispose()
            pPrnTotalRec = (Format(Rs.Tables(0).Rows.Count, "##,###"))

            With RptEx
                .DataSource = Rs
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5
                If P_CheckLogo() = True Then
                    LogoImg = System.Drawing.Image.FromFile(pOrgLogoPath)
                    .RptLogo.Image = LogoImg
                End If
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail
                .RepDate.Text = Format(Date.Now, "MMMM d, yyyy")
                .ShowDate.Text = pDateOfEvent
                .ShoNam.Text = pShoName

                If pShoCity = "" Or pShoState = "" Then
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                .TRecs.Text = pPrnTotalRec
                .TotClsUsd.Text = pTotClassUsed


                .RptTypN4.Text = pRptTypeStr

                .Fnote.Text = "Registered to:  " & pRegNam

            End With

            ' Optional fields are checked for DBNull and shown as empty text. Name, number, owner
            ' and owner state are assigned without a check.
            DR = Rs.Tables(0).Rows(0)
            RptEx.L6_1.Text = DR.Item("ShowExhNam")
            RptEx.L6_2.Text = DR.Item("ShowExhNo")

            If DR.Item("MemberNumber") Is DBNull.Value Then
                RptEx.L6_3.Text = String.Empty
            Else
                RptEx.L6_3.Text = DR.Item("MemberNumber")
            End If

            If DR.Item("RegNo") Is DBNull.Value Then
                RptEx.L6_4.Text = String.Empty
            Else
                RptEx.L6_4.Text = DR.Item("RegNo")
            End If

            RptEx.L6_5.Text = DR.Item("OwnerName")
            RptEx.L6_6.Text = DR.Item("OwnerState")

            If DR.Item("AmateurNo") Is DBNull.Value Then
                RptEx.L6_7.Text = String.Empty
            Else
                RptEx.L6_7.Text = DR.Item("AmateurNo")
            End If

            If DR.Item("MiscID") Is DBNull.Value Then
                RptEx.L6_8.Text = String.Empty
            Else
                RptEx.L6_8.Text = DR.Item("MiscID")
            End If

            If DR.Item("Email") Is DBNull.Value Then
                RptEx.L6_9.Text = String.Empty
            Else
                RptEx.L6_9.Text = DR.Item("Email")
            End If

            DR = Nothing

            With RptEx
                .CL3.DataField = "ClassNo"                       ' Set from new report
                .CL4.DataField = "ClassName"
                .ClsD3.DataField = "Place"
                .ClsD4.DataField = "ShowPoints"
                .ClsD5.DataField = "HorseName"
                .ClsD6.DataField = "ClasExhCnt"
                .ClsD7.DataField = "EvntTime"
                .Generate()
            End With

            RptViewer = New Rpt_Viewer
            RptViewer.PrintViewer1.Document = RptEx.Document

            ' Next section is standard and doesn't change much between reports
            Try
                RptViewer.ShowDialog()
            Catch ex As Exception
            End Try
            RptViewer.Close()
            RptViewer.Dispose()
        Finally
            If LogoImg IsNot Nothing Then LogoImg.Dispose()
            Rs.Clear()
            Rs.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
