' Builds and shows three printable reports from stored queries on the shared connection pShowConn:
' an end-of-show summary, a division call-out list and a single-class payout sheet. Each method
' fills a DataSet and binds it to a report object. It then copies show and registration values
' from shared fields into the report's text boxes, calls Generate, and hands the resulting
' Document to a Rpt_Viewer dialog, or, for payouts, can print it directly. The end-of-show report
' first runs five smaller queries for totals, top-ten lists and tie counts, so those queries must
' run before the detail query. Every method sets pPrnTotalRec from its row count and restores the
' default cursor in a Finally block.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region "Event Print Report"
    ''' <summary>
    ''' Collects show totals, the ten classes with the most exhibitors, the ten highest point
    ''' earners and tie counts, then binds the detail query to RptShowEnd and previews it.
    ''' </summary>
    Private Sub SetShowEndReport()
        Dim ClasTieLComp As Integer
        Dim rsE As DataSet = New DataSet()
        Dim Day1Rec, Day2Rec As Integer
        Dim TotHorsep As Integer
        Dim x As Integer
        Dim d_PayTotp As Double
        Dim PointTie As Integer
        Dim Totsalesp As Double
        Dim TotBalp As Double

        ' Rows 1 to 10 are used and row 0 is not; column 0 holds the class number and column 1 its
        ' exhibitor count.
        Dim ClsNoNRec(10, 1) As String
        ' Rows 1 to 10 hold, per ranked entry, the summed show points, the exhibitor number and
        ' the exhibitor name.
        Dim ClsShoEoXNm(10, 2) As String

        Cursor.Current = Cursors.WaitCursor

        Try
            ' EOS_stat_Q
            Cursor.Current = Cursors.WaitCursor
            Dim Q1 As New OleDb.OleDbDataAdapter("SELECT * FROM EOS_stat_Q", pShowConn)
            Q1.Fill(rsE)

            ' Totals come from the first row of EOS_stat_Q, so the query must return at least one
            ' row.
            Dim qrow As DataRow = rsE.Tables(0).Rows(0)
            ' Format yields a grouped string that is converted back into the numeric variable; the
            ' values are formatted again when written to the report.
            TotHorsep = Format(qrow("CountOfHorseName"), "#,##0")
            Totsalesp = Format(qrow("SumOfExtSales"), "#,##0.00")
            ' Payment and balance sums become 0 when the column is null, whereas the horse count
            ' and sales sum are read without a null check.
            If qrow("SumOfPYAmt") Is DBNull.Value Then d_PayTotp = 0 Else _
            d_PayTotp = Format(qrow("SumOfPYAmt"), "#,##0.00")
            If qrow("Bal") Is DBNull.Value Then TotBalp = 0 Else _
            TotBalp = Format(qrow("Bal"), "#,##0.00")
            qrow = Nothing

        Finally
            rsE.Clear()
            rsE.Dispose()
            Cursor.Current = Cursors.Default
        End Try

        Try
            '''' EOS_B_Q
            Cursor.Current = Cursors.WaitCursor
            Dim Q3 As New OleDb.OleDbDataAdapter("SELECT * FROM EOS_B_Q", pShowConn)
            Q3.Fill(rsE)

            ' Caps the list at the ten slots of the array: 14 rows give Day1Rec = 10, 6 rows give
            ' 6 and leave slots 7 to 10 unset, so those report boxes show nothing.
            If rsE.Tables(0).Rows.Count < 10 Then Day1Rec = rsE.Tables(0).Rows.Count Else Day1Rec = 10

            Dim celo As DataTable = rsE.Tables(0)
            For x = 1 To Day1Rec
                ' The array index x is 1-based while the row index x - 1 is 0-based, so row 0
                ' lands in slot 1.
                If celo.Rows(x - 1)("ClassNo") Is DBNull.Value Then ClsNoNRec(x, 0) = 0 Else _
                ClsNoNRec(x, 0) = celo.Rows(x - 1)("ClassNo")
                If celo.Rows(x - 1)("ClasExhCnt") Is DBNull.Value Then ClsNoNRec(x, 1) = 0 Else _
                ClsNoNRec(x, 1) = celo.Rows(x - 1)("ClasExhCnt")
            Next
            celo = Nothing
        Finally
            rsE.Clear()
            rsE.Dispose()
        End Try

        Try
            '''' EOS_C_Q
            Cursor.Current = Cursors.WaitCursor
            Dim Q2 As New OleDb.OleDbDataAdapter("SELECT * FROM EOS_C_Q", pShowConn)
            Q2.Fill(rsE)

            ' Same ten-slot cap as the class list, applied to the points ranking.
            If rsE.Tables(0).Rows.Count < 10 Then Day2Rec = rsE.Tables(0).Rows.Count Else Day2Rec = 10

            Dim cest As DataTable = rsE.Tables(0)

            For x = 1 To Day2Rec
                If cest.Rows(x - 1)("SumOfShowPoints") Is DBNull.Value Then ClsShoEoXNm(x, 0) = 0 Else _
                ClsShoEoXNm(x, 0) = cest.Rows(x - 1)("SumOfShowPoints")
                If cest.Rows(x - 1)("ShowExhNo") Is DBNull.Value Then ClsShoEoXNm(x, 1) = 0 Else _
                ClsShoEoXNm(x, 1) = cest.Rows(x - 1)("ShowExhNo")
                ' A null name is stored as "0", the same as the numeric columns.
                If cest.Rows(x - 1)("ShowExhNam") Is DBNull.Value Then ClsShoEoXNm(x, 2) = 0 Else _
                ClsShoEoXNm(x, 2) = cest.Rows(x - 1)("ShowExhNam")
            Next
            cest = Nothing
        Finally
            rsE.Clear()
            rsE.Dispose()
        End Try

        Try
            '''' ClassList_Q
            Cursor.Current = Cursors.WaitCursor
            ' Counts the classes whose exhibitor count equals that of the last ranked class (slot
            ' Day1Rec); subtracting 1 leaves out that class itself. For example, if slot 10 has 12
            ' exhibitors and three classes have 12, the tie count is 2.
            Dim Q4 As New OleDb.OleDbDataAdapter("SELECT * FROM ClassList_Q WHERE ClasExhCnt = ?", pShowConn)
            Q4.SelectCommand.Parameters.AddWithValue("@ClasExhCnt", CDbl(ClsNoNRec(Day1Rec, 1)))
            Q4.Fill(rsE)
            ClasTieLComp = rsE.Tables(0).Rows.Count - 1
        Finally
            rsE.Clear()
            rsE.Dispose()
        End Try

        Try
            '''' EOS_C_Q
            Cursor.Current = Cursors.WaitCursor
            ' Same tie count for points: rows in EOS_C_Q whose point sum matches the last ranked
            ' entry, minus that entry.
            Dim Q5 As New OleDb.OleDbDataAdapter("SELECT * FROM EOS_C_Q WHERE SumOfShowPoints = ?", pShowConn)
            Q5.SelectCommand.Parameters.AddWithValue("@SumOfShowPoints", CDbl(ClsShoEoXNm(Day2Rec, 0)))
            Q5.Fill(rsE)
            PointTie = rsE.Tables(0).Rows.Count - 1
        Finally
            rsE.Clear()
            rsE.Dispose()
        End Try


        Try

            Dim rpe As New RptShowEnd

            ' Detail rows are sorted by class and then place, which gives the order of the report
            ' body.
            Dim Qe As New OleDb.OleDbDataAdapter("SELECT * FROM EOS_Detal_Q ORDER BY ClassNo, Place", pShowConn)
            Qe.Fill(rsE) : Qe.Dispose()

            pPrnTotalRec = Format(rsE.Tables(0).Rows.Count, "##,###")

            Dim rep As RptShowEnd = rpe
            rep.DataSource = rsE
            rep.MarginLeft = 0.125
            rep.MarginRight = 0.25
            rep.MarginTop = 0.5
            rep.MarginBottom = 0.5

            ' The logo is loaded only when P_CheckLogo returns True, and it is disposed after the
            ' viewer closes.
            If P_CheckLogo() = True Then rep.RptLogo.Image = Image.FromFile(pOrgLogoPath)
            rep.Org1.Text = pOrgName
            rep.Org2.Text = pOrgAdd1
            rep.Org3.Text = pOrgAdd2
            rep.Org4.Text = pOrgCity & ", " & pOrgState & " " & pOrgZip
            rep.Org5.Text = pOrgPhone
            rep.Org6.Text = pOrgEmail

            ' A comma is placed only when both city and state are present; a city of "Ames" with
            ' an empty state gives "Ames".
            If pShoCity = "" Or pShoState = "" Then rep.ShoCtyNsta.Text = pShoCity & pShoState _
            Else rep.ShoCtyNsta.Text = pShoCity & ", " & pShoState

            rep.RepDate.Text = Format(Now, "MMMM d, yyyy")

            rep.RptTypN.Text = pRptTypeStr
            rep.Fnote.Text = "Registered to:  " & pRegNam

            rep.ShowName.Text = pShoName
            rep.ShowDate.Text = pDateOfEvent
            rep.RecCnt.Text = pPrnTotalRec

            rep.THors.Text = Format(TotHorsep, "##,###")
            rep.ClassCnt.Text = pTotClassUsed
            rep.AvePclass.Text = pAvePclas
            rep.TotSales.Text = Format(Totsalesp, "##,###")
            rep.TotPay.Text = Format(d_PayTotp, "##,###")
            rep.TotBal.Text = Format(TotBalp, "##,###")

            ' The ten fixed report slots mirror array rows 1 to 10; MPC gets the class number and
            ' MPE the exhibitor count.
            rep.MPC1.Text = ClsNoNRec(1, 0)
            rep.MPE1.Text = ClsNoNRec(1, 1)

            rep.MPC2.Text = ClsNoNRec(2, 0)
            rep.MPE2.Text = ClsNoNRec(2, 1)

            rep.MPC3.Text = ClsNoNRec(3, 0)
            rep.MPE3.Text = ClsNoNRec(3, 1)

            rep.MPC4.Text = ClsNoNRec(4, 0)
            rep.MPE4.Text = ClsNoNRec(4, 1)

            rep.MPC5.Text = ClsNoNRec(5, 0)
            rep.MPE5.Text = ClsNoNRec(5, 1)

            rep.MPC6.Text = ClsNoNRec(6, 0)
            rep.MPE6.Text = ClsNoNRec(6, 1)

            rep.MPC7.Text = ClsNoNRec(7, 0)
            rep.MPE7.Text = ClsNoNRec(7, 1)

            rep.MPC8.Text = ClsNoNRec(8, 0)
            rep.MPE8.Text = ClsNoNRec(8, 1)

            rep.MPC9.Text = ClsNoNRec(9, 0)
            rep.MPE9.Text = ClsNoNRec(9, 1)

            rep.MPC10.Text = ClsNoNRec(10, 0)
            rep.MPE10.Text = ClsNoNRec(10, 1)

            ' TTP, TTE and TTN receive the points, exhibitor number and name for each of the ten
            ' ranked entries.
            rep.TTP1.Text = ClsShoEoXNm(1, 0)
            rep.TTE1.Text = ClsShoEoXNm(1, 1)
            rep.TTN1.Text = ClsShoEoXNm(1, 2)

            rep.TTP2.Text = ClsShoEoXNm(2, 0)
            rep.TTE2.Text = ClsShoEoXNm(2, 1)
            rep.TTN2.Text = ClsShoEoXNm(2, 2)

            rep.TTP3.Text = ClsShoEoXNm(3, 0)
            rep.TTE3.Text = ClsShoEoXNm(3, 1)
            rep.TTN3.Text = ClsShoEoXNm(3, 2)

            rep.TTP4.Text = ClsShoEoXNm(4, 0)
            rep.TTE4.Text = ClsShoEoXNm(4, 1)
            rep.TTN4.Text = ClsShoEoXNm(4, 2)

            rep.TTP5.Text = ClsShoEoXNm(5, 0)
            rep.TTE5.Text = ClsShoEoXNm(5, 1)
            rep.TTN5.Text = ClsShoEoXNm(5, 2)

            rep.TTP6.Text = ClsShoEoXNm(6, 0)
            rep.TTE6.Text = ClsShoEoXNm(6, 1)
            rep.TTN6.Text = ClsShoEoXNm(6, 2)

            rep.TTP7.Text = ClsShoEoXNm(7, 0)
            rep.TTE7.Text = ClsShoEoXNm(7, 1)
            rep.TTN7.Text = ClsShoEoXNm(7, 2)

            rep.TTP8.Text = ClsShoEoXNm(8, 0)
            rep.TTE8.Text = ClsShoEoXNm(8, 1)
            rep.TTN8.Text = ClsShoEoXNm(8, 2)

            rep.TTP9.Text = ClsShoEoXNm(9, 0)
            rep.TTE9.Text = ClsShoEoXNm(9, 1)
            rep.TTN9.Text = ClsShoEoXNm(9, 2)

            rep.TTP10.Text = ClsShoEoXNm(10, 0)
            rep.TTE10.Text = ClsShoEoXNm(10, 1)
            rep.TTN10.Text = ClsShoEoXNm(10, 2)

            ' The label names the last ranked place, e.g. "Ties for place 10:" when ten rows were
            ' read.
            rep.ClssTieTxt.Text = "Ties for place " & Day1Rec & ":"
            rep.ClassTieCnt.Text = ClasTieLComp
            rep.PntTieTxt.Text = "Ties for place " & Day2Rec & ":"
            rep.PointTie.Text = PointTie

            ' Binds the detail controls to columns of EOS_Detal_Q; a rename in the query has to be
            ' matched here.
            rep.CL1.DataField = "ClassNo"
            rep.CL2.DataField = "ClassName"
            rep.DV1.DataField = "ClassDiv"
            rep.EOS1.DataField = "ShowExhNo"
            rep.EOS2.DataField = "ShowExhNam"
            rep.EOS3.DataField = "HorseName"
            rep.EOS4.DataField = "MemberNumber"
            rep.EOS5.DataField = "EvntTime"
            rep.EOS6.DataField = "Place"
            rep.EOS7.DataField = "ShowPoints"

            ' Generate runs after every field and binding is set, and before the Document is
            ' handed to the viewer.
            rep.Generate()
            Dim v As New Rpt_Viewer
            v.PrintViewer1.Document = rep.Document
            ' Exceptions from the dialog are swallowed so that the viewer, logo and DataSet
            ' cleanup still run.
            Try
                v.ShowDialog()
            Catch ex As Exception

            End Try

            v.Close()
            v.Dispose()
            If rep.RptLogo.Image IsNot Nothing Then rep.RptLogo.Image.Dispose()
            rep = Nothing
        Finally

            rsE.Clear()
            rsE.Dispose()
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Prints a landscape call-out list of placings grouped by division, built from DivCallOut_Q.
    ''' </summary>
    Private Sub SetDivShoClOutReport()

        Dim rs As New DataSet()

        Try

            ' ClassDiv leads the sort so that rows of one division are contiguous for the ClassDiv
            ' grouping set below.
            Dim sSQL As String = "SELECT * FROM DivCallOut_Q ORDER BY ClassDiv, ClassNo, Place, EvntTime, ShowExhNo"
            Dim objComm As New OleDb.OleDbDataAdapter(sSQL, pShowConn)
            Cursor.Current = Cursors.WaitCursor
            Dim rpt As New RptDivCallOut()

            objComm.Fill(rs) : objComm.Dispose()

            pPrnTotalRec = Format(rs.Tables(0).Rows.Count, "##,###")

            With rpt
                .DataSource = rs
                .Orientation = dbAutoTrack.DataReports.PageOrientation.Landscape
                .MarginLeft = 0.6
                .MarginRight = 0.5
                .MarginTop = 0.5
                .MarginBottom = 0.5

                .ShowName.Text = pShoName
                .ShowDate.Text = pDateOfEvent

                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .RptTypN.Text = pRptTypeStr
                .Fnote.Text = "Registered to:  " & pRegNam
                .RecCnt.Text = pPrnTotalRec
                .ClassCnt.Text = pTotClassUsed

                .ClassGroupDeclare.DataField = "ClassDiv"
                ' The division group breaks on ClassDiv but its section is given no height, so no
                ' separate header band takes space.
                .ClassGroup.Height = 0
                .SC1.DataField = "ClassNo"
                .SC2.DataField = "Place"
                .SC3.DataField = "ShowExhNo"
                .SC4.DataField = "HorseName"
                .SC5.DataField = "ShowExhNam"
                .SC6.DataField = "MemberNumber"
                .SC7.DataField = "ShowPoints"
                .SC8.DataField = "ClassDiv"
                .SC9.DataField = "EvntTime"

                .Generate()

            End With


            Dim v As New Rpt_Viewer
            v.PrintViewer1.Document = rpt.Document
            ' As in the end-of-show report, dialog errors are swallowed so that Close and Dispose
            ' still run.
            Try
                v.ShowDialog()
            Catch ex As Exception

            End Try
            v.Close()
            v.Dispose()

        Finally

            rs.Clear() : rs.Dispose()
            Cursor.Current = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Prints or previews the payout sheet for the one class selected in pPayout2Print, with its
    ''' placings sorted by place.
    ''' </summary>
    Private Sub SetPayOutSheetReport()

        Dim rs As New DataSet()

        Try
            Cursor.Current = Cursors.WaitCursor

            Dim rpay As New RptPayOut()

            Dim Ssql As String = "SELECT * FROM PayOut_Q " _
                & "WHERE PYClassNo = ? ORDER BY PYPlace"

            Dim CommE As New OleDb.OleDbDataAdapter(Ssql, pShowConn)
            ' OleDb matches "?" placeholders by position rather than by name, so the parameter
            ' order has to follow the SQL.
            CommE.SelectCommand.Parameters.AddWithValue("@PYClassNo", pPayout2Print)
            CommE.Fill(rs) : CommE.Dispose()

            Dim PayCnt2Prn As Integer
            ' The class total, count, number and name are read from the first row, so the class
            ' must have at least one payout row.
            Dim rw As DataRow = rs.Tables(0).Rows(0)
            Dim PayTotl As String = Format(rw("PYClassNoTot"), "#,##0.00")
            pPrnTotalRec = Format(rw("PYClassNoCnt"), "##,###")
            Dim Cls2Pay As String = rw("PYClassNo")
            Dim ClsDesc As String = rw("ClassName")
            rw = Nothing

            With rpay
                .DataSource = rs
                .MarginLeft = 0.125
                .MarginRight = 0.25
                .MarginTop = 0.5
                .MarginBottom = 0.5

                .RepDate.Text = Format(Now, "MMMM d, yyyy")
                .Fnote.Text = "Registered to:  " & pRegNam

                .ShoNam.Text = pShoName
                If pShoCity = "" Or pShoState = "" Then .ShoCtyNsta.Text = pShoCity & pShoState _
                Else .ShoCtyNsta.Text = pShoCity & ", " & pShoState
                .ShowDate.Text = pDateOfEvent
                .RecCnt.Text = pPrnTotalRec
                .PayTotl.Text = PayTotl
                .ClsDesc.Text = ClsDesc
                .Cls2Pay.Text = Cls2Pay

                .PY1.DataField = "PYPlace"
                .PY2.DataField = "PYExhNo"
                .PY3.DataField = "PYExhNam"
                .PY4.DataField = "PYHorse"
                .PY5.DataField = "PYAmt"
                .Generate()

            End With

            Dim w As New Rpt_Viewer
            w.PrintViewer1.Document = rpay.Document

            ' When pPaySkipPP is True, the preview is skipped and pNumPayCopes copies are sent
            ' straight to the printer; a count of 0 or less prints nothing.
            If pPaySkipPP = True Then
                For PayCnt2Prn = 1 To pNumPayCopes
                    Try
                        ' A failed copy is reported and ends the printing.
                        w.PrintViewer1.Document.Print()
                    Catch ex As Exception
                        ' The message is shown once and Exit For stops the remaining copies.
                        MsgBox("Printing payout sheets failed;    " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Horse Show Assistant")
                        Exit For
                    End Try
                Next
            Else
                ' Otherwise the sheet is previewed in the dialog, and any error from the dialog is
                ' ignored.
                Try
                    w.ShowDialog()
                Catch ex As Exception
                End Try

                w.Close()
            End If
            ' The viewer is disposed on both the print path and the preview path.
            w.Dispose()

        Finally

            ' Runs even when the query or the first-row read throws, so the cursor is always
            ' reset.
            rs.Clear() : rs.Dispose()
            Cursor.Current = Cursors.Default

        End Try

    End Sub

#End Region

End Class
