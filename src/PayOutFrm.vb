' Edits a pay-out schedule: a grid of place rows, each with 20 numbered value columns, plus a low
' cutoff, a multiplier minimum and a percent-or-amount flag. On load, two adapters fill the shared
' dataset pShowDS with a "PaySetup" table from OrgData_tbl and a "Grid_PayDatSet" table from
' PaySch_tbl, and a DataView binds the second table to the grid. Closing removes both tables
' again, so the next load fills fresh ones. Cell events remember the last value cell entered,
' which the fill buttons use as their start, and they validate typed values. OK checks the two
' boxes, writes the grid and then the setup row back through command builders, and then closes.
Option Explicit On
Option Strict On

Imports System.Data.OleDb

Public Class PayOutFrm
    ''' <summary>
    ''' Text of the cell as it was on entry, written back into the editor when CellValidating or
    ''' DataError rejects the new text.
    ''' </summary>
    Dim f_HoldCellVal_3 As String
    Dim f_HoldRow3 As Integer
    ''' <summary>
    ''' Row and column of the last value cell entered or clicked. The column starts at 1, so fill
    ''' buttons used before any click begin at row 0, column 1.
    ''' </summary>
    Dim f_HoldCol3 As Integer = 1
    Dim f_BckColor As Color
    ''' <summary>
    ''' Set by the first Activated. Until then the radio-button handlers ignore check changes.
    ''' </summary>
    Dim f_LoadIsDone As Boolean
    ''' <summary>
    ''' Loop counters shared by ClrBut_Click and ColorBack.
    ''' </summary>
    Dim f_xx As Integer
    Dim f_yy As Integer
    Dim f_TmpConnC As OleDbConnection
    Dim f_Tmp_da2 As OleDbDataAdapter
    ''' <summary>
    ''' Percent mode as currently chosen on screen. It reaches OrgData_tbl and pPayisPrcnt only when
    ''' OK succeeds.
    ''' </summary>
    Dim f_PayisPrcntHLD As Boolean = False
    ''' <summary>
    ''' 0 when both boxes are good, 1 for a bad MinExh, 2 for a bad MinMultiP. CheckPayBoxes sets it
    ''' and ShowBoxErrIcon3 reads it.
    ''' </summary>
    Dim f_PayBoxErr As Double
    Dim f_DoingIteratePay As Boolean  'Partial fix for BELTADOR-PR-96
    ''' <summary>
    ''' Its signature matches JmpMethod2, so the jump can be queued with BeginInvoke.
    ''' </summary>
    Public Delegate Sub SetColumnIndex(ByVal NA2 As Integer, ByVal NB2 As Integer) 'This is a delegate procedure that will later be invoked
    '
    Private Sub PayOutFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Me.Text = "Horse Show Assistant  [Pay Out Setup] > " & pCurScmName
        f_TmpConnC = New OleDbConnection 'local for reading from Orgdata_tbl and write to PaySch_tbl
        f_TmpConnC = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
        'Get values that are not in Grid_PayDatS 
        f_Tmp_da2 = New OleDbDataAdapter("SELECT * from OrgData_tbl", f_TmpConnC) 'for low cutoff and button type
        f_Tmp_da2.Fill(pShowDS, "PaySetup")
        ' Only row 0 of this table is read here and written back on OK.
        Dim drx1 As DataRow = pShowDS.Tables("PaySetup").Rows(0)
        f_PayisPrcntHLD = CBool(drx1.Item("IsPrcnt"))
        MinExh.Text = CStr(drx1.Item("CutOff")) 'get last saved value (from OrgData_tbl)
        MinMultiP.Text = CStr(drx1.Item("MinMultiP"))
        drx1 = Nothing
        'Get values from payschedule table
        pTmp_da = New OleDbDataAdapter("SELECT * FROM PaySch_tbl ORDER BY Place", f_TmpConnC)
        pTmp_da.Fill(pShowDS, "Grid_PayDatSet")
        pTmp_dv = New DataView(pShowDS.Tables("Grid_PayDatSet"))
        Grid_Pay.DataSource = pTmp_dv
        ErrorProvider7.Clear()
        ' Runs after binding because it styles the columns that the binding creates.
        ScaleGrid_Pay()
    End Sub
    '
    Private Sub PayOutFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Activated
        Grid_Pay.ClearSelection()
        ' Setting the radio buttons here fires their CheckedChanged handlers. On the first
        ' activation f_LoadIsDone is still False, so they do nothing; later activations just set
        ' the flag to the value it already holds.
        If f_PayisPrcntHLD = True Then
            RB1.Checked = False
            RB2.Checked = True
        Else
            RB1.Checked = True
            RB2.Checked = False
        End If
        f_LoadIsDone = True
        ColorBack()
    End Sub
    '
    Private Sub PayOutFrmFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles MyBase.FormClosing
        ' Removing the tables lets the next Load create them anew, instead of filling rows into
        ' the old ones.
        pShowDS.Tables.Remove("Grid_PayDatSet")
        pShowDS.Tables.Remove("PaySetup")
        f_Tmp_da2.Dispose()
        pTmp_dv.Dispose()
        If Not f_TmpConnC Is Nothing AndAlso f_TmpConnC.State = ConnectionState.Open Then f_TmpConnC.Close()
    End Sub
    '
    Private Sub OkButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles OkButt.Click

        CheckPayBoxes()          'pass thru if all boxes are filled w/good data
        If f_PayBoxErr > 0 Then
            ShowBoxErrIcon3()
        Else
            ' The builder derives the update statements from the adapter's SELECT, so Update can
            ' write back the rows changed in the grid.
            Dim cb As New OleDbCommandBuilder(pTmp_da)
            Try
                pTmp_da.Update(pShowDS, "Grid_PayDatSet")
            Catch ex As Exception
                MsgBox("Update payout-A dataset failed;    " & ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Horse Show Assistant")
                cb.Dispose()
                Exit Sub
            End Try
            'update cutoff in OrgData_tbl
            Dim drx1 As DataRow = pShowDS.Tables("PaySetup").Rows(0)
            ' CheckPayBoxes has kept the magnitude below Integer.MaxValue, so CInt stays in range.
            ' Negative entries are saved as positive, e.g. "-5" becomes 5.
            pMinExhV = CInt(Math.Abs(Val(MinExh.Text)))
            pMinMultiPv = Math.Abs(Val(MinMultiP.Text))
            pPayisPrcnt = f_PayisPrcntHLD
            drx1.Item("IsPrcnt") = pPayisPrcnt
            drx1.Item("CutOff") = pMinExhV
            drx1.Item("MinMultiP") = pMinMultiPv
            drx1 = Nothing
            cb = New OleDbCommandBuilder(f_Tmp_da2)
            Try
                ' If this fails, the schedule from the first update stays written while the setup
                ' values do not, and the form stays open.
                f_Tmp_da2.Update(pShowDS, "PaySetup")
            Catch ex As Exception
                MsgBox("Update payout-B dataset failed;    " & ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Horse Show Assistant")
                cb.Dispose()
                Exit Sub
            End Try
            Me.Close()
            cb.Dispose()
        End If
    End Sub
    '
    Private Sub CanButt_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CanButt.Click
        Me.Close()
    End Sub
    '
    Private Sub Grid_Pay_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles Grid_Pay.CellClick
        ClearColZero(e.RowIndex, e.ColumnIndex) 'This is not a bug; we want to know when cell 0 is clicked
    End Sub
    '
    Private Sub Grid_Pay_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles Grid_Pay.CellDoubleClick
        ClearColZero(e.RowIndex, e.ColumnIndex)
    End Sub
    '
    Private Sub Grid_Pay_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles Grid_Pay.CellEnter
        f_HoldCellVal_3 = CStr(Grid_Pay.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        ' Clears errors left by an earlier rejected entry in this row.
        pShowDS.Tables("Grid_PayDatSet").Rows(e.RowIndex).ClearErrors()
        ClearColZero(e.RowIndex, e.ColumnIndex)
    End Sub
    '
    Private Sub ClearColZero(ByVal myrow As Integer, ByVal mycol As Integer)
        ' Column 0 holds the read-only place number. Clicking it deselects the cell instead of
        ' making it the fill start.
        If mycol = 0 Then
            Grid_Pay.ClearSelection()
        Else
            f_HoldRow3 = myrow
            f_HoldCol3 = mycol
        End If
    End Sub
    '
    Private Sub Grid_Pay_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) _
        Handles Grid_Pay.CellValidating
        Dim myCell As DataGridViewCell = Grid_Pay(e.ColumnIndex, e.RowIndex)
        If myCell.IsInEditMode Then
            Dim tb As Control = Grid_Pay.EditingControl
            If IsNumeric(tb.Text) Then
                Dim myval As Double = CDbl(tb.Text)
                ' A negative or long entry is normalised, e.g. "-3.456" becomes "3.46".
                tb.Text = CStr(Math.Round(Math.Abs(myval), 2))
            Else
                ' The cell is marked with an error and the old text is restored, so the row keeps
                ' its last good value.
                pShowDS.Tables("Grid_PayDatSet").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, "Bad data entered; old value was retained")
                tb.Text = f_HoldCellVal_3
            End If
            P_KeepChecked(Grid_Pay, e)
        End If
    End Sub
    '
    Private Sub Grid_Pay_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) _
        Handles Grid_Pay.DataError
        ' Mono raises this, not CellValidating, for a text that is not a number: the old value is put back.
        If Grid_Pay.IsCurrentCellInEditMode Then
            pShowDS.Tables("Grid_PayDatSet").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, "Bad data entered; old value was retained")
            Grid_Pay.EditingControl.Text = f_HoldCellVal_3
            P_KeepChecked(Grid_Pay, e)
        End If
    End Sub
    '
    Private Sub FillRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles FillRow.Click
        Dim holdVal As String = CStr(Grid_Pay.Rows(f_HoldRow3).Cells(f_HoldCol3).Value)
        f_DoingIteratePay = True 'Partial fix for BELTADOR-PR-96
        ' Copies the start cell's value into every column from the start column to 20 in the same
        ' row. Columns before the start are left alone.
        For xx As Integer = f_HoldCol3 To 20
            Dim dr As DataRow = pShowDS.Tables("Grid_PayDatSet").Rows(f_HoldRow3)
            dr.BeginEdit()
            dr.Item(xx) = holdVal
            dr.EndEdit()
            dr = Nothing
        Next xx
        f_DoingIteratePay = False 'Partial fix for BELTADOR-PR-96
    End Sub
    '
    Private Sub FillIterate_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles FillIterate.Click
        Dim holdVal As String = CStr(Grid_Pay.Rows(f_HoldRow3).Cells(f_HoldCol3).Value)
        f_DoingIteratePay = True 'Partial fix for BELTADOR-PR-96
        ' Val returns 0 for text that does not begin with a number, which turns this into a plain
        ' copy like FillRow.
        Dim incBy As Double = Val(InterValu.Text)
        For xx As Integer = f_HoldCol3 To 20
            Dim dr As DataRow = pShowDS.Tables("Grid_PayDatSet").Rows(f_HoldRow3)
            dr.BeginEdit()
            dr.Item(xx) = holdVal
            dr.EndEdit()
            ' Each column gets the previous value plus incBy. For example, starting at column 3
            ' with 10 and an interval of 2.5 gives 12.5 in column 4 and 52.5 in column 20.
            holdVal = CStr(CDbl(holdVal) + incBy)
            dr = Nothing
        Next xx
        f_DoingIteratePay = False  'Partial fix for BELTADOR-PR-96
    End Sub
    '
    Private Sub ClrBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ClrBut.Click
        Dim msg1 As Integer = MsgBox("Reset all values to zero?    ", MsgBoxStyle.Question Or _
                   MsgBoxStyle.YesNo, "Horse Show Assistant")
        If msg1 = MsgBoxResult.Yes Then
            f_DoingIteratePay = True 'Partial fix for BELTADOR-PR-96
            ' Covers rows 0 to 19 and value columns 1 to 20; column 0 with the place is not
            ' touched.
            For f_xx = 0 To 19
                For f_yy = 1 To 20
                    Dim drx As DataRow = pShowDS.Tables("Grid_PayDatSet").Rows(f_xx)
                    drx.BeginEdit()
                    drx.Item(f_yy) = 0
                    drx.EndEdit()
                    drx = Nothing
                Next f_yy
            Next f_xx
            Grid_Pay.Rows(0).Cells(0).Selected = False   'remove selection
            f_DoingIteratePay = False  'Partial fix for BELTADOR-PR-96
        End If
    End Sub
    '
    Private Sub ScaleGrid_Pay()
        With Grid_Pay
            .EnableHeadersVisualStyles = False
            .Height = 448
            .Width = 663
            Dim CntrCol As Integer = 1
            ' Str leaves a leading space for the sign, so the headers read " 1" to " 20".
            For CntrCol = 1 To 20
                .Columns(CntrCol).Width = 31
                .Columns(CntrCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(CntrCol).HeaderText = Str(CntrCol)
                ' Sorting is off so grid rows stay in Place order and keep matching the data-table
                ' rows that are written by index.
                .Columns(CntrCol).SortMode = DataGridViewColumnSortMode.NotSortable
            Next CntrCol
            .Columns(0).HeaderCell.Style.BackColor = Color.Plum
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).Width = 40
            .Columns(0).ReadOnly = True
            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(0).DefaultCellStyle.BackColor = Color.Plum
            .ColumnHeadersHeight = 46
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.BackColor = Color.CadetBlue
        End With
    End Sub
    '
    Private Sub ColorBack()
        ' The colour shows the chosen mode: khaki for percent, light grey otherwise.
        If f_PayisPrcntHLD = True Then
            f_BckColor = Color.Khaki
        Else
            f_BckColor = Color.LightGray
        End If
        For f_xx = 0 To 19
            For f_yy = 1 To 20
                Grid_Pay.Rows(f_xx).Cells(f_yy).Style.BackColor = f_BckColor
            Next f_yy
        Next f_xx
    End Sub
    '
    Private Sub CheckPayBoxes()
        f_PayBoxErr = 0
        ' The size limit keeps the later CInt in OkButt_Click inside Integer range.
        If Not (IsNumeric(MinExh.Text) AndAlso Math.Abs(CDbl(MinExh.Text)) < Integer.MaxValue) Then
            f_PayBoxErr = 1
            ' Checking stops at the first bad box, so only one error icon appears at a time.
            Exit Sub
        End If
        If Not IsNumeric(MinMultiP.Text) Then
            f_PayBoxErr = 2
            Exit Sub
        End If
    End Sub
    '
    Private Sub ShowBoxErrIcon3()
        Dim myErrMsg As String = "Must be a numeric value"
        With ErrorProvider7
            Select Case f_PayBoxErr
                Case 1
                    .SetError(MinExh, myErrMsg)
                Case 2
                    .SetError(MinMultiP, myErrMsg)
            End Select
        End With
    End Sub
    '
    Private Sub BoxVals_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MinExh.KeyPress, MinMultiP.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Enter acts as Tab and moves focus to the next control.
            SendKeys.Send("{tab}")
        Else
            ErrorProvider7.Clear()
        End If
    End Sub
    '
    Private Sub RB2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RB2.CheckedChanged
        ' Changing mode only recolours the grid and records the choice; nothing is saved until OK.
        If f_LoadIsDone = True Then
            f_PayisPrcntHLD = True
            ColorBack()
        End If
    End Sub
    '
    Private Sub RB1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RB1.CheckedChanged
        If f_LoadIsDone = True Then
            f_PayisPrcntHLD = False
            ColorBack()
        End If
    End Sub
    '
    Private Sub Grid_Pay_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles Grid_Pay.CellEndEdit
        ' Only edits ending on the last row, index 19, jump. BeginInvoke delays the jump until the
        ' grid has finished its own end-edit work.
        If e.RowIndex = 19 Then
            Dim d2 As New SetColumnIndex(AddressOf JmpMethod2)
            Grid_Pay.BeginInvoke(d2, New Object() {e.RowIndex, e.ColumnIndex})
        End If
    End Sub
    '
    Private Sub JmpMethod2(ByVal RowNdex As Integer, ByVal ColNdex As Integer)
        ' Moves to the top of the next column: row 19, column 5 goes to row 0, column 6, and
        ' column 20 maps to 0 so it wraps to column 1.
        If ColNdex = 20 Then ColNdex = 0
        ' A click that ended the edit has already moved the current cell, and stays.
        If Grid_Pay.CurrentCellAddress.Y = RowNdex Then Grid_Pay.CurrentCell = Grid_Pay.Rows(0).Cells(ColNdex + 1)
        ' Opens the new cell for editing with its whole text selected, so typing replaces it.
        Grid_Pay.BeginEdit(True)
    End Sub

End Class
