Public Class AddExhFees
    Private f_TmpConn As OleDb.OleDbConnection
    Private f_FeeLst_RS_da As OleDb.OleDbDataAdapter
    Private f_FeeLst_dv As DataView
    Private f_HoldCellVal_6 As String
    Private f_HoldRow6 As Integer
    Private f_HoldCol6 As Integer
    Private f_CBskip As Boolean
    Private f_ColZerSel As Boolean
    Private f_RowIsSel As Boolean
    Private f_LstRowSel As Integer
    Private f_BDdat As String = "Bad data entered; old value was retained"
    Private f_BdrCol2 As Color = Color.FromArgb(172, 172, 189)
    Private Sub AddFees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        f_TmpConn = P_GetOleDBConn(pCurShowName, M)
        ExNum.Text = pFeeExhNum
        ReLoadAddFeeRS()
    End Sub
    Private Sub AddFeesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid_AF.ClearSelection()
    End Sub
    Private Sub AddFees_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' ReLoadAddFeeRS drops only FeeGridDat before filling, so Fees_tbl has to be removed here
        ' before the dialog opens again.
        With pShowDS
            If .Tables("Fees_tbl") IsNot Nothing Then
                .Tables.Remove("Fees_tbl")
            End If
            If .Tables("FeeGridDat") IsNot Nothing Then
                .Tables.Remove("FeeGridDat")
            End If
        End With
        If f_FeeLst_dv IsNot Nothing Then
            f_FeeLst_dv.Dispose()
        End If
        If f_FeeLst_RS_da IsNot Nothing Then
            f_FeeLst_RS_da.Dispose()
        End If
        If f_TmpConn IsNot Nothing AndAlso f_TmpConn.State = ConnectionState.Open Then
            f_TmpConn.Close()
        End If
    End Sub
    Private Sub DonButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonButt.Click
        Dim FinDel As Boolean
        While FinDel = False
            If Grid_AF.Rows.Count = 0 Then
                Exit While
            End If
            Dim LastRow As Integer = Grid_AF.Rows.Count - 1
            For z = 0 To LastRow
                ' An unbound cell still holds Nothing, which VB treats as equal to "", so added
                ' rows with no fee picked are dropped. The scan restarts after each removal
                ' because the row indexes shift.
                If Grid_AF.Rows(z).Cells("Desc").Value = "" Then
                    f_FeeLst_dv.Delete(z)
                    Exit For
                Else
                    If z = LastRow Then
                        FinDel = True
                    End If
                End If
            Next
        End While
        ' HasChanges covers all of pShowDS, not just FeeGridDat.
        If pShowDS.HasChanges Then
            ' Save deleted rows
            Dim cb As New OleDb.OleDbCommandBuilder(f_FeeLst_RS_da)

            Try
                f_FeeLst_RS_da.Update(pShowDS, "FeeGridDat")
            Catch ex As Exception
                ' Yes keeps the dialog open with the unsaved fees; No closes it.
                If MsgBox("Update Exhibitor fees dataset failed;    " & ex.Message & vbCrLf & "Keep the changes and try again?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Horse Show Assistant") = MsgBoxResult.Yes Then
                    cb.Dispose()
                    Exit Sub
                End If
            End Try
            cb.Dispose()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' The three unbound columns are appended after the SELECT * fields. The numeric column indexes
    ''' in ColMaint, CellValidating and CellValueChanged depend on that order.
    ''' </summary>
    Private Sub ScaleGrid_AF()
        With Grid_AF
            .EnableHeadersVisualStyles = False
            .ColumnHeadersHeight = 35
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = Color.FromArgb(235, 234, 219)
                .ForeColor = Color.Black
            End With
            Dim DescCol As New DataGridViewTextBoxColumn
            With DescCol
                .Name = "Desc"
                .HeaderText = "Description"
                .Width = 125
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .DisplayIndex = 2
                .ReadOnly = True
            End With
            Grid_AF.Columns.Add(DescCol)
            Dim AmntCol As New DataGridViewTextBoxColumn
            With AmntCol
                .Name = "Amt"
                .HeaderText = "Amount"
                .Width = 55
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .DisplayIndex = 3
                .ReadOnly = True
                .DefaultCellStyle.BackColor = Color.FromArgb(235, 234, 219)
                .DefaultCellStyle.Format = "N2"
            End With
            Grid_AF.Columns.Add(AmntCol)
            Dim SubCol As New DataGridViewTextBoxColumn
            With SubCol
                .Name = "Sub"
                .HeaderText = "Sub Total"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .DisplayIndex = 4
                .ReadOnly = True
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.BackColor = Color.FromArgb(235, 234, 219)
                .DefaultCellStyle.Format = "N2"
            End With
            Grid_AF.Columns.Add(SubCol)
            ' Mono does not shift the columns behind an added column's DisplayIndex, and puts the
            ' lower column index first when two share one; 6 puts FeeExhNum after Sub Total.
            .Columns("FeeExhNum").DisplayIndex = 6
            With .Columns("FeeID")
                .HeaderText = "Fee ID"
                .Width = 35
                .DefaultCellStyle.BackColor = Color.FromArgb(235, 234, 219) ' tan backgrnd #EBEADB
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .ReadOnly = True
            End With
            With .Columns("FeeQty")
                .HeaderText = "Quantity"
                .Width = 55
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
        End With
        SizeGrid_AFWidth()
    End Sub
    Private Sub SizeGrid_AFWidth()
        With Grid_AF
            ' The grid widens by 17 pixels once there are more than 15 rows.
            If .RowCount > 15 Then .Width = 345 Else .Width = 328
        End With
    End Sub
    Private Sub ReLoadAddFeeRS()
        If pShowDS.Tables("FeeGridDat") IsNot Nothing Then
            pShowDS.Tables.Remove("FeeGridDat")
        End If
        Dim z As Integer
        Try
            f_FeeLst_RS_da = New OleDb.OleDbDataAdapter("SELECT * FROM FeeNams_tbl", pShowConn)
            f_FeeLst_RS_da.Fill(pShowDS, "Fees_tbl")
            f_FeeLst_dv = New DataView(pShowDS.Tables("Fees_tbl"))
            For z = 0 To f_FeeLst_dv.Count - 1
                DescLst.Items.Add(f_FeeLst_dv(z)("FeeDesc"))
                CB1.Items.Add(f_FeeLst_dv(z)("FeeDesc"))
                AmtLst.Items.Add(f_FeeLst_dv(z)("FeeAmt"))
                IDLst.Items.Add(f_FeeLst_dv(z)("FeeID"))
            Next z
            ' The adapter is reassigned here, and DonButt saves through this one. OLE DB binds ?
            ' by position, so the parameter name is not used.
            f_FeeLst_RS_da = New OleDb.OleDbDataAdapter("SELECT * FROM Fees_tbl WHERE FeeExhNum = ?", pShowConn)
            f_FeeLst_RS_da.SelectCommand.Parameters.AddWithValue("@FeeExhNum", If(pFeeExhNum, ""))
            f_FeeLst_RS_da.Fill(pShowDS, "FeeGridDat")
            f_FeeLst_dv = New DataView(pShowDS.Tables("FeeGridDat"))
            With Grid_AF
                .DataSource = f_FeeLst_dv
            End With
            ' ScaleGrid_AF must run first because FillDesc writes the Desc, Amt and Sub columns it
            ' creates.
            ScaleGrid_AF()
            FillDesc()
            SetPaidColor()
        Catch ex As Exception
            MsgBox("Opening Fees table failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
    End Sub
    Private Sub RowMath(ByVal mRow As Integer)
        With Grid_AF.Rows(mRow)
            ' FeeID - 1 indexes the four parallel lists, so this only lines up when FeeNams_tbl
            ' returns FeeIDs 1, 2, 3... in row order. FeeID 0 gives -1 and leaves Sub as it was.
            ' Example: amount 25.00 with quantity 3 gives Sub 75.00.
            Dim x As Integer = .Cells("FeeID").Value - 1 '// minus 1 cuz all list boxes are zero based
            If x < 0 Then  ' if user starts a row with something other than a Fee Desc 
                Exit Sub ' just exit
            End If
            .Cells("Sub").Value = (CDbl(AmtLst.Items(x)) * CInt(.Cells("FeeQty").Value))
        End With
    End Sub
    Private Sub FillDesc()
        Dim x As Integer
        For z = 0 To Grid_AF.Rows.Count - 1
            x = Grid_AF.Rows(z).Cells("FeeID").Value - 1 '// minus 1 cuz all list boxes are zero based
            With Grid_AF.Rows(z)
                ' A loaded FeeID of 0 or past the list end throws, and ReLoadAddFeeRS's handler
                ' reports it.
                .Cells("Desc").Value = DescLst.Items(x)
                .Cells("Amt").Value = AmtLst.Items(x)
            End With
            Call RowMath(z)
        Next
        Call DoTotal()
    End Sub
    Private Sub DoTotal()
        Dim z As Integer
        Dim RTotal As Double
        Dim Qty As Integer
        For z = 0 To Grid_AF.Rows.Count - 1
            ' The item count sums quantities, not rows. Example: Subs of 75.00 and 10.00 with
            ' quantities 3 and 1 show 85.00 and 4.
            RTotal += Grid_AF.Rows(z).Cells("Sub").Value
            Qty += Grid_AF.Rows(z).Cells("FeeQty").Value
        Next z
        FeeTot.Text = Format(RTotal, "###0.00")
        ItemCnt.Text = Format(Qty, "###0")
    End Sub
    Private Sub ColMaint(ByVal tRow As Integer, ByVal tCol As Integer)
        Dim ThisColIsLocked As Boolean
        If tRow < 0 Then Exit Sub
        If Grid_AF.Rows(tRow).Cells(tCol).Style.BackColor = Color.White Then
            Grid_AF.ClearSelection()
            Exit Sub
        End If
        Select Case tCol
            Case 0
                '// determine if the adjacent cell is a paid cell
                If Grid_AF.Rows(tRow).Cells(tCol + 1).Style.BackColor = Color.White Then
                    ThisColIsLocked = True
                End If
                ' The row is selected only when the next cell is not paid.
                If f_ColZerSel = True And ThisColIsLocked = False Then ' col zero is the first col and since it is not locked we'll select that row
                    f_LstRowSel = tRow ' capture the row that should now be selected (if a row is not selected as a result of an empty row being clicked)
                    SelRow() ' all cols of this row will be selected (highlighted)
                    f_ColZerSel = False
                End If
            Case 6, 7
                Grid_AF.ClearSelection()
            Case 1
                f_HoldRow6 = tRow
                f_HoldCol6 = tCol
            Case 5 ' column 5 is the AF grid col that contains the FeeID (fee desc) column
                If tRow < 0 Then Exit Sub
                f_HoldRow6 = tRow
                f_HoldCol6 = tCol

                ' The hidden combo is placed over the fee cell and dropped open to act as its
                ' editor.
                Dim mRectangle As Rectangle = Grid_AF.GetCellDisplayRectangle(tCol, tRow, False) ' get the bounds (size & position) of THIS cell
                With CB1
                    .Width = mRectangle.Width
                    .Height = mRectangle.Height
                    .Left = mRectangle.Left + Grid_AF.Left
                    .Top = mRectangle.Top + Grid_AF.Top
                    .DroppedDown = True
                    .Visible = True
                    .Focus()
                End With
                SetPaidColor()
        End Select
    End Sub
    Private Sub Grid_AF_CellValidating(ByVal sender As System.Object, ByVal e As Object) Handles Grid_AF.CellValidating, Grid_AF.DataError
        ' This event can occur when the cell loses focus or the datagridview is committed back to the datasource table.
        ' Validate the entered cell value here; bad data is recorded as a dataset column error.
        Dim cell As DataGridViewCell = Grid_AF.Item(e.ColumnIndex, e.RowIndex)

        ' This is when the user has click on a cell and typed in a new value
        If cell.IsInEditMode Then
            Dim tb As Control
            Select Case e.ColumnIndex
                Case 1
                    tb = Grid_AF.EditingControl
                    Dim n As Integer
                    ' CInt rounds to a whole number using banker's rounding and Abs drops the
                    ' sign, so "-2.6" becomes 3 and "2.5" becomes 2. Any other entry restores the
                    ' value held by CellEnter and records a column error.
                    If IsNumeric(tb.Text) AndAlso Math.Abs(CDbl(tb.Text)) < Integer.MaxValue Then ' validate data entry (if not numeric then write dataset error)
                        n = CInt(tb.Text)
                        tb.Text = Math.Round(Math.Abs(n), 2)
                    Else
                        f_FeeLst_dv(e.RowIndex).Row.SetColumnError(e.ColumnIndex, f_BDdat)
                        tb.Text = f_HoldCellVal_6
                    End If
            End Select
            P_KeepChecked(Grid_AF, e)
        End If
    End Sub
    Private Sub Grid_AF_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_AF.CellValueChanged
        If Grid_AF.Rows.Count = 0 Then Exit Sub ' this happens if i'm deleting rows.
        If e.ColumnIndex = 1 Then
            ' This uses the row ColMaint stored on entering column 1, not e.RowIndex.
            Call RowMath(f_HoldRow6)
            Call DoTotal()
        End If
    End Sub
    Private Sub CB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.SelectedIndexChanged
        If f_CBskip = True Then Exit Sub
        Dim j As Integer
        With Grid_AF.Rows(f_HoldRow6)
            j = CB1.SelectedIndex
            ' IDLst, DescLst and AmtLst share CB1's item order, so one index serves all of them.
            .Cells("FeeID").Value = IDLst.Items(j)
            .Cells(f_HoldCol6).Value = CB1.Text
            .Cells("Amt").Value = CDbl(AmtLst.Items(j))
        End With
        Grid_AF.EndEdit()
        Grid_AF.BeginEdit(False)
        RowMath(f_HoldRow6)
        DoTotal()
        ' Resetting the index raises SelectedIndexChanged again, and the flag stops that call from
        ' rewriting the row.
        f_CBskip = True ' prevent this block from triggering again
        CB1.SelectedIndex = -1
        f_CBskip = False
    End Sub
    Private Sub Grid_AF_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_AF.CellClick
        f_RowIsSel = False ' user has made a selection then clicked on a cell do there cannot be a row selected until clicked on a ROW header
        SetPaidColor()
        ' The flag is set here and not in CellEnter, so only a click in column 0 selects the whole
        ' row.
        If e.ColumnIndex = 0 Then f_ColZerSel = True
        ColMaint(e.RowIndex, e.ColumnIndex)
    End Sub
    Private Sub Grid_AF_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_AF.CellDoubleClick
        ColMaint(e.RowIndex, e.ColumnIndex)
    End Sub
    Private Sub Grid_AF_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_AF.CellEnter
        Dim dr As Object
        dr = Grid_AF.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        If Not IsDBNull(dr) Then
            f_HoldCellVal_6 = dr
        End If
        ' The grid row is mapped to its table row through the view. Clearing here removes an error left
        ' by an earlier bad entry. While a deleted row is leaving the grid, Mono enters a row that the
        ' view no longer holds.
        If e.RowIndex < f_FeeLst_dv.Count Then f_FeeLst_dv(e.RowIndex).Row.ClearErrors()
        ColMaint(e.RowIndex, e.ColumnIndex)
    End Sub
    Private Sub MovFocus()
        CB1.Visible = False
        Grid_AF.Rows(0).Cells("FeeRecID").Selected = True
    End Sub
    Private Sub SetPaidColor()
        ' This sub assigns the new rows the default background color.  Use this when new row is added and when rows are deleted.
        ' .defaultcellstyle.backcolor is enough to turn off the area that may have previously been selected

        Dim y As Integer
        Dim zColor As Color = Color.FromArgb(235, 234, 219) ' tan backgrnd #EBEADB
        For y = 0 To Grid_AF.RowCount - 1
            With Grid_AF.Rows(y)
                .Cells("FeeQty").Style.BackColor = Color.PaleTurquoise
                .Cells("Desc").Style.BackColor = Color.PaleTurquoise
                .Cells("FeeID").Style.BackColor = zColor
                .Cells("Amt").Style.BackColor = zColor
                .Cells("Sub").Style.BackColor = zColor
            End With
        Next y
        ' all rows must have defaultbackcolor before I color the locked rows

        For y = 0 To Grid_AF.RowCount - 1
            With Grid_AF.Rows(y)
                ' White is the paid marker that ColMaint tests, so no other cell state may use
                ' Color.White.
                If .Cells("FeePaid").Value = True Then
                    .Cells("FeeQty").ReadOnly = True
                    .Cells("FeeQty").Style.BackColor = Color.White
                    .Cells("Desc").ReadOnly = True
                    .Cells("Desc").Style.BackColor = Color.White
                End If
            End With
        Next y
    End Sub
    Private Sub SelRow()
        Dim SelCol As Color ' this is the current selected row color
        SelCol = Color.PaleGreen ' this is the last selected (current) selected row color

        If f_LstRowSel < 0 Then Exit Sub

        Dim i As Integer
        With Grid_AF.Rows(f_LstRowSel)
            For i = 0 To Grid_AF.ColumnCount - 1
                ' This colour lasts until the next SetPaidColor, which runs on every cell click.
                .Cells(i).Style.BackColor = SelCol
            Next i
        End With
        f_RowIsSel = True
    End Sub
    Private Sub CB1_Leave(sender As Object, e As System.EventArgs) Handles CB1.Leave
        MovFocus()
    End Sub
    Private Sub CB1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB1.DropDownClosed
        MovFocus()
    End Sub
    Private Sub DelRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelRow.Click

        ' f_RowIsSel is set only by SelRow, which ColMaint never reaches for paid rows, so paid
        ' rows cannot be deleted here.
        If f_RowIsSel Then
            f_FeeLst_dv.Delete(f_LstRowSel) ' remove the row (Mono's Rows.Remove leaves it in the table)
            SizeGrid_AFWidth()
            DoTotal()
            f_RowIsSel = False
            Grid_AF.ClearSelection()
        End If
    End Sub
    Private Sub AddRow_Click(sender As Object, e As System.EventArgs) Handles AddRow.Click
        ' Values are positional in FeeGridDat's column order. Desc stays empty until a fee is
        ' picked, so Done drops the row if none is chosen.
        pShowDS.Tables("FeeGridDat").Rows.Add(0, 1, pFeeExhNum, 0)
        SizeGrid_AFWidth()
        Grid_AF.FirstDisplayedScrollingRowIndex = Grid_AF.RowCount - 1
        SetPaidColor()
    End Sub
End Class
