''' <summary>
''' Loads the Points_tbl rows, ordered by Place, into the shared dataset table Grid_PntDatSet, shows
''' them through a DataView in Grid_Pnt, and writes edits back through the same adapter when OK is
''' pressed. Entering or clicking any cell outside column 0 records its position in f_HoldRow and
''' f_HoldCol, and the fill buttons start from that cell and run along the row to column 20.
''' Validation keeps typed entries numeric, non-negative and rounded to two places. The table is
''' added on load and removed on closing, so each opening of the form fills it afresh.
''' </summary>
Public Class PointForm
    Private f_HoldCellVal_2 As String
    Private f_HoldRow As Integer
    Private f_HoldCol As Integer = 1
    Private f_Tmp2Conn As OleDb.OleDbConnection
    Private f_DoingIteratePnt As Boolean

    Private Sub PointForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Horse Show Assistant  [Points Setup] > " & pCurScmName

        f_Tmp2Conn = New OleDb.OleDbConnection
        f_Tmp2Conn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)

        ' The adapter is kept in pTmp_da so OkButt_Click can build its update commands from this
        ' same SELECT.
        pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM Points_tbl ORDER BY Place", f_Tmp2Conn)
        pTmp_da.Fill(pShowDS, "Grid_PntDatSet")

        ErrorProvider6.Clear()

        pTmp_dv = New DataView(pShowDS.Tables("Grid_PntDatSet"))
        Grid_Pnt.DataSource = pTmp_dv

        ScaleGrid_Pnt()
    End Sub

    Private Sub PointFormDlg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid_Pnt.ClearSelection()
    End Sub

    Private Sub PointForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Removing the table stops the next load from merging its rows into a leftover
        ' Grid_PntDatSet.
        pShowDS.Tables.Remove("Grid_PntDatSet")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
        If f_Tmp2Conn IsNot Nothing AndAlso f_Tmp2Conn.State = ConnectionState.Open Then f_Tmp2Conn.Close()
    End Sub

    Private Sub OkButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButt.Click
        ' The command builder derives the insert, update and delete commands for pTmp_da from its
        ' SELECT, so it must exist while Update runs.
        Dim Tmp_Cmd As New OleDb.OleDbCommandBuilder(pTmp_da)

        Try
            pTmp_da.Update(pShowDS, "Grid_PntDatSet")
        Catch MyExcp As Exception
            MsgBox("Update points dataset failed;    " & MyExcp.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            ' The form stays open with the edits; Cancel leaves without them.
            Tmp_Cmd.Dispose()
            Exit Sub
        End Try

        Tmp_Cmd.Dispose()

        ' Closing raises FormClosing, which removes the table only after the update has been
        ' written.
        Me.Close()
    End Sub

    Private Sub CanButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanButt.Click
        Me.Close()
    End Sub

    Private Sub ScaleGrid_Pnt()
        Dim I As Integer
        With Grid_Pnt
            .EnableHeadersVisualStyles = False

            .Height = 448
            .Width = 663

            ' Columns 1 to 20 get headers from Str, which puts a leading space before positive
            ' numbers, so 5 shows as " 5".
            For I = 1 To 20
                .Columns(I).Width = 31
                .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(I).HeaderText = Str(I)
                .Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns(I).DefaultCellStyle.BackColor = Color.FromArgb(192, 203, 182)
            Next
            .Columns(0).HeaderCell.Style.BackColor = Color.Plum
            .Columns(0).DefaultCellStyle.BackColor = Color.Plum

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).Width = 40
            .Columns(0).ReadOnly = True
            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            .ColumnHeadersHeight = 46

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.BackColor = Color.CadetBlue

        End With
    End Sub

    Private Sub Grid_Pnt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Pnt.CellClick
        ClearColZero(e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub Grid_Pnt_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Pnt.CellDoubleClick
        ClearColZero(e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub Grid_Pnt_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Pnt.CellEnter
        ' The value held before editing lets CellValidating put it back when non-numeric text is
        ' typed.
        f_HoldCellVal_2 = Grid_Pnt.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        ' This clears any error that CellValidating set on the row.
        pShowDS.Tables("Grid_PntDatSet").Rows(e.RowIndex).ClearErrors()
        ClearColZero(e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub ClearColZero(ByVal myrow As Integer, ByVal mycol As Integer)
        ' Column 0 is read-only, so a click there only clears the selection and keeps the
        ' remembered cell; f_HoldCol starts at 1, so the fill buttons never start in column 0.
        If mycol = 0 Then
            Grid_Pnt.ClearSelection()
        Else
            f_HoldRow = myrow
            f_HoldCol = mycol
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both CellValidating and DataError, so e is typed Object and ColumnIndex
    ''' and RowIndex are read late-bound; both event argument types have these properties.
    ''' </summary>
    Private Sub Grid_Pnt_CellValidating(ByVal sender As Object, ByVal e As Object) Handles Grid_Pnt.CellValidating, Grid_Pnt.DataError
        Dim f_Cell As DataGridViewCell
        Dim f_Control As Control
        Dim f_Value As Double

        f_Cell = Grid_Pnt.Item(e.ColumnIndex, e.RowIndex)
        If f_Cell.IsInEditMode Then
            'limit to numeric data
            f_Control = Grid_Pnt.EditingControl
            If IsNumeric(f_Control.Text) Then
                f_Value = CDbl(f_Control.Text)
                ' For example, "-3.456" becomes 3.46.
                f_Control.Text = Math.Round(Math.Abs(f_Value), 2)
            Else
                pShowDS.Tables("Grid_PntDatSet").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, "Bad data entered; old value was retained")
                f_Control.Text = f_HoldCellVal_2
            End If
            P_KeepChecked(Grid_Pnt, e)
        End If
    End Sub

    Private Sub FillRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillRow.Click
        ' The remembered cell's value is copied into that cell and every column to its right up to
        ' 20.
        Dim f_CopyValu As String = Grid_Pnt.Rows(f_HoldRow).Cells(f_HoldCol).Value
        Dim mColNdx As Integer

        f_DoingIteratePnt = True
        For mColNdx = f_HoldCol To 20
            ' Writes go through the DataRow, not the grid cells, and the grid shows them through
            ' the DataView.
            With pShowDS.Tables("Grid_PntDatSet").Rows(f_HoldRow)
                .BeginEdit()
                .Item(mColNdx) = f_CopyValu
                .EndEdit()
            End With
        Next
        f_DoingIteratePnt = False
    End Sub

    Private Sub FillIterate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillIterate.Click
        Dim f_CopyValu As String = Grid_Pnt.Rows(f_HoldRow).Cells(f_HoldCol).Value
        Dim mColNdx As Integer
        Dim f_IteratMult As Double

        f_DoingIteratePnt = True
        ' Val returns 0 for text that does not start with a number, and then the row is filled
        ' with one value, as FillRow does.
        f_IteratMult = Val(InterValu2.Text())
        For mColNdx = f_HoldCol To 20
            With pShowDS.Tables("Grid_PntDatSet").Rows(f_HoldRow)
                .BeginEdit()
                .Item(mColNdx) = f_CopyValu
                .EndEdit()
                ' f_CopyValu is a String, so the addition converts it to Double and the sum is
                ' stored back as text. For example, a start of 2 at column 18 with a step of 0.5
                ' gives 2, 2.5 and 3 in columns 18 to 20.
                f_CopyValu = f_CopyValu + f_IteratMult
            End With
        Next
        f_DoingIteratePnt = False

    End Sub

    Private Sub ClrBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClrBut.Click
        Dim mAnsModal As Integer

        mAnsModal = MsgBox("Reset all values to zero?    ", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Horse Show Assistant")
        If mAnsModal = vbYes Then
            f_DoingIteratePnt = True
            ' Rows 0 to 19 and columns 1 to 20 are zeroed, and column 0 keeps its values.
            For Y As Integer = 0 To 19
                For X As Integer = 1 To 20
                    With pShowDS.Tables("Grid_PntDatSet").Rows(Y)
                        .BeginEdit()
                        .Item(X) = 0
                        .EndEdit()
                    End With
                Next
            Next
            Grid_Pnt.Rows(0).Cells(0).Selected = False

            f_DoingIteratePnt = False
        End If
    End Sub

    Delegate Sub SetColumnIndex(ByVal NA As Integer, ByVal NB As Integer)

    Private Sub Grid_Pnt_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Pnt.CellEndEdit
        ' Row 19 is the last row. The jump is queued with BeginInvoke so it runs after the grid
        ' has finished ending the edit, because changing CurrentCell inside this handler would
        ' re-enter that logic.
        If e.RowIndex = 19 Then
            Dim d As New SetColumnIndex(AddressOf JmpMethod)
            Grid_Pnt.BeginInvoke(d, e.RowIndex, e.ColumnIndex)
        End If
    End Sub

    Private Sub JmpMethod(ByVal RowNdex As Integer, ByVal ColNdex As Integer)
        ' An edit ending at row 19, column 5 moves to row 0, column 6. An edit ending in column 20
        ' wraps to row 0, column 1.
        If ColNdex = 20 Then ColNdex = 0
        ' A click that ended the edit has already moved the current cell, and stays.
        If Grid_Pnt.CurrentCellAddress.Y = RowNdex Then Grid_Pnt.CurrentCell = Grid_Pnt.Rows(0).Cells(ColNdex + 1)

        ' Opens the new current cell for editing with its whole text selected.
        Grid_Pnt.BeginEdit(True)

    End Sub
End Class
