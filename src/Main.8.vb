' Builds and previews four printable reports: a member roster, a single-member profile, members
' within an age range, and a show call-out list. Each method fills a DataSet from an OLE DB query
' on a shared connection field (pMemConn or pShowConn). It then sets margins, header labels and
' column bindings on a report object from form-level fields, calls Generate, and hands the
' resulting Document to a modal Rpt_Viewer. Callers must set fields such as pRptTypeStr, pMinAge,
' pMaxAge and pMemOnlyRostr beforehand. On every path, including the early exits, a Finally block
' clears and disposes the DataSet and restores the default cursor.
#Region " BELTADORMain region "

Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports dbAutoTrack.DataReports

Partial Public Class Main
    Inherits System.Windows.Forms.Form


#Region "Member Reports"

    ''' <summary>
    ''' Roster report with one detail row per member from MemRos_Q; the printed total is read from
    ''' the query's MemNumCnt column in the first row rather than counted from the rows.
    ''' </summary>
    Private Sub SetMemRosReport()
        Dim ds As New DataSet
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Dim RRep As New RptMemRos
            Dim MemData As New OleDbDataAdapter("SELECT * FROM MemRos_Q", pMemConn)
            MemData.Fill(ds)
            MemData.Dispose()

            'Check if any records were found
            If ds.Tables(0).Rows.Count < 1 Then
                ' An empty result ends the method with a message, and the Finally block still runs
                ' to restore the cursor.
                ds.Clear()
                ds.Dispose()
                MsgBox("No members found", MsgBoxStyle.Information, "Horse Show Assistant")
                Exit Sub
            End If

            ' Set PageInfo Label values ' 
            pPrnTotalRec = Format(ds.Tables(0).Rows(0)("MemNumCnt"), "##,###")
            ' pPrnTotalRec was just formatted with "##,###", so a MemNumCnt of 1234 prints as
            ' 1,234.
            With RRep
                .DataSource = ds ' Specifies the data source containing the fields that will be printed on the report
                .MarginLeft = 0.125F ' inches within top and left of paper
                .MarginRight = 0.25F
                .MarginTop = 0.5F
                .MarginBottom = 0.5F
                ' The logo is loaded only when P_CheckLogo returns True; the image is disposed
                ' after the viewer closes, which releases the loaded image.
                If P_CheckLogo() = True Then
                    .RptLogo.Image = Drawing.Image.FromFile(pOrgLogoPath)
                End If
                ' Prints the full month name, the day without a leading zero and a four-digit
                ' year.
                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN2.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " + pRegNam

                '-----------------------------
                ' Set Page Header org info  '
                '-----------------------------
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                ' Joins three fields into one "city, state zip" line.
                .Org4.Text = pOrgCity + ", " + pOrgState + " " + pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail
                '------------------------------


                '-----------------------------
                ' Set PageInfo Label values  '
                '-----------------------------

                .RecCnt.Text = pPrnTotalRec

                '-----------------------------------------
                ' Bind Report Data With Table Columns   '
                '-----------------------------------------
                .MR1.DataField = "MemNum"
                .MR2.DataField = "MemRegNo"
                .MR3.DataField = "MemNam"
                .MR4.DataField = "MemMiscID"
                .MR5.DataField = "MemCity"
                .MR6.DataField = "MemState"
                .MR7.DataField = "MemPhone"
                .MR8.DataField = "MemPoints"
                .MR9.DataField = "MemBirthday"
                .MR10.DataField = "MemZip"
                .MR11.DataField = "MemStartDat"
                .MR12.DataField = "MemEmail"

                ' HR1 is bound to MemHNam; the report header (title sheet) is shown only when
                ' pPrtTtlSht is True.
                .HR1.DataField = "MemHNam"
                .ReportHeader.Visible = pPrtTtlSht
                ' Generate must run after every binding and label is set, because the viewer only
                ' receives the finished Document.
                .Generate()

                Dim MsgFrm As New Rpt_Viewer

                MsgFrm.PrintViewer1.Document = .Document
                ' Any exception from the viewer dialog is swallowed, so the form, logo image and
                ' report are still closed and disposed below.
                Try
                    MsgFrm.ShowDialog()
                Catch ex As Exception

                End Try
                MsgFrm.Close()
                MsgFrm.Dispose()
                If .RptLogo.Image IsNot Nothing Then .RptLogo.Image.Dispose()
                .Dispose()

            End With
        Finally
            ds.Clear() : ds.Dispose()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Profile report that fills header labels MH1 to MH17 from the first row of MemProf_Q, with
    ''' HR1 bound to MemHNam for the data rows. There is no empty-result check, so the query must
    ''' return at least one row for Rows(0) to exist.
    ''' </summary>
    Private Sub SetMemProReport()
        Dim ds As New DataSet
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Dim RRep As New RptMemPro
            Dim MemDat As New OleDbDataAdapter("SELECT * FROM MemProf_Q", pMemConn)
            MemDat.Fill(ds)
            MemDat.Dispose()

            With RRep

                .DataSource = ds ' Specifies the data source containing the fields that will be printed on the report
                .MarginLeft = 0.125F ' inches within top and left of paper
                .MarginRight = 0.25F
                .MarginTop = 0.5F
                .MarginBottom = 0.5F
                If P_CheckLogo() = True Then
                    .RptLogo.Image = Drawing.Image.FromFile(pOrgLogoPath)
                End If

                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN2.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " + pRegNam
                '-----------------------------
                ' Set Page Header org info  '
                '-----------------------------
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity + ", " + pOrgState + " " + pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail
                '------------------------------


                ' Bind Report Header Data With Table Columns   '
                '-----------------------------------------
                .HR1.DataField = "MemHNam"
            End With

            ' Optional columns are tested against DBNull and shown as empty text. MemNam,
            ' MemNumPrn, MemAdd_1, MemCity, MemState, MemZip and MemStartDat are assigned
            ' directly, so these columns are expected to hold values.
            Dim MemRo As DataRow = ds.Tables(0).Rows(0)
            RRep.MH1.Text = MemRo.Item("MemNam")
            RRep.MH2.Text = MemRo.Item("MemNumPrn")
            RRep.MH3.Text = MemRo.Item("MemAdd_1")
            If MemRo.Item("MemAdd_2") Is DBNull.Value Then
                RRep.MH4.Text = String.Empty
            Else
                RRep.MH4.Text = MemRo.Item("MemAdd_2")
            End If
            RRep.MH5.Text = MemRo.Item("MemCity")
            RRep.MH6.Text = MemRo.Item("MemState")
            RRep.MH7.Text = MemRo.Item("MemZip")
            If MemRo.Item("MemBirthday") Is DBNull.Value Then
                RRep.MH8.Text = String.Empty
            Else
                RRep.MH8.Text = MemRo.Item("MemBirthday")
            End If
            If MemRo.Item("Age") Is DBNull.Value Then
                RRep.MH9.Text = String.Empty
            Else
                RRep.MH9.Text = MemRo.Item("Age")
            End If
            If MemRo.Item("MemPhone") Is DBNull.Value Then
                RRep.MH10.Text = String.Empty
            Else
                RRep.MH10.Text = MemRo.Item("MemPhone")
            End If
            If MemRo.Item("MemEmail") Is DBNull.Value Then
                RRep.MH11.Text = String.Empty
            Else
                RRep.MH11.Text = MemRo.Item("MemEmail")
            End If
            If MemRo.Item("MemRegNo") Is DBNull.Value Then
                RRep.MH12.Text = String.Empty
            Else
                RRep.MH12.Text = MemRo.Item("MemRegNo")
            End If
            If MemRo.Item("MemAmatNo") Is DBNull.Value Then
                RRep.MH13.Text = String.Empty
            Else
                RRep.MH13.Text = MemRo.Item("MemAmatNo")
            End If
            If MemRo.Item("MemMiscID") Is DBNull.Value Then
                RRep.MH14.Text = String.Empty
            Else
                RRep.MH14.Text = MemRo.Item("MemMiscID")
            End If
            If MemRo.Item("MemPoints") Is DBNull.Value Then
                RRep.MH15.Text = String.Empty
            Else
                RRep.MH15.Text = MemRo.Item("MemPoints")
            End If
            RRep.MH16.Text = MemRo.Item("MemStartDat")
            If MemRo.Item("MemFeeBal") Is DBNull.Value Then
                RRep.MH17.Text = String.Empty
            Else
                RRep.MH17.Text = MemRo.Item("MemFeeBal")
            End If

            ' Generate runs only after the header labels are filled, so they appear on the
            ' rendered pages.
            RRep.Generate()

            Dim MsgFrm As New Rpt_Viewer

            MsgFrm.PrintViewer1.Document = RRep.Document
            Try
                MsgFrm.ShowDialog()
            Catch ex As Exception

            End Try
            MsgFrm.Close()
            MsgFrm.Dispose()
            ' The logo image is disposed only if one was loaded.
            If RRep.RptLogo.Image IsNot Nothing Then RRep.RptLogo.Image.Dispose()
        Finally
            ds.Clear() : ds.Dispose()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Age-group report covering members whose Age lies between pMinAge and pMaxAge inclusive; both
    ''' bounds are concatenated straight into the SQL text.
    ''' </summary>
    Private Sub SetMemAgeReport()
        Dim ds As New DataSet
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Dim RRep As New RptMemAge
            ' Sorting on the length as text, then the number, orders member numbers numerically
            ' within each age. For example, LEN('9') gives " 1" + "9" and LEN('10') gives " 2" +
            ' "10", so " 19" sorts before " 210" and 9 comes before 10.
            Dim MemAgeSQL As String = "SELECT * FROM MemAgeGrp_Q WHERE Age BETWEEN " & pMinAge & " AND " & pMaxAge _
                               & " ORDER BY Age, STR(LEN(MemNum)) + MemNum"
            Dim MemAge As New OleDbDataAdapter(MemAgeSQL, pMemConn)

            MemAge.Fill(ds)
            MemAge.Dispose()

            Dim RecCnt As Int32 = ds.Tables(0).Rows.Count

            ' When no member falls in the range, a message is shown and the method exits; Finally
            ' disposes again and resets the cursor.
            If RecCnt < 1 Then
                MsgBox("No records matched date range", MsgBoxStyle.Information, "Horse Show Assistant")
                ds.Clear() : ds.Dispose()
                Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            ' Set PageInfo Label values ' 
            pPrnTotalRec = Format(RecCnt, "##,###")
            ' The total comes from Rows.Count here, so 1500 rows print as 1,500.
            With RRep
                .DataSource = ds ' Specifies the data source containing the fields that will be printed on the report
                .MarginLeft = 0.125F ' inches within top and left of paper
                .MarginRight = 0.25F
                .MarginTop = 0.5F
                .MarginBottom = 0.5F

                ' This report has no logo and shows only the organization name in its header.
                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN2.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " + pRegNam

                '-----------------------------
                ' Set Page Header org info  '
                '-----------------------------
                .OrgName2.Text = pOrgName
                ' Set PageInfo Label values  '
                '-----------------------------
                .AgeRange.Text = pMinAge & " to " & pMaxAge
                ' The AgeRange label shows the same bounds used in the WHERE clause, for example
                ' "10 to 17".
                .RecCnt.Text = pPrnTotalRec

                '-----------------------------------------
                ' Bind Report Data With Table Columns   '
                '-----------------------------------------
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
                .Generate()
            End With
            ' The viewer lifecycle matches the other reports: it is shown modally, any error is
            ' ignored, and then it is closed and disposed.
            Dim MsgFrm As New Rpt_Viewer

            MsgFrm.PrintViewer1.Document = RRep.Document
            Try
                MsgFrm.ShowDialog()
            Catch ex As Exception

            End Try
            MsgFrm.Close()
            MsgFrm.Dispose()

        Finally
            ds.Clear() : ds.Dispose()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

#End Region

#Region "Show Reports"

    ''' <summary>
    ''' Call-out report for the current show, read through pShowConn. When pMemOnlyRostr is set,
    ''' only rows with a non-empty MemberNumber are kept, and pRptTypeStr is overwritten; as a
    ''' shared field, the new value remains for later reports.
    ''' </summary>
    Private Sub SetShoClOutReport()  ' Show Call Out
        Dim ds As New DataSet
        Try
            Dim QueryToUse As String
            If pMemOnlyRostr Then
                pRptTypeStr = "Show CallOut MEMBERS"
                QueryToUse = "SELECT * FROM ShoCallOut_Q WHERE MemberNumber <> '' " _
                           & "ORDER BY ClassNo, Place, ShowExhNo"
            Else
                ' Both queries sort by class, then place, then exhibitor number; the grouping
                ' below relies on ClassNo being the first sort key.
                QueryToUse = "SELECT * FROM ShoCallOut_Q ORDER BY ClassNo, Place, ShowExhNo"
            End If
            ' The adapter is created before the wait cursor is set; the Fill call below is where
            ' the query runs.
            Dim CallOut As New OleDbDataAdapter(QueryToUse, pShowConn)

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Dim RRep As New RptShoCallOut

            CallOut.Fill(ds)
            CallOut.Dispose()
            ' An empty result shows a message and exits; the Finally block still clears the
            ' DataSet and resets the cursor.
            If ds.Tables(0).Rows.Count < 1 Then
                ds.Clear() : ds.Dispose()
                MsgBox("No member numbers found in show", MsgBoxStyle.Information, "Horse Show Assistant")
                Exit Sub
            End If
            pPrnTotalRec = Format(ds.Tables(0).Rows.Count, "##,###")
            With RRep
                .DataSource = ds ' Specifies the data source containing the fields that will be printed on the report
                .MarginLeft = 0.125F ' inches within top and left of paper
                .MarginRight = 0.25F
                .MarginTop = 0.5F
                ' The bottom margin is 1 inch here, against 0.5 inch in the member reports.
                .MarginBottom = 1.0F
                ' Set PageInfo Label values '
                .ShowName.Text = pShoName
                .ShowDate.Text = pDateOfEvent
                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " + pRegNam

                .RecCnt.Text = pPrnTotalRec
                ' The class count comes from the pTotClassUsed field, not from this query's rows.
                .ClassCnt.Text = pTotClassUsed
                ' Grouping breaks whenever ClassNo changes between consecutive rows, which only
                ' forms one group per class because the data is already sorted by ClassNo.
                .ClassGroupDeclare.DataField = "ClassNo" 'Group report section by first sort column

                ' A zero height collapses the group header band, so grouping adds no visible space
                ' between classes.
                .ClassGroup.Height = 0.0F
                .SC1.DataField = "ClassNo"
                .SC2.DataField = "Place"
                .SC3.DataField = "ShowExhNo"
                .SC4.DataField = "HorseName"
                .SC5.DataField = "ShowExhNam"
                .SC6.DataField = "EvntTime"
                .SC7.DataField = "MemberNumber"
                .SC8.DataField = "ShowPoints"
                .Generate()
            End With
            Dim MsgFrm As New Rpt_Viewer

            MsgFrm.PrintViewer1.Document = RRep.Document
            Try
                MsgFrm.ShowDialog()
            Catch ex As Exception

            End Try
            MsgFrm.Close()
            MsgFrm.Dispose()

        Finally
            ' Runs after the viewer closes or after an early exit, releasing the call-out data.
            ds.Clear() : ds.Dispose()
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

#End Region

End Class

#End Region
