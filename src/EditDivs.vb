' Lets the user edit division names in a grid bound to a DataView over a copy of DivNams_tbl,
' which is held in the shared dataset pShowDS as "DivGriData". Load obtains a connection and calls
' ReLoadDivRS, which refills the table, binds it and styles the grid. Cell events record the
' entered cell's value and position. Validation rejects names outside 1 to 50 characters by
' marking a row error and putting the held value back. The Done button writes changes through a
' command builder, and FormClosing removes the table and disposes the view and adapter.
Imports System.Data.OleDb

Public Class EditDivs
    ''' <summary>
    ''' Only closed on FormClosing; the adapter reads and writes through pShowConn instead.
    ''' </summary>
    Private f_TmpConn As OleDbConnection
    Private f_Div_RS_da As OleDbDataAdapter
    Private f_Div_RS_dv As DataView
    ''' <summary>
    ''' Value of the cell at CellEnter, put back into the editor when validation rejects the new
    ''' text.
    ''' </summary>
    Private f_HoldCellVal_6 As String
    ''  for Grid-based Form only
    Private f_HoldRow4 As Integer
    Private f_HoldCol4 As Integer
    Private BDdat2 As String = "Bad data entered; old value was retained"
    Private Sub EditDiv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        f_TmpConn = P_GetOleDBConn(CStr(pCurShowName), M)
        ReLoadDivRS()
    End Sub
    Private Sub EditDivForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid_Div.ClearSelection()
    End Sub
    Private Sub EditDiv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Load always created this table, so it is present here; removing it keeps pShowDS from
        ' carrying the grid's rows once the form is gone.
        pShowDS.Tables.Remove("DivGriData")
        f_Div_RS_dv.Dispose()
        f_Div_RS_da.Dispose()
        If f_TmpConn IsNot Nothing AndAlso f_TmpConn.State = ConnectionState.Open Then
            f_TmpConn.Close()
        End If
    End Sub
    Private Sub DonButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonButt.Click
        'If the DataGrid Data has been changed... execute Update via CB
        If pShowDS.HasChanges Then
            ' The builder derives Insert, Update and Delete commands from the adapter's SELECT *
            ' statement, so Update can write added, changed and deleted rows; it is disposed on
            ' both the retry and the continue path.
            Dim W_CmdBlder_div As New OleDbCommandBuilder(f_Div_RS_da) 'enable Update through DA
            Try
                f_Div_RS_da.Update(pShowDS, "DivGriData")
            Catch exc As Exception
                ' Yes keeps the form open, so the edits are kept and can be saved again; No closes
                ' it, and FormClosing then removes the table with the failed edits.
                If MsgBox("Update Division dataset failed;    " & exc.Message & vbCrLf & "Keep the changes and try again?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Horse Show Assistant") = MsgBoxResult.Yes Then
                    W_CmdBlder_div.Dispose()
                    Exit Sub
                End If
            End Try
            W_CmdBlder_div.Dispose()
        End If
        ' Reached when nothing changed, after a successful update, or when the user answers No.
        Me.Close()
    End Sub
    ''~~~############################################  DIVISION's Grid---Form
    Private Sub ScaleGrid_Div()
        Dim ctr As Integer
        With Grid_Div
            .EnableHeadersVisualStyles = False                     ' Required for setting HeaderCell.Style
            .Height = 337
            .Width = 283
            .ColumnHeadersHeight = 35
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = Color.SlateGray
                .ForeColor = Color.PowderBlue
            End With
            With .Columns(0)                                 'Division No.
                .Width = 30
                .ReadOnly = True
                .HeaderText = "No."                              ' Column's Heading
                .DefaultCellStyle.BackColor = Color.SlateGray    ' Make Col-0 stand out from Col1
                .HeaderCell.Style.BackColor = Color.SlateGray
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Sorting is off on both columns, so a grid row index matches the table row index
                ' used by CellEnter and validation.
                .SortMode = DataGridViewColumnSortMode.NotSortable   ' User can NOT Sort Column
            End With
            ' Colours each bound row's number cell individually, covering the rows present when
            ' the grid is styled.
            For ctr = 0 To Grid_Div.RowCount - 1
                Grid_Div.Rows(ctr).Cells(0).Style.ForeColor = Color.PowderBlue
            Next
            With .Columns(1)                               'Division Name
                .Width = 233
                .HeaderText = "Division Name"
                .SortMode = DataGridViewColumnSortMode.NotSortable             ' User can NOT Sort Column
                .DefaultCellStyle.BackColor = Color.FromArgb(235, 234, 219)
            End With
        End With
    End Sub
    Private Sub ReLoadDivRS()
        If pShowDS.Tables("DivGriData") IsNot Nothing Then
            ' Removing first gives Fill an empty table instead of merging fresh rows into old
            ' ones.
            pShowDS.Tables.Remove("DivGriData")    ' causes SCROLL to Top of Grid
        End If
        f_Div_RS_da = New OleDbDataAdapter("SELECT * FROM DivNams_tbl", pShowConn)
        f_Div_RS_da.Fill(pShowDS, "DivGriData")
        f_Div_RS_dv = New DataView(pShowDS.Tables("DivGriData"))
        Grid_Div.DataSource = f_Div_RS_dv

        ScaleGrid_Div()
    End Sub
    '~~~~~~~~~~~~~~~~~~ GRID VALIDATION
    Private Sub ClearColZero3(ByVal myrow As Integer, ByVal mycol As Integer)
        ' Column 0 is read-only, so a click there drops the selection instead of recording a
        ' position.
        If mycol = 0 Then
            Grid_Div.ClearSelection()
        Else
            f_HoldRow4 = myrow : f_HoldCol4 = mycol
        End If
    End Sub
    Private Sub Grid_Div_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Div.CellClick
        ClearColZero3(e.RowIndex, e.ColumnIndex)
    End Sub
    Private Sub Grid_Div_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Div.CellDoubleClick
        ClearColZero3(e.RowIndex, e.ColumnIndex)
    End Sub
    Private Sub Grid_Div_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Div.CellEnter
        f_HoldCellVal_6 = CStr(Grid_Div.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) ' used only with Revert (ESC)
        ' Clears any error mark left on the row by an earlier rejected edit.
        pShowDS.Tables("DivGriData").Rows(e.RowIndex).ClearErrors()       ' equiv to  SetColumnError(ColIDX, ""]
        ClearColZero3(e.RowIndex, e.ColumnIndex)
    End Sub
    ''' <summary>
    ''' Serves both CellValidating and DataError; e is typed Object, so ColumnIndex and RowIndex are
    ''' resolved late, and both argument types supply them.
    ''' </summary>
    Private Sub Grid_Div_CellValidating(ByVal sender As Object, ByVal e As Object) Handles Grid_Div.CellValidating, Grid_Div.DataError
        Dim grdCell As DataGridViewCell = Grid_Div.Item(e.ColumnIndex, e.RowIndex)
        Dim grdctl As Control
        Dim txtLen As Integer

        If grdCell.IsInEditMode Then
            grdctl = Grid_Div.EditingControl
            If e.ColumnIndex = 1 Then
                txtLen = Len(grdctl.Text)
                ' Example: an empty name (length 0) or a 51-character name is rejected; 1 to 50
                ' characters pass.
                If txtLen < 1 Or txtLen > 50 Then
                    pShowDS.Tables("DivGriData").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, BDdat2)
                    ' Writing the held value into the editing control means the cell commits the
                    ' old value, not the rejected text.
                    grdctl.Text = f_HoldCellVal_6
                End If
            End If
            ' Runs for every cell being edited, whether or not the name check applied.
            P_KeepChecked(Grid_Div, e)
        End If
    End Sub
End Class
