' Builds and shows three on-screen reports: a receipt for one exhibitor, a grounds-fees listing
' for all exhibitors, and a division points standing. The receipt and grounds-fees reports share
' one pattern. They call P_DelTbleRecs on the scratch table InvRpt_tbl, copy rows from source
' queries into it through the shared adapter pTmp_da and an OleDbCommandBuilder, then read the
' rows back through InvRpt_Q into a fresh DataSet that is bound to report controls. Every report
' fills its header from the shared organization and show fields, generates, and opens a modal
' Rpt_Viewer. Finally blocks remove the working tables from pShowDS and call P_DelTbleRecs again,
' so each call starts with the same table names free.
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.VisualBasic

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Generate Various Reports "
    ''' <summary>
    ''' Runs four passes for the exhibitor in pFeeExhNum (riders, extra fees, classes, payouts) and
    ''' tags each copied row with an InvType label. The report orders rows by that label, so under a
    ''' case-insensitive sort "aaRiders" comes ahead of Class, Extra and Pay.
    ''' </summary>
    Public Sub SetReceiptReport()
        Dim InvSrceCmdBuildr As OleDbCommandBuilder
        Dim InvSrceRowNbr As Integer

        Dim CntInvRec As Integer
        Dim GenInvNewRow As DataRow

        Dim PayInvCmdBuildr As OleDbCommandBuilder
        Dim PayInvNewRow As DataRow
        Dim PayInvRowNbr As Integer
        Dim InvRptDS As DataSet = New DataSet
        Dim InvLogoImg As System.Drawing.Image = Nothing

        Cursor.Current = Cursors.WaitCursor

        Call P_DelTbleRecs("InvRpt_tbl", pShowConn)

        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT * FROM Entries_tbl WHERE ShowExhNo = ?", pShowConn)
        ' OleDb binds ? parameters by position, so the name is only a label. A Nothing exhibitor
        ' number is sent as an empty string instead of a null.
        pTmp_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pFeeExhNum, ""))
        ' Fill appends to an existing table of the same name, which is why InvSrceRS is removed
        ' after every pass; otherwise the next pass would count and copy the previous pass's rows
        ' again.
        pTmp_da.Fill(pShowDS, "InvSrceRS")
        CntInvRec = pShowDS.Tables("InvSrceRS").Rows.Count
        'Change the Cell Values in the Adaptors Data Table
        pTmp_da = New OleDbDataAdapter("SELECT * FROM InvRpt_tbl", pShowConn)
        ' InvDestRS is not removed between passes, so later passes fill it again from InvRpt_tbl.
        ' Update only writes rows in the Added state, so rows already saved are not inserted
        ' twice.
        pTmp_da.Fill(pShowDS, "InvDestRS")
        ' The builder derives the INSERT command from this adapter's SELECT on InvRpt_tbl, and
        ' Update inside the loop depends on it. It must be built after pTmp_da is reassigned to
        ' the destination query.
        InvSrceCmdBuildr = New OleDbCommandBuilder(pTmp_da)
        ' With zero source rows the range runs from 0 to -1, so the body never runs and the pass
        ' adds nothing.
        For InvSrceRowNbr = 0 To (CntInvRec - 1)

            ' Add a new Row to Table
            GenInvNewRow = pShowDS.Tables("InvDestRS").NewRow()
            'Build the Table Columns
            With pShowDS.Tables("InvSrceRS").Rows(InvSrceRowNbr)
                ' Rider rows carry zero quantity and zero amount, so they list the entries without
                ' changing the money columns.
                GenInvNewRow("InvType") = "aaRiders"
                GenInvNewRow("InvQty") = 0
                GenInvNewRow("InvDesc1") = .Item("ClassNo")
                GenInvNewRow("InvDesc2") = .Item("ShowExhNam")
                GenInvNewRow("InvAmt") = 0
                GenInvNewRow("InvExhNum") = .Item("ShowExhNo")
                GenInvNewRow("InvPaid") = False
            End With
            Try
                ' Each row is added and saved by itself. A successful Update marks the row
                ' Unchanged, so the next iteration's Update writes only the new row.
                pShowDS.Tables("InvDestRS").Rows.Add(GenInvNewRow)
                pTmp_da.Update(pShowDS, "InvDestRS")
            Catch e As Exception
                ' If Add itself threw, the row is still Detached and is skipped here. If Update
                ' threw, RejectChanges on an Added row removes it from the table, so later Updates
                ' do not retry the bad row.
                If GenInvNewRow.RowState = DataRowState.Added Then GenInvNewRow.RejectChanges()
                MsgBox("Adding Riders to current Receipt failed;    " & e.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next
        pShowDS.Tables.Remove("InvSrceRS")
        InvSrceCmdBuildr.Dispose()
        pTmp_da.Dispose()

        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT * FROM ExhFees_Q WHERE FeeExhNum = ?", pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("@FeeExhNum", If(pFeeExhNum, ""))
        pTmp_da.Fill(pShowDS, "InvSrceRS")
        CntInvRec = pShowDS.Tables("InvSrceRS").Rows.Count
        'Change the Cell Values in the Adaptors Data Table
        pTmp_da = New OleDbDataAdapter("SELECT * FROM InvRpt_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "InvDestRS")
        InvSrceCmdBuildr = New OleDbCommandBuilder(pTmp_da)
        For InvSrceRowNbr = 0 To (CntInvRec - 1)

            ' Add a new Row to Table
            GenInvNewRow = pShowDS.Tables("InvDestRS").NewRow()
            'Build the Table Columns
            With pShowDS.Tables("InvSrceRS").Rows(InvSrceRowNbr)
                GenInvNewRow("InvType") = "Extra"
                GenInvNewRow("InvQty") = .Item("FeeQty")
                GenInvNewRow("InvDesc1") = .Item("FeeDesc")
                GenInvNewRow("InvDesc2") = ""
                GenInvNewRow("InvAmt") = .Item("FeeAmt")
                GenInvNewRow("InvExhNum") = .Item("FeeExhNum")
                ' The VB "Yes/No" named format turns zero into "No" and any other number into
                ' "Yes", so InvPaid gets text here, while the rider pass stores False and the
                ' payout pass stores an empty string.
                GenInvNewRow("InvPaid") = Format(.Item("FeePaid"), "Yes/No")
            End With
            Try
                pShowDS.Tables("InvDestRS").Rows.Add(GenInvNewRow)
                pTmp_da.Update(pShowDS, "InvDestRS")
            Catch e As Exception
                If GenInvNewRow.RowState = DataRowState.Added Then GenInvNewRow.RejectChanges()
                MsgBox("Adding Grounds Fees to current Receipt failed;    " & e.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next
        pShowDS.Tables.Remove("InvSrceRS")
        InvSrceCmdBuildr.Dispose()
        pTmp_da.Dispose()

        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT * FROM ClasFees_Q WHERE ShowExhNo = ?", pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pFeeExhNum, ""))
        pTmp_da.Fill(pShowDS, "InvSrceRS")
        'Change the Cell Values in the Adaptors Data Table
        pTmp_da = New OleDbDataAdapter("SELECT * FROM InvRpt_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "InvDestRS")
        InvSrceCmdBuildr = New OleDbCommandBuilder(pTmp_da)
        ' Here the count is taken after the destination fill. It still reads only InvSrceRS, so
        ' the result matches the earlier passes.
        CntInvRec = pShowDS.Tables("InvSrceRS").Rows.Count
        For InvSrceRowNbr = 0 To (CntInvRec - 1)

            ' Add a new Row to Table
            GenInvNewRow = pShowDS.Tables("InvDestRS").NewRow()
            'Build the Table Columns
            With pShowDS.Tables("InvSrceRS").Rows(InvSrceRowNbr)
                ' Each class entry counts as one unit at its ClassFee. This pass and the payout
                ' pass also copy the exhibitor name into InvExhNam.
                GenInvNewRow("InvType") = "Class"
                GenInvNewRow("InvQty") = 1
                GenInvNewRow("InvDesc1") = .Item("ClassNo")
                GenInvNewRow("InvDesc2") = .Item("ClassName")
                GenInvNewRow("InvAmt") = .Item("ClassFee")
                GenInvNewRow("InvExhNum") = .Item("ShowExhNo")
                GenInvNewRow("InvExhNam") = .Item("ShowExhNam")
                GenInvNewRow("InvPaid") = Format(.Item("ClassPaid"), "Yes/No")
            End With
            Try
                pShowDS.Tables("InvDestRS").Rows.Add(GenInvNewRow)
                pTmp_da.Update(pShowDS, "InvDestRS")
            Catch e As Exception
                If GenInvNewRow.RowState = DataRowState.Added Then GenInvNewRow.RejectChanges()
                MsgBox("Adding Classes to current Receipt failed;    " & e.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next
        pShowDS.Tables.Remove("InvSrceRS")
        InvSrceCmdBuildr.Dispose()
        pTmp_da.Dispose()

        pTmp_da = New OleDbDataAdapter("SELECT * FROM ExhChkoutPay_Q WHERE ShowExhNo = ?", pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pFeeExhNum, ""))
        pTmp_da.Fill(pShowDS, "InvSrceRS")
        'Change the Cell Values in the Adaptors Data Table
        pTmp_da = New OleDbDataAdapter("SELECT * FROM InvRpt_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "InvDestRS")
        PayInvCmdBuildr = New OleDbCommandBuilder(pTmp_da)
        CntInvRec = pShowDS.Tables("InvSrceRS").Rows.Count
        For PayInvRowNbr = 0 To (CntInvRec - 1)

            ' Add a new Row to Table
            PayInvNewRow = pShowDS.Tables("InvDestRS").NewRow()
            'Build the Table Columns
            With pShowDS.Tables("InvSrceRS").Rows(PayInvRowNbr)
                PayInvNewRow("InvType") = "Pay"
                PayInvNewRow("InvQty") = 1
                PayInvNewRow("InvDesc1") = .Item("ClassNo")
                PayInvNewRow("InvDesc2") = .Item("PYPlace")
                ' A missing payout amount is treated as 0. Abs times -1 always stores a
                ' non-positive figure: 25 and -25 both become -25, so payouts reduce the receipt
                ' total.
                Dim xTmpAmt As Object = .Item("PYAmt")
                If xTmpAmt Is DBNull.Value Then xTmpAmt = 0
                xTmpAmt = Math.Abs(xTmpAmt) * -1
                PayInvNewRow("InvAmt") = xTmpAmt
                PayInvNewRow("InvExhNum") = .Item("ShowExhNo")
                PayInvNewRow("InvExhNam") = .Item("ShowExhNam")
                PayInvNewRow("InvPaid") = ""
                ' InvTime is filled only for payout rows, from the event time.
                PayInvNewRow("InvTime") = .Item("EvntTime")
            End With
            Try
                pShowDS.Tables("InvDestRS").Rows.Add(PayInvNewRow)
                pTmp_da.Update(pShowDS, "InvDestRS")
            Catch e As Exception
                If PayInvNewRow.RowState = DataRowState.Added Then PayInvNewRow.RejectChanges()
                MsgBox("Adding Payouts to current Receipt failed;    " & e.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next
        pShowDS.Tables.Remove("InvSrceRS")
        PayInvCmdBuildr.Dispose()
        pTmp_da.Dispose()


        ' The Try has no Catch, so the Finally cleanup runs and any report error then goes on to
        ' the caller.
        Try
            Dim EnNWRpt As New RptReceipt
            ' Prefixing InvDesc1 with STR of its length makes numeric class numbers sort by value.
            ' "9" becomes " 19" and "10" becomes " 210", so 9 comes before 10, whereas a plain
            ' text sort puts "10" first. This holds while lengths stay in one digit.
            Dim InvRpt_da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM InvRpt_Q  WHERE InvExhNum = ? ORDER BY InvType, STR(LEN(InvDesc1)) + InvDesc1", pShowConn)
            InvRpt_da.SelectCommand.Parameters.AddWithValue("@InvExhNum", If(pFeeExhNum, ""))
            ' An unnamed Fill creates the DataSet's first table, which is read as Tables(0) below.
            ' Fields such as RowSub come from InvRpt_Q, not from the columns written above.
            InvRpt_da.Fill(InvRptDS)
            InvRpt_da.Dispose()
            'Set the PRN Total Record Format
            pPrnTotalRec = Format(InvRptDS.Tables(0).Rows.Count, "##,###")

            With EnNWRpt
                'Attach the Data Set to the Report
                .DataSource = InvRptDS

                'Set Margins for Report
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                'Set Orginization Header
                If P_CheckLogo() = True Then
                    ' The image is kept in InvLogoImg so the Finally block can dispose it even if
                    ' generating or viewing fails.
                    InvLogoImg = System.Drawing.Bitmap.FromFile(pOrgLogoPath)
                    .RptLogo.Image = InvLogoImg
                End If
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                ' City, state and zip are joined with fixed separators, so empty parts still leave
                ' the comma and space.
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail

                'Set the City, State of the Show
                If pShoCity = "" Or pShoState = "" Then
                    ' If either part is empty there is no comma: a city with no state shows the
                    ' city alone, and both empty gives an empty label.
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                'Set the rest of the Report
                .RepDate.Text = Format(Now(), "MMMM d, yyyy")
                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam
                .ShowName.Text = pShoName
                .ShowDate.Text = pDateOfEvent

                'Bind the Report Controls to the Data Set
                .FeeGroupDeclare.DataField = "InvType"
                ' The exhibitor label is taken from pFeeExhNum, not from a data field, so it reads
                ' the same on every page.
                .ExhNo.Text = pFeeExhNum

                'Assign Data Fields to the Individual Rider Fields; Cells
                .IOS1.DataField = "InvQty"
                .IOS2.DataField = "InvDesc1"
                .IOS3.DataField = "InvDesc2"
                .IOS4.DataField = "InvAmt"
                .IOS5.DataField = "RowSub"
                .IOS6.DataField = "InvPaid"
                ' The amount and row subtotal columns show two decimals with grouping, for example
                ' 1234.5 as "1,234.50".
                .IOS4.OutputFormat = "#,##0.00"
                .IOS5.OutputFormat = "#,##0.00"

                '************************************************
                'Finally Run the Report on Screen
                .Generate()

                Dim Viewer As New Rpt_Viewer
                ' The viewer shows the report's finished document, so Generate must run first.
                Viewer.PrintViewer1.Document = .Document
                'Be ready to catch a War-Droid attempt to create
                'a 120' report file;   ie  Over 600 Pages?????
                Try
                    Viewer.ShowDialog()
                Catch ex As Exception
                    'Do Nothing with it
                End Try
                ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is
                ' disposed here explicitly.
                Viewer.Close()
                Viewer.Dispose()


            End With
        Finally
            ' Removing InvDestRS lets the next call's Fill rebuild it from InvRpt_tbl instead of
            ' appending to stale rows.
            pShowDS.Tables.Remove("InvDestRS")
            InvRptDS.Clear()
            InvRptDS.Dispose()
            If InvLogoImg IsNot Nothing Then InvLogoImg.Dispose()

            ' P_DelTbleRecs runs on InvRpt_tbl again, matching the call at the start of the
            ' method.
            Call P_DelTbleRecs("InvRpt_tbl", pShowConn)
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Copies fee rows for all exhibitors (no exhibitor filter) into InvRpt_tbl using the same
    ''' add-and-save-per-row loop as the receipt. It then reports them grouped by fee description.
    ''' </summary>
    Public Sub SetGndFeesReport()
        Dim GnFeeSrceCmdBuildr As OleDbCommandBuilder
        Dim GnFeeSrceRowNbr As Integer

        Dim CntGnFeeRec As Integer
        Dim GnFeeDestNewRow As DataRow
        Dim GnFeeRptDS As DataSet = New DataSet

        Cursor.Current = Cursors.WaitCursor
        Call P_DelTbleRecs("InvRpt_tbl", pShowConn)

        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT * FROM ExhFees_Q", pShowConn)
        pTmp_da.Fill(pShowDS, "GndFeeSrceRS")
        ' Like InvSrceRS in the receipt, GndFeeSrceRS is removed after the loop so the next call's
        ' Fill starts empty.
        CntGnFeeRec = pShowDS.Tables("GndFeeSrceRS").Rows.Count
        'Change the Cell Values in the Adaptors Data Table
        pTmp_da = New OleDbDataAdapter("SELECT * FROM InvRpt_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "GndFeeDestRS")
        GnFeeSrceCmdBuildr = New OleDbCommandBuilder(pTmp_da)
        For GnFeeSrceRowNbr = 0 To (CntGnFeeRec - 1)
            ' Add a new Row to Table
            GnFeeDestNewRow = pShowDS.Tables("GndFeeDestRS").NewRow()
            'Build the Table Columns
            With pShowDS.Tables("GndFeeSrceRS").Rows(GnFeeSrceRowNbr)
                ' Unlike the receipt, InvType here holds each row's FeeID rather than a fixed
                ' label, and InvExhNam is left empty.
                GnFeeDestNewRow("InvType") = .Item("FeeID")
                GnFeeDestNewRow("InvQty") = .Item("FeeQty")
                GnFeeDestNewRow("InvDesc1") = .Item("FeeDesc")
                GnFeeDestNewRow("InvDesc2") = ""
                GnFeeDestNewRow("InvAmt") = .Item("FeeAmt")
                GnFeeDestNewRow("InvExhNum") = .Item("FeeExhNum")
                GnFeeDestNewRow("InvExhNam") = ""
                ' Paid status becomes "Yes" for a nonzero FeePaid and "No" for zero.
                GnFeeDestNewRow("InvPaid") = Format(.Item("FeePaid"), "Yes/No")
            End With
            Try
                pShowDS.Tables("GndFeeDestRS").Rows.Add(GnFeeDestNewRow)
                pTmp_da.Update(pShowDS, "GndFeeDestRS")
            Catch e As Exception
                ' On a failed save the Added row is rolled back out of GndFeeDestRS, and the error
                ' is shown; the loop goes on with the next fee.
                If GnFeeDestNewRow.RowState = DataRowState.Added Then GnFeeDestNewRow.RejectChanges()
                MsgBox("Adding Grounds Fees to current report failed;    " & e.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next
        pShowDS.Tables.Remove("GndFeeSrceRS")
        GnFeeSrceCmdBuildr.Dispose()
        pTmp_da.Dispose()

        Try
            Dim GndFees As New RptShoGndFees

            ' DISTINCT over every column merges rows whose values are identical in all fields, and
            ' no exhibitor filter is applied.
            Dim GndFee_da As OleDbDataAdapter = New OleDbDataAdapter("SELECT DISTINCT * FROM InvRpt_Q", pShowConn)
            GndFee_da.Fill(GnFeeRptDS)
            GndFee_da.Dispose()
            'Set the PRN Total Record Format
            pPrnTotalRec = Format(GnFeeRptDS.Tables(0).Rows.Count, "##,###")

            With GndFees
                'Attach the Data Set to the Report
                .DataSource = GnFeeRptDS

                'Set Margins for Report
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                'Set Orginization Header
                If P_CheckLogo() = True Then
                    .RptLogo.Image = System.Drawing.Bitmap.FromFile(pOrgLogoPath)
                End If
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail

                'Set the City, State of the Show
                If pShoCity = "" Or pShoState = "" Then
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                'Set the rest of the Report
                .RepDate.Text = Format(Now(), "MMMM d, yyyy")
                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam
                .ShowName.Text = pShoName
                .ShowDate.Text = pDateOfEvent

                'Bind the Report Controls to the Data Set
                .GndFeeGrpDeclare.DataField = "InvDesc1"

                'Assign Data Fields to the Individual Rider Fields; Cells
                .GFS1.DataField = "InvQty"
                ' Each detail line shows the exhibitor number in place of the description column
                ' the receipt uses.
                .GFS2.DataField = "InvExhNum"
                .GFS5.DataField = "InvAmt"
                .GFS6.DataField = "RowSub"
                .GFS7.DataField = "InvPaid"

                .GFS5.OutputFormat = "#,##0.00"
                .GFS6.OutputFormat = "#,##0.00"

                '************************************************
                'Finally Run the Report on Screen
                .Generate()

                Dim Viewer As New Rpt_Viewer
                Viewer.PrintViewer1.Document = .Document
                'Be ready to catch a War-Droid attempt to create
                'a 120' report file;   ie  Over 600 Pages?????
                Try
                    Viewer.ShowDialog()
                Catch ex As Exception
                    'Do Nothing with it
                End Try
                Viewer.Close()
                Viewer.Dispose()
                ' The logo bitmap is disposed only after the viewer has closed, since the viewer
                ' shows the generated document until then.
                If .RptLogo.Image IsNot Nothing Then .RptLogo.Image.Dispose()

            End With
        Finally
            ' The destination table is removed even when generating fails, so a later call can
            ' create GndFeeDestRS again.
            pShowDS.Tables.Remove("GndFeeDestRS")
            GnFeeRptDS.Clear()
            GnFeeRptDS.Dispose()

            Call P_DelTbleRecs("InvRpt_tbl", pShowConn)
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' CreateDivPntsTable is called before the query so DivRpt_Final_Q can be read. The result is
    ''' listed per division, and DivRwNumb_tbl is passed to P_DelTbleRecs when done.
    ''' </summary>
    Public Sub SetDivReport()
        Dim DivPnts_da As OleDbDataAdapter
        Dim DivPntsDS As DataSet = New DataSet

        Cursor.Current = Cursors.WaitCursor
        Call CreateDivPntsTable()

        Try
            Dim Divlinfo As New RptDivPts

            ' The order gives each division's rows from highest points to lowest, with ties sorted
            ' by owner name: 12 points comes before 8, and two owners on 10 appear alphabetically.
            DivPnts_da = New OleDbDataAdapter("SELECT DISTINCT * FROM DivRpt_Final_Q ORDER BY DivID_A, SumOfShowPoints_A DESC, ShowOwnNam_A ASC", pShowConn)
            DivPnts_da.Fill(DivPntsDS)
            DivPnts_da.Dispose()
            'Set the PRN Total Record Format
            pPrnTotalRec = Format(DivPntsDS.Tables(0).Rows.Count, "##,###")

            With Divlinfo
                'Attach the Data Set to the Report
                .DataSource = DivPntsDS

                'Set Margins for Report
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                'Set Orginization Header
                If P_CheckLogo() = True Then
                    .RptLogo.Image = System.Drawing.Bitmap.FromFile(pOrgLogoPath)
                End If
                .Org1.Text = pOrgName
                .Org2.Text = pOrgAdd1
                .Org3.Text = pOrgAdd2
                .Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
                .Org5.Text = pOrgPhone
                .Org6.Text = pOrgEmail

                'Set the City, State of the Show
                If pShoCity = "" Or pShoState = "" Then
                    .ShoCtyNsta.Text = pShoCity & pShoState
                Else
                    .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                End If

                'Set the rest of the Report
                .RepDate.Text = Format(Now(), "MMMM d, yyyy")
                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam
                .ShowName.Text = pShoName
                .ShowDate.Text = pDateOfEvent

                'Bind the Report Controls to the Data Set
                .DivGrpDeclare.DataField = "DivID_A"
                .DivGrpName.DataField = "DivNam_A"

                'Assign Data Fields to the Individual Rider Fields; Cells
                .DVS1.DataField = "SumOfShowPoints_A"
                .DVS2.DataField = "ShowExhNo_A"
                .DVS3.DataField = "ShowOwnNam_A"
                .DVS4.DataField = "DivMemNo_A"

                '************************************************
                'Finally Run the Report on Screen
                .Generate()

                Dim Viewer As New Rpt_Viewer
                Viewer.PrintViewer1.Document = .Document
                'Be ready to catch a War-Droid attempt to create
                'a 120' report file;   ie  Over 600 Pages?????
                Try
                    Viewer.ShowDialog()
                Catch ex As Exception
                    'Do Nothing with it
                End Try
                Viewer.Close()
                Viewer.Dispose()
                ' As in the grounds-fees report, the logo loaded at the top is disposed once the
                ' dialog has returned.
                If .RptLogo.Image IsNot Nothing Then .RptLogo.Image.Dispose()

            End With

        Finally
            DivPntsDS.Clear()
            DivPntsDS.Dispose()

            ' This runs in Finally, so P_DelTbleRecs is called on DivRwNumb_tbl even if the query
            ' or report failed.
            Call P_DelTbleRecs("DivRwNumb_tbl", pShowConn)
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region


End Class
