Imports System.Data.OleDb
Imports dbAutoTrack.DataReports

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Cancelled Class Report "
    Private Sub SetCanExhReport()
        Dim newDS As New DataSet
        Dim nRecs As Integer
        Dim paid As Double

        Try
            Cursor.Current = Cursors.WaitCursor

            Dim CanClsRpt As RptExhCan = New RptExhCan

            '*********************************************************
            '   No need to filter as table only includes cancelled classes
            '*********************************************************
            Dim da As OleDbDataAdapter
            ' An empty pDelExhNum gives every cancelled class, grouped by exhibitor and then by
            ' time. A value limits the report to that exhibitor's rows flagged CanNew.
            If pDelExhNum = "" Then
                da = New OleDbDataAdapter("SELECT * FROM CanClass_Q  ORDER BY CanExhNo, CanWhen", pShowConn)
            Else
                da = New OleDbDataAdapter("SELECT * FROM CanClass_Q WHERE CanExhNo = ? AND CanNew = True", pShowConn)
                ' OLE DB binds ? placeholders by position, not by name, so the parameter order
                ' must match the order of the ? marks in the query.
                da.SelectCommand.Parameters.AddWithValue("@CanExhNo", pDelExhNum)
            End If

            da.Fill(newDS)   ' populate dataset

            da.Dispose()

            nRecs = newDS.Tables(0).Rows.Count
            ' The "##,###" format turns 1234 into "1,234". A count of zero formats to an empty
            ' string, so the count label is blank.
            pPrnTotalRec = Format(nRecs, "##,###")    'used on rpt

            '*********************************************************
            '*** Determine total amount of cancelled classes that have
            '*** been marked as Paid.
            ' * Used new named query (11/13/2005)
            '*********************************************************
            For RowCtr As Integer = 0 To nRecs - 1
                ' Only rows marked paid add their fee to the total. With fees 10 and 15 paid and
                ' 20 unpaid, the total is 25.
                If newDS.Tables(0).Rows(RowCtr).Item("CanClassPaid") = True Then
                    paid = paid + newDS.Tables(0).Rows(RowCtr).Item("ClassFee")
                End If
            Next

            With CanClsRpt
                .DataSource = newDS
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                '*********************************************************
                '*** Using text properties for setting values in footers.
                '*********************************************************

                If P_CheckLogo() = True Then
                    .RptLogo.Image = System.Drawing.Image.FromFile(pOrgLogoPath)  'optional
                End If

                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail

                .RepDate.Text = Format(Now, "MMMM d, yyyy")

                .ShowDate.Text = pDateOfEvent
                .ShowName.Text = pShoName

                ' The comma goes in only when both city and state are set. "Ocala" with no state
                ' prints "Ocala", while "Ocala" and "FL" print "Ocala, FL".
                If pShoCity = "" Or pShoState = "" Then
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                .Recnt.Text = pPrnTotalRec

                ' When nothing has been paid, CanTot keeps whatever text the report already holds.
                If paid > 0 Then
                    .CanTot.Text = Format(paid, "#,##0.00")
                End If

                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam

                '*********************************************************
                '***  * Define tag if "new" remove group header and footer.  * 
                '*********************************************************
                If pDelExhNum <> "" Then
                    ' In single-exhibitor mode there is only one group, so the group header, its
                    ' label and the subtotal are hidden.
                    .GrpSub.Visible = False
                    .GrpSubLbl.Visible = False
                    .RptTypN.Text = "NEWLY Cancelled Classes"

                    ' The exhibitor number is cleared here so that the next cancelled class report
                    ' prints the full list again instead of repeating this one exhibitor.
                    pDelExhNum = ""  'clear it after assignment (01/06/2006)
                End If

                '*********************************************************
                '*** Have to recouple data fields with records as 
                '*** handled in rpt viewer.
                '*********************************************************
                .ExhNo.DataField = "CanExhNo"
                .Can1.DataField = "CanExhNam"
                .Can2.DataField = "CanClassNo"
                .Can3.DataField = "CanWhen"
                .Can3.OutputFormat = "h:m tt * ddd M/dd/yy"
                .PdCb.DataField = "CanClassPaid"
                .Can4.DataField = "ClassFee"
                .Can4.OutputFormat = "#,##0.00"


                '***************************************************
                '*** Add this to any report.  Generally last line before DISP.
                .Generate()

                ' The viewer takes the Document built by Generate, so every DataSource, DataField
                ' and label value has to be set before Generate runs.
                Dim rptViewer As New Rpt_Viewer()
                rptViewer.PrintViewer1.Document = .Document

                '***************************************************
                'Check global flag to see if user opted to skip print preview.
                '(2/18/2006)
                If pCanSkipPP = True Then
                    Try
                        rptViewer.PrintViewer1.Document.Print() 'added on 1/26/05
                    Catch ex As Exception
                        MsgBox("Printing the cancelled class report failed;    " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Horse Show Assistant")
                    End Try

                Else
                    Try  'try to show the form, otherwise user closed by clicking "X"
                        rptViewer.ShowDialog()
                    Catch ex As Exception
                    End Try

                    ' Close runs only on the preview path. On the direct-print path the viewer was
                    ' never shown.
                    rptViewer.Close()
                End If
                rptViewer.Dispose()
                If .RptLogo.Image IsNot Nothing Then .RptLogo.Image.Dispose()

            End With

        Finally
            ' This runs on every exit path, including exceptions, so the dataset is released and
            ' the wait cursor is always reset.
            newDS.Clear()
            newDS.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub
#End Region


#Region " Dividend Point Report --> Summary of Cancelled Classes "
    '******************************************************************
    ' Follow steps in "Set Dividend Points Report".  This should be 
    ' refactored to have only the code that differs (5/10/05).
    '******************************************************************
    Private Sub SetBadHiPontsReport()
        ' This builds the points summary for the classes marked BdSelected. The list of their
        ' class numbers is printed above the ranking, which is ordered by total show points and
        ' then by owner name.
        Dim exhClasList As String

        Dim da As OleDbDataAdapter
        Dim xDS As DataSet

        CusHiPnts.ShowDialog()
        CusHiPnts.Close()

        ' pCusDlgRet is set by the criteria dialog. When it is False the method returns before the
        ' Try, so P_ClearBadSel is not called on that path.
        If Not pCusDlgRet Then Exit Sub

        xDS = New DataSet
        Cursor.Current = Cursors.WaitCursor    'turn on wait pointer

        Try
            Dim rpt As RptDivPts = New RptDivPts
            da = New OleDbDataAdapter("SELECT * FROM BadDivRptFinal_Q ORDER BY SumOfShowPoints DESC, OwnerName ASC", pShowConn)
            da.Fill(xDS)   ' populate dataset

            da.Dispose()

            'Added on 11/06/2005 ***********************************************
            pTmp_da = New OleDbDataAdapter("SELECT * FROM BadPoints_tbl WHERE BdSelected = True", pShowConn)
            ' The selected classes are loaded into a temporary table inside the shared pShowDS and
            ' removed right after they are read. Fill appends to a table that already exists, so
            ' without the Remove a second run would list the classes twice.
            pTmp_da.Fill(pShowDS, "CntClasNam")
            For ctr As Integer = 0 To pShowDS.Tables("CntClasNam").Rows.Count - 1
                exhClasList = exhClasList & pShowDS.Tables("CntClasNam").Rows(ctr).Item("BdClass_No") & ", "
            Next
            pShowDS.Tables.Remove("CntClasNam")

            'Next, strip off the last comma and space
            If Len(exhClasList) >= 2 Then exhClasList = Mid(exhClasList, 1, Len(exhClasList) - 2)
            Debug.Print(Len(exhClasList))
            '***********************************************************************

            With rpt
                .DataSource = xDS
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                '*********************************************************
                '*** Using text properties for setting values in footers.
                '*********************************************************

                If P_CheckLogo() = True Then
                    .RptLogo.Image = System.Drawing.Image.FromFile(pOrgLogoPath)  'optional
                End If

                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail

                ' As in the cancelled class report, the comma appears only when both city and
                ' state are present.
                If pShoCity = "" Or pShoState = "" Then
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam
                .ShowName.Text = pShoName
                .ShowDate.Text = pDateOfEvent


                '*********************************************************
                '*** Have to manually recouple relation as built in criteria
                '*** screen when selecting (DivGrp).
                '*********************************************************

                .DivGrpDeclare.DataField = ""
                .DivGrpName.DataField = ""
                .DivGrpDeclare.Visible = False
                .DivGrpName.Visible = False
                .DbATLabel3.Visible = False

                'Here, I will use the LblTitle to get a description on the rpt
                If pCusDivRepDecTxt <> "" Then
                    .DescLab.Visible = True       'added 11/01/2005
                    .DescLab.Text = pCusDivRepDecTxt
                    ' The description is cleared once it has been used, so a later dividend report
                    ' does not show it unless it is entered again.
                    pCusDivRepDecTxt = ""       'cleared
                End If

                .ListOclass.Text = "Classes include:   " & exhClasList
                .ListOclass.Visible = True    'added 11/07/2005

                .DVS1.DataField = "SumOfShowPoints"
                .DVS2.DataField = "ShowExhNo"
                .DVS3.DataField = "OwnerName"
                .DVS4.DataField = "MemberNumber"

                '***************************************************
                '*** Add this to any report.  Generally last line before DISP.
                .Generate()

                Dim rptViewer As New Rpt_Viewer()
                rptViewer.PrintViewer1.Document = .Document
                '***************************************************
                Try  'try to show the form, otherwise user closed by clicking "X"
                    rptViewer.ShowDialog()
                Catch ex As Exception
                End Try

                rptViewer.Close()
                rptViewer.Dispose()
                If .RptLogo.Image IsNot Nothing Then .RptLogo.Image.Dispose()

            End With

        Finally
            xDS.Clear()
            xDS.Dispose()

            ' This sits in Finally, so it runs whether or not the report was built and shown.
            P_ClearBadSel()

            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region " Exhibitor List Members Report (Sorted by Age) "
    Private Sub SetMemHiPontsReport()
        Dim newDS As New DataSet
        Dim nRecs As Integer
        Dim sqlStr, nens As String

        Dim da As OleDbDataAdapter

        Try
            Cursor.Current = Cursors.WaitCursor    'turn on wait pointer

            Dim mbAgeRpt As RptMemAge = New RptMemAge

            '*** FIRST get the records from Member file
            sqlStr = "SELECT * FROM MemAgeGrp_Q WHERE Age BETWEEN " & _
                pMinAge & " AND " & pMaxAge & " ORDER BY MemPoints DESC, STR(LEN(MemNum)) + MemNum"

            da = New OleDbDataAdapter(sqlStr, pMemConn)
            da.Fill(newDS)   ' populate dataset

            da.Dispose()

            '********************************************
            ' Read newly loaded Members dataset (Added 9/04/2005)
            '********************************************
            nRecs = newDS.Tables(0).Rows.Count
            ' When nothing matches, the user gets a message and no report is built. The Finally
            ' block still runs on this early exit.
            If nRecs < 1 Then
                MsgBox("No records matched date range", MsgBoxStyle.Information, "Horse Show Assistant")

                newDS.Clear()
                newDS.Dispose()

                Cursor.Current = Cursors.Default    'return pointer to normal
                Exit Sub
            End If        '********************************************

            pPrnTotalRec = Format(nRecs, "##,###")

            With mbAgeRpt
                .DataSource = newDS
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN2.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam

                .OrgName2.Text = pOrgName

                '*** For Range
                nens = pMinAge & " to " & pMaxAge
                .AgeRange.Text = nens
                .RecCnt.Text = pPrnTotalRec

                '*********************************************************
                '*** Have to recouple data fields with records.
                '*********************************************************
                .MA1.DataField = "MemNum"
                .MA2.DataField = "MemRegNo"
                .MA3.DataField = "MemBirthday"
                .MA4.DataField = "Age"
                .MA5.DataField = "MemNam"
                .MA6.DataField = "MemMiscID"
                .MA7.DataField = "MemCity"
                .MA8.DataField = "MemState"
                .MA9.DataField = "MemPhone"
                .MA10.DataField = "MemPoints"

                '***************************************************
                '*** Add this to any report.  Generally last line before DISP.
                .Generate()
            End With

            Dim rptViewer As New Rpt_Viewer()
            rptViewer.PrintViewer1.Document = mbAgeRpt.Document

            'Uncommented on 7/18/04
            Try  'try to show the form, otherwise user closed by clicking "X"
                rptViewer.ShowDialog()
            Catch ex As Exception
            End Try

            rptViewer.Close()
            rptViewer.Dispose()

        Finally
            newDS.Clear()
            newDS.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub
#End Region

#Region " Call MOS Results Report Form "
    '****************************************************
    '* Added on 12/06/2005 ******************************
    '****************************************************
    Private Sub CallMosRsltDLG()
        Dim nKeep As Integer

        pCurFolder = CurDir()

        ' ShowDialog returns a DialogResult, where 1 is OK and 2 is Cancel. OK runs the report and
        ' Cancel ends the loop. Any other result just reopens the dialog.
        Do Until nKeep = 2   'Not "Exit"
            nKeep = MosRsltDlg.ShowDialog()

            If nKeep = 1 Then
                pRptTypeStr = "MOS Class Results"
                SetMosRsltsReport()
                ' After each report, the working folder is set back to the one saved before the
                ' dialog loop began.
                ChDir(pCurFolder)
            End If
            MosRsltDlg.Close()
        Loop

    End Sub
#End Region

#Region " MOS Show Results Report "
    '****************************************************
    '* Added on 12/06/2005 ******************************
    '****************************************************
    Private Sub SetMosRsltsReport()
        ' This prints the results for the class chosen in MosRsltDlg, sorted either by exhibitor
        ' number or as plain text depending on pExhNumSort.
        Dim newDS As New DataSet

        Dim da As OleDbDataAdapter
        Dim sql As String

        Try
            Cursor.Current = Cursors.WaitCursor    'turn on wait pointer

            Dim mosrslt As RptMosRsltSht = New RptMosRsltSht

            '****************************************************
            '* Added variable to distinguish betw sorts by horse number or owner (2/12/2006)
            '****************************************************
            If pExhNumSort Then
                ' This uses the same length-first key as the member age report, so exhibitor 9
                ' prints before 10. The other branch sorts as plain text, where "10" comes before
                ' "9".
                sql = "SELECT * FROM MosReslts2Prnt_Q ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo"  'ensures horse numbers sort as desired
            Else
                sql = "SELECT * FROM MosReslts2Prnt_Q ORDER BY ShowExhNo" 'use original
            End If

            da = New OleDbDataAdapter(sql, pShowConn)
            da.Fill(newDS)   ' populate dataset

            da.Dispose()

            pPrnTotalRec = Format(newDS.Tables(0).Rows.Count, "##,###")

            '**********************************************
            ' Adjust report and its properties + add dataset 
            '**********************************************
            With mosrslt
                .DataSource = newDS

                .MarginLeft = 0.5
                .MarginRight = 0.125
                .MarginTop = 0.25
                .MarginBottom = 0.25

                .Orientation = PageOrientation.Landscape    'Must be landscape

                '*************************************
                ' 12/06/2005 These labels are in the email title area at top of screen
                ' 12/07/2005 No longer displayed in screen ... values stored in pMosRslt2Print 
                '*************************************
                .L31.Text = pMosRslt2Print

                ' The division and class name in the heading are read from the first row of the
                ' results only.
                If newDS.Tables(0).Rows.Count > 0 Then
                    .L32.Text = newDS.Tables(0).Rows(0).Item("ClassDiv")
                    .L33.Text = newDS.Tables(0).Rows(0).Item("ClassName")
                End If

                .Fnote.Text = "Registered to:  " & pRegNam
                .L40.Text = pShoName

                .L41.Text = (pShoCity & ", " & pShoState)

                '*** For Range
                .L28.Text = pPrnTotalRec    '12/07/2005 Use from screen load    (12/12/2005)

                .L27.Text = Format(pDateOfEvent, "MMMM d, yyyy")   'use Access date 12/13/2005

                '*********************************************************
                '*** Have to recouple data fields with records.
                '*********************************************************
                .Dt2.DataField = "HorseName"
                .Dt3.DataField = "ShowExhNam"
                .Dt4.DataField = "OwnerName"
                .Dt1.DataField = "ShowExhNo"
                .Dt5.DataField = "OwnerState"
                .Dt6.DataField = "AmateurNo"
                .Dt7.DataField = "RegNo"
                .Dt9.DataField = "MemberNumber"
                .Dt10.DataField = "Place"

                '***************************************************
                '*** Add this to any report.  Generally last line before DISP.
                .Generate()
            End With

            Dim rptViewer As New Rpt_Viewer()
            rptViewer.PrintViewer1.Document = mosrslt.Document
            '***************************************************
            Try  'try to show the form, otherwise user closed by clicking "X"
                rptViewer.ShowDialog()
            Catch ex As Exception
            End Try
            rptViewer.Close()
            rptViewer.Dispose()

        Finally
            newDS.Clear()
            newDS.Dispose()

            Cursor.Current = Cursors.Default    'return pointer to normal
        End Try

    End Sub
#End Region

End Class
