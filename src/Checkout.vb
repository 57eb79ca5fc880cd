' Shows the checkout sheet for the exhibitor number held in pFeeExhNum, drawn from three queries:
' class entry fees, grounds fees and payouts. ReLoadChkOutRS fills three tables in the shared
' dataset pShowDS and binds each to its grid, then DoTotal reads the grid rows to set totals,
' unpaid amounts, row colours and the globals pChkOutBalAmt and pNotAllClsEnded. Every path that
' reloads (load, choosing a number in ExhNoClsCB, the update button) calls ReLoadChkOutRS before
' DoTotal, because DoTotal works only from the bound rows. Ticking either paid box shows a
' flashing update button, and clicking it makes UpdtPaidRecs write the paid flags to the database
' before the sheet is reloaded. ClearTables removes the form's named tables before every reload
' and on closing, so the fixed table names can be filled again.
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.SystemColors
Imports System.Drawing.Graphics
Imports System.Drawing.Printing
Imports System.Drawing.Point
Imports System.Drawing.Size
Imports System.Data.OleDb
Imports System.Globalization.CultureInfo
Imports System.math

Public Class CheckOut

    ''' <summary>
    ''' Opened through P_GetOleDBConn on load and closed on FormClosing if still open; the queries
    ''' in this class run on pShowConn instead.
    ''' </summary>
    Private f_TmpConn As OleDbConnection
    ''' <summary>
    ''' Reassigned for every query in ReLoadChkOutRS and UpdtPaidRecs, so it holds whichever adapter
    ''' ran last.
    ''' </summary>
    Private f_ChkOut_RS_da As OleDbDataAdapter
    ''' <summary>
    ''' Also reassigned per grid; each grid keeps its own view through its DataSource.
    ''' </summary>
    Private f_ChkOut_dv As DataView

    ''' <summary>
    ''' Column header background shared by all three grids.
    ''' </summary>
    Private f_GrdBGcol As Color = Color.FromArgb(235, 234, 219)
    ''' <summary>
    ''' Counts how many times WhtBox3 has been hidden in the current blink run of TmrWhtBx3.
    ''' </summary>
    Private f_WhtBxCntr3 As Integer
    ''' <summary>
    ''' Toggle flags that alternate the colours on each tick of TmrFlsh1 and TmrFlsh2.
    ''' </summary>
    Private f_Blink1 As Boolean
    Private f_Blink2 As Boolean

    Private Sub CheckOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        f_TmpConn = P_GetOleDBConn(pCurShowName, M)

        ' The not-ended warning starts hidden; DoTotal turns the flash timer on only if a payout
        ' row has a class not ended.
        TmrFlsh1.Enabled = False
        NotAllEnded.Visible = False

        ' WhtBox3 is sized a few pixels larger than Panel1 and sent to the back, so it shows as a
        ' frame around the panel that TmrWhtBx3 can blink.
        WhtBox3.Left = Panel1.Left - 2
        WhtBox3.Top = Panel1.Top - 3
        WhtBox3.Width = Panel1.Width + 5
        WhtBox3.Height = Panel1.Height + 5
        WhtBox3.Image = My.Resources.WhtBox
        WhtBox3.SendToBack()

        ' ReLoadChkOutRS must come before DoTotal, since DoTotal totals whatever rows are bound to
        ' the grids.
        ReLoadChkOutRS()
        FillExhNoClsCB()
        DoTotal()

    End Sub
    Private Sub CheckOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Removing the tables here means the next opening fills fresh tables instead of adding
        ' rows to ones left in the shared dataset.
        ClearTables()
        If Not f_ChkOut_dv Is Nothing Then f_ChkOut_dv.Dispose()
        If Not f_ChkOut_RS_da Is Nothing Then f_ChkOut_RS_da.Dispose()

        If Not f_TmpConn Is Nothing AndAlso f_TmpConn.State = ConnectionState.Open Then f_TmpConn.Close()

    End Sub
    Private Sub DonButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonButt.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' Runs after binding, because the columns are generated from the query's field names; if a
    ''' named column is missing, the exception reaches the Catch in ReLoadChkOutRS.
    ''' </summary>
    Private Sub ScaleGrid_Cls()

        With Grid_Cls
            .EnableHeadersVisualStyles = False
            .ColumnHeadersHeight = 35
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = f_GrdBGcol
                .ForeColor = Color.Black
            End With

            With .Columns("ClassNo")
                .HeaderText = "Class"
                .Width = 45
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            
            With .Columns("ClassName")
                .HeaderText = "Class Description"
                .Width = 180
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("ShowExhNam")
                .HeaderText = "Exhibitor Name"
                .Width = 145
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("HorseName")
                .HeaderText = "Horse Name"
                .Width = 145
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("ClassFee")
                .HeaderText = "Class Fee"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Format = "N2"
            End With

        End With
        ' Width depends on the bound row count, so it is set after the grid is filled.
        SizeGridWidthCls()

    End Sub
    Private Sub ScaleGrid_Fee()

        With Grid_Fee
            .EnableHeadersVisualStyles = False
            .ColumnHeadersHeight = 35
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = f_GrdBGcol
                .ForeColor = Color.Black
            End With

            With .Columns("FeeQty")
                .HeaderText = "Quantity"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("FeeDesc")
                .HeaderText = "Description"
                .Width = 125
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("FeeAmt")
                .HeaderText = "Amount"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Format = "N2"
            End With

            With .Columns("Sub")
                .HeaderText = "Sub Total"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Format = "N2"
            End With

        End With
        SizeGridWidthFee()

    End Sub
    Private Sub ScaleGrid_Pay()

        With Grid_Pay
            .EnableHeadersVisualStyles = False
            .ColumnHeadersHeight = 35
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = f_GrdBGcol
                .ForeColor = Color.Black
            End With

            With .Columns("ClassNo")
                .HeaderText = "Class"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("ShowExhNam")
                .HeaderText = "Exhibitor Name"
                .Width = 150
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("PYPlace")
                .HeaderText = "Place"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            With .Columns("PYAmt")
                .HeaderText = "Pay Amt."
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Format = "N2"
            End With

        End With
        SizeGridWidthPay()

    End Sub
    ''' <summary>
    ''' Adds 17 pixels once the grid holds more than 4 rows (590 rather than 573).
    ''' </summary>
    Private Sub SizeGridWidthCls()

        With Grid_Cls
            If Grid_Cls.RowCount > 4 Then
                .Width = 590
            Else
                .Width = 573
            End If
        End With

    End Sub
    ''' <summary>
    ''' Same 17-pixel step as the class grid, but the threshold is more than 3 rows (310 rather than
    ''' 293).
    ''' </summary>
    Private Sub SizeGridWidthFee()

        With Grid_Fee
            If Grid_Fee.RowCount > 3 Then
                .Width = 310
            Else
                .Width = 293
            End If
        End With

    End Sub
    ''' <summary>
    ''' More than 3 rows gives 335, otherwise 318.
    ''' </summary>
    Private Sub SizeGridWidthPay()

        With Grid_Pay
            If Grid_Pay.RowCount > 3 Then
                .Width = 335
            Else
                .Width = 318
            End If
        End With

    End Sub
    ''' <summary>
    ''' Each query has its own Try, so a failure in one grid still lets the other two load. All
    ''' three filter on pFeeExhNum, with an empty string used when it is Nothing.
    ''' </summary>
    Private Sub ReLoadChkOutRS()

        ' DataAdapter.Fill adds rows to an existing table of the same name, so the old tables are
        ' dropped first.
        ClearTables()

        ExNum.Text = pFeeExhNum

        Try
            f_ChkOut_RS_da = New OleDbDataAdapter("SELECT DISTINCT * FROM ClasFees_Q WHERE ShowExhNo = ?", pShowConn)
            ' OleDb binds parameters by position to the ? markers; the name given here does not
            ' matter.
            f_ChkOut_RS_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pFeeExhNum, ""))
            ' Fill connects and disconnects pShowConn itself if it is closed.
            f_ChkOut_RS_da.Fill(pShowDS, "ChkOut_C_tbl")
            f_ChkOut_dv = New DataView(pShowDS.Tables("ChkOut_C_tbl"))
            Grid_Cls.DataSource = f_ChkOut_dv
            ScaleGrid_Cls()
        Catch ex As Exception
            MsgBox("Loading Checkout Classes table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        Try
            f_ChkOut_RS_da = New OleDbDataAdapter("SELECT DISTINCT * FROM ExhFees_Q WHERE FeeExhNum = ?", pShowConn)
            f_ChkOut_RS_da.SelectCommand.Parameters.AddWithValue("@FeeExhNum", If(pFeeExhNum, ""))
            f_ChkOut_RS_da.Fill(pShowDS, "ChkOut_F_tbl")
            f_ChkOut_dv = New DataView(pShowDS.Tables("ChkOut_F_tbl"))
            Grid_Fee.DataSource = f_ChkOut_dv
            ScaleGrid_Fee()
        Catch ex As Exception
            MsgBox("Loading Checkout Grounds Fees table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        Try
            ' Payout rows come back in ClassNo order and, unlike the other two queries, without
            ' DISTINCT.
            f_ChkOut_RS_da = New OleDbDataAdapter("SELECT * FROM ExhChkoutPay_Q WHERE ShowExhNo = ? ORDER BY ClassNo", pShowConn)
            f_ChkOut_RS_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pFeeExhNum, ""))
            f_ChkOut_RS_da.Fill(pShowDS, "ChkOut_P_tbl")
            f_ChkOut_dv = New DataView(pShowDS.Tables("ChkOut_P_tbl"))
            Grid_Pay.DataSource = f_ChkOut_dv
            ScaleGrid_Pay()
        Catch ex As Exception
            MsgBox("Loading Payout table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

    End Sub
    ''' <summary>
    ''' Worked case: class fees 25 paid and 30 unpaid, one grounds fee with Sub 10 unpaid, one
    ''' payout 40. ClsTot is 55, GndFeeTot 10, SheetTot 65, Unpaid 40, PayTot -40, and the balance
    ''' is 30 + 10 - 40 = 0.
    ''' </summary>
    Private Sub DoTotal()

        Dim F As Object
        Dim Z As Integer
        Dim FeeTotal As Double
        Dim ClsTotal As Double
        Dim PayTotal As Double
        Dim UnpaidCls As Double
        Dim UnpaidXtra As Double
        Dim i As Integer

        ' Resets the flags and highlights that the loops below set again only for rows that
        ' qualify.
        ClearRowColor()
        PaidClasCBx.Enabled = False
        PaidXtraCBx.Enabled = False
        Panel3.Visible = False
        pNotAllClsEnded = False

        For i = 0 To Grid_Cls.Rows.Count - 1

            ' ClsTotal counts every class fee, paid or not; only unpaid rows with a fee above zero
            ' are highlighted and added to UnpaidCls.
            ClsTotal = ClsTotal + Grid_Cls.Rows(i).Cells("ClassFee").Value

            If Grid_Cls.Rows(i).Cells("ClassPaid").Value = False Then
                If Grid_Cls.Rows(i).Cells("ClassFee").Value > 0 Then
                    Grid_Cls.Rows(i).DefaultCellStyle.BackColor = Color.PaleTurquoise
                    UnpaidCls = UnpaidCls + Grid_Cls.Rows(i).Cells("ClassFee").Value
                End If
            End If
        Next i

        For i = 0 To Grid_Fee.Rows.Count - 1

            ' The grounds total uses the Sub column, while the unpaid test looks at FeeAmt; a
            ' qualifying row still adds its Sub value to UnpaidXtra.
            FeeTotal = FeeTotal + Grid_Fee.Rows(i).Cells("Sub").Value

            If Grid_Fee.Rows(i).Cells("FeePaid").Value = False Then
                If Grid_Fee.Rows(i).Cells("FeeAmt").Value > 0 Then
                    Grid_Fee.Rows(i).DefaultCellStyle.BackColor = Color.PaleTurquoise
                    UnpaidXtra = UnpaidXtra + Grid_Fee.Rows(i).Cells("Sub").Value
                End If
            End If

        Next i

        For i = 0 To Grid_Pay.Rows.Count - 1
            ' Only the payout amount is checked for DBNull, which counts as 0.
            F = Grid_Pay.Rows(i).Cells("PYAmt").Value
            If IsDBNull(F) = True Then F = 0
            PayTotal = PayTotal + F

            ' Any class not ended turns its payout row red, starts the warning flash and raises
            ' the global pNotAllClsEnded.
            If Grid_Pay.Rows(i).Cells("ClassEnded").Value = False Then
                Grid_Pay.Rows(i).DefaultCellStyle.BackColor = Color.LightCoral
                TmrFlsh1.Enabled = True
                pNotAllClsEnded = True
            End If

        Next i
        ' The sign is applied to the summed total, so payouts that add up to 40 or to -40 both
        ' become -40.
        PayTotal = Abs(PayTotal) * -1

        ' Z is the sum of all fee quantities, not the number of fee rows.
        For i = 0 To Grid_Fee.Rows.Count - 1
            Z = Z + Grid_Fee.Rows(i).Cells("FeeQty").Value
        Next i

        ' "###0.00" gives two decimals with no thousands separator, e.g. 1234.5 shows as 1234.50.
        GndFeeTot.Text = Format(FeeTotal, "###0.00")
        ClsTot.Text = Format(ClsTotal, "###0.00")
        PayTot.Text = Format(PayTotal, "###0.00")
        ' The sheet total covers class and grounds fees only; payouts appear only in the balance.
        SheetTot.Text = Format(FeeTotal + ClsTotal, "###0.00")

        FeeCnt.Text = Z
        Unpaid.Text = Format(UnpaidCls + UnpaidXtra, "###0.00")
        ClasCnt.Text = Grid_Cls.RowCount
        PayCnt.Text = Grid_Pay.RowCount

        ' The paid boxes are enabled only when their part has something unpaid.
        If UnpaidCls > 0 Then PaidClasCBx.Enabled = True
        If UnpaidXtra > 0 Then PaidXtraCBx.Enabled = True

        If UnpaidCls + UnpaidXtra > 0 Then Panel3.Visible = True

        ' The balance is what is still owed less the payouts, so a negative value means the
        ' payouts exceed the unpaid fees.
        pChkOutBalAmt = UnpaidCls + UnpaidXtra + PayTotal

        BalAmt.Text = Format(pChkOutBalAmt, "###0.00")

        Grid_Fee.ClearSelection()
        Grid_Cls.ClearSelection()
        Grid_Pay.ClearSelection()

        ' The IT labels are moved to sit just right of the count labels, whose widths change with
        ' their text.
        IT1.Left = ClasCnt.Left + ClasCnt.Width
        IT2.Left = FeeCnt.Left + FeeCnt.Width
        IT3.Left = PayCnt.Left + PayCnt.Width

    End Sub
    ''' <summary>
    ''' Only the class and fee grids are reset; payout rows are coloured only by DoTotal, and every
    ''' caller of DoTotal rebinds the grids first.
    ''' </summary>
    Private Sub ClearRowColor()

        Dim i As Integer

        For i = 0 To Grid_Cls.Rows.Count - 1
            Grid_Cls.Rows(i).DefaultCellStyle.BackColor = Color.WhiteSmoke
        Next i
        For i = 0 To Grid_Fee.Rows.Count - 1
            Grid_Fee.Rows(i).DefaultCellStyle.BackColor = Color.WhiteSmoke
        Next i

    End Sub
    ''' <summary>
    ''' Each part marks every row for the exhibitor number as paid, not only the rows highlighted as
    ''' unpaid. OleDbCommandBuilder builds the UPDATE from the SELECT, which needs a primary key or
    ''' unique column in the selected table.
    ''' </summary>
    Private Sub UpdtPaidRecs()

        Dim i As Integer
        Dim TmpCB As OleDbCommandBuilder

        If PaidClasCBx.Checked = True Then
            Try
                f_ChkOut_RS_da = New OleDbDataAdapter("SELECT * FROM Entries_tbl WHERE ShowExhNo = ?", pShowConn)
                f_ChkOut_RS_da.SelectCommand.Parameters.AddWithValue("@ShowExhNo", If(pFeeExhNum, ""))
                f_ChkOut_RS_da.Fill(pShowDS, "TmpDatSet")
                TmpCB = New OleDbCommandBuilder(f_ChkOut_RS_da)

                For i = 0 To pShowDS.Tables("TmpDatSet").Rows.Count - 1
                    pShowDS.Tables("TmpDatSet").Rows(i).Item("ClassPaid") = True
                Next i

                f_ChkOut_RS_da.Update(pShowDS, "TmpDatSet")
                TmpCB.Dispose()
                ' The temporary table is removed so the second block can fill the same name; if an
                ' exception skips this line, ClearTables drops it on the next reload.
                pShowDS.Tables.Remove("TmpDatSet")
            Catch ex As Exception
                MsgBox("Updating Class Fees table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        End If

        If PaidXtraCBx.Checked = True Then
            Try
                f_ChkOut_RS_da = New OleDbDataAdapter("SELECT * FROM Fees_tbl WHERE FeeExhNum = ?", pShowConn)
                f_ChkOut_RS_da.SelectCommand.Parameters.AddWithValue("@FeeExhNum", If(pFeeExhNum, ""))
                f_ChkOut_RS_da.Fill(pShowDS, "TmpDatSet")
                TmpCB = New OleDbCommandBuilder(f_ChkOut_RS_da)

                For i = 0 To pShowDS.Tables("TmpDatSet").Rows.Count - 1
                    pShowDS.Tables("TmpDatSet").Rows(i).Item("FeePaid") = True
                Next i

                f_ChkOut_RS_da.Update(pShowDS, "TmpDatSet")
                TmpCB.Dispose()
                pShowDS.Tables.Remove("TmpDatSet")
            Catch ex As Exception
                MsgBox("Updating Grounds Fees table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        End If
    End Sub
    Private Sub PrnInvButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptButt.Click

        ' Sets the global print type, which Main.ParsePrnChoice reads to choose what to print.
        pPrnType = 10
        Main.ParsePrnChoice()

    End Sub

    Private Sub UptPaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UptPaid.Click

        ' The database is written first, then the sheet is reloaded and totalled, so the
        ' highlights and balance show the new paid state.
        UpdtPaidRecs()
        TmrFlsh2.Enabled = False
        UptPaid.Visible = False
        ReLoadChkOutRS()
        DoTotal()

    End Sub
    ''' <summary>
    ''' Both paid boxes share this handler; the update button and its flash stay on while either box
    ''' is ticked.
    ''' </summary>
    Private Sub PaidClasCBx_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaidClasCBx.CheckedChanged, PaidXtraCBx.CheckedChanged

        If PaidClasCBx.Checked = True Or PaidXtraCBx.Checked = True Then
            UptPaid.Visible = True
            TmrFlsh2.Enabled = True
        Else
            UptPaid.Visible = False
            TmrFlsh2.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Clicking a cell moves focus away and clears the selection, so the grids never keep a
    ''' highlighted selection over the row colours.
    ''' </summary>
    Private Sub Grid_Cls_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Cls.CellClick, Grid_Cls.CellDoubleClick
        SheetTot.Focus()
        Grid_Cls.ClearSelection()
    End Sub
    Private Sub Grid_Fee_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Fee.CellClick, Grid_Fee.CellDoubleClick
        SheetTot.Focus()
        Grid_Fee.ClearSelection()
    End Sub
    Private Sub Grid_Pay_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Pay.CellClick, Grid_Pay.CellDoubleClick
        SheetTot.Focus()
        Grid_Pay.ClearSelection()
    End Sub
    ''' <summary>
    ''' Each removal checks that the table exists, so the method can run before anything is loaded.
    ''' </summary>
    Private Sub ClearTables()

        With pShowDS
            If Not .Tables("ChkOut_C_tbl") Is Nothing Then .Tables.Remove("ChkOut_C_tbl")
            If Not .Tables("ChkOut_F_tbl") Is Nothing Then .Tables.Remove("ChkOut_F_tbl")
            If Not .Tables("ChkOut_P_tbl") Is Nothing Then .Tables.Remove("ChkOut_P_tbl")
            If Not .Tables("TmpDatSet") Is Nothing Then .Tables.Remove("TmpDatSet")
        End With

    End Sub
    ''' <summary>
    ''' Lists the FeeExhNum values from FeeOrphans_Q rows whose ShowExhNo is DBNull. The box is
    ''' enabled whenever the query returns rows, even if none of them qualify. It is called only
    ''' from CheckOut_Load, and the list is not cleared first.
    ''' </summary>
    Private Sub FillExhNoClsCB()

        ExhNoClsCB.Enabled = False
        ' Uses the shared globals pTmp_da and pTmp_dv; the temporary table is removed as soon as
        ' the list is built.
        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT * FROM FeeOrphans_Q", pShowConn)
        pTmp_da.Fill(pShowDS, "ExhNoCls")
        pTmp_dv = New DataView(pShowDS.Tables("ExhNoCls"))

        If pTmp_dv.Count > 0 Then
            For i As Integer = 0 To pTmp_dv.Count - 1
                If IsDBNull(pTmp_dv(i).Item("ShowExhNo")) Then
                    ExhNoClsCB.Items.Add(pTmp_dv(i).Item("FeeExhNum"))
                End If
            Next i
            ExhNoClsCB.Enabled = True
        End If
        pShowDS.Tables.Remove("ExhNoCls")

    End Sub
    ''' <summary>
    ''' Choosing a number reloads the whole sheet for it; the not-ended warning is stopped and
    ''' hidden first, and DoTotal starts it again if the new exhibitor has classes not ended.
    ''' </summary>
    Private Sub ExhNoClsCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExhNoClsCB.SelectedIndexChanged
        TmrWhtBx3.Enabled = True
        TmrFlsh1.Enabled = False
        NotAllEnded.Visible = False

        pFeeExhNum = ExhNoClsCB.Text
        ReLoadChkOutRS()
        DoTotal()

    End Sub
    ''' <summary>
    ''' The counter rises only when the box is hidden, so the run stops after the fourth hide (seven
    ''' ticks) with the box hidden, and the next run begins by showing it.
    ''' </summary>
    Private Sub TmrWhtBx3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrWhtBx3.Tick
        If WhtBox3.Visible = True Then
            WhtBox3.Visible = False
            f_WhtBxCntr3 = f_WhtBxCntr3 + 1
            If f_WhtBxCntr3 > 3 Then
                TmrWhtBx3.Enabled = False
                f_WhtBxCntr3 = 0
            End If
        Else
            WhtBox3.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Visible is set on every tick because choosing a new number hides the label while the timer
    ''' is off.
    ''' </summary>
    Private Sub TmrFlsh1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrFlsh1.Tick

        With NotAllEnded
            .Visible = True
            If f_Blink1 = True Then
                f_Blink1 = False
                .BackColor = Color.LightGray
            Else
                f_Blink1 = True
                .BackColor = Color.DarkGray
            End If
        End With

    End Sub
    ''' <summary>
    ''' Alternates the update button's text colour between red and maroon while TmrFlsh2 runs.
    ''' </summary>
    Private Sub TmrFlsh2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrFlsh2.Tick
        With UptPaid
            .Visible = True
            If f_Blink2 = True Then
                f_Blink2 = False
                .ForeColor = Color.Red
            Else
                f_Blink2 = True
                .ForeColor = Color.Maroon
            End If
        End With
    End Sub
End Class
