' Loads the fee table into the shared dataset under the name FeeGriData, shows it in the grid
' through a DataView, and checks each cell edit before it is committed. Done writes any pending
' changes back through the same adapter and then closes the form. Closing removes FeeGriData from
' the shared dataset, so the next load refills it. The entry value saved by CellEnter is what the
' validator restores when it rejects an edit.
Imports System.Data.OleDb


Public Class EditFees

#Region "Vars & Consts"

    '--- module wide vars
    ' Fee records dataset & private datatable
    Private f_TmpConn As OleDbConnection
    ''' <summary>
    ''' Created in ReLoadFeeRS; DonButt_Click later builds update commands from its SELECT.
    ''' </summary>
    Private f_Fee_RS_da As OleDbDataAdapter
    Private f_Fee_RS_dv As DataView

    ' error stuff     
    Private f_HoldCellVal_5 As String
    ''' <summary>
    ''' Row and column of the last cell clicked or entered outside column 0; only ClearColZero2
    ''' writes them.
    ''' </summary>
    Private f_HoldRow2, f_HoldCol2 As Integer
    Private BDdat As String = "Bad data entered; old value was retained"

#End Region

#Region "Form Controls Events & routines"


#Region "Form level Events & routines"
    Private Sub EditFees_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load

        ' Held for the form's lifetime and closed in FormClosing.
        f_TmpConn = P_GetOleDBConn(pCurShowName, M)     '   only 1 sho name for all forms so far
        ReLoadFeeRS()
    End Sub

    Private Sub EditFeesForm_Activated(ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Grid_F.ClearSelection()
    End Sub

    Private Sub EditFees_FormClosing(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.FormClosingEventArgs) _
           Handles MyBase.FormClosing

        ' Removed before the view and adapter are disposed. Without this, the stale fee table
        ' would stay in the shared dataset after the form closes.
        pShowDS.Tables.Remove("FeeGriData")
        f_Fee_RS_dv.Dispose()
        f_Fee_RS_da.Dispose()

        ' Close the show DB
        If (Not (f_TmpConn Is Nothing)) AndAlso _
            (f_TmpConn.State = ConnectionState.Open) Then
            f_TmpConn.Close()
        End If

    End Sub

#End Region

#Region "bottom center done button"
    Private Sub DonButt_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles DonButt.Click

        ' HasChanges looks at the whole shared dataset, but only FeeGriData is written below.
        If pShowDS.HasChanges Then
            ' The builder supplies insert, update and delete commands from the adapter's SELECT.
            ' It is disposed on both the retry path and the success path.
            Dim cb As New OleDbCommandBuilder(f_Fee_RS_da)
            Try
                f_Fee_RS_da.Update(pShowDS, "FeeGriData")
            Catch ex As Exception
                ' Yes keeps the form open with the unsaved fee edits; No closes it, and the fee
                ' table is then dropped on closing.
                If MsgBox("Update fees dataset failed;    " & ex.Message & vbCrLf & "Keep the changes and try again?", _
                    MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Horse Show Assistant") = MsgBoxResult.Yes Then
                    cb.Dispose()
                    Exit Sub
                End If
            End Try
            cb.Dispose()
        End If

        ' Closing runs FormClosing, which drops the fee table.
        Me.Close()

    End Sub

#End Region

#Region "Grid and scrollbar"
    ''' <summary>
    ''' Column indexes follow the order of FeeNams_tbl's fields, since the fill uses SELECT *.
    ''' </summary>
    Private Sub ScaleGrid_F()

        With Me.Grid_F
            '--- allows control over cells and such
            .EnableHeadersVisualStyles = False
            '---
            .Height = 337
            .Width = 193

            .ColumnHeadersHeight = 35
            ' grid header style
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = Color.LightSeaGreen
                .ForeColor = Color.Black
            End With
            ' colors are located in the system.Drawing.Color enumeration
            ' (note this doesn't allow transparent color)

            ' col 0 cells
            With .Columns(0)
                .Width = 30
                ' Column 0 cannot be edited, so the validator only ever sees edits in columns 1
                ' and 2.
                .ReadOnly = True
                .HeaderText = "Fee"
                .DefaultCellStyle.BackColor = Color.LightSeaGreen
                .HeaderCell.Style.BackColor = Color.LightSeaGreen
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            ' description
            With .Columns(1)
                .HeaderText = "Fee Description"
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.BackColor = Color.FromArgb(235, 234, 219)
            End With

            ' col 2 cells
            With .Columns(2)
                .Width = 125
                .HeaderText = "Amount"
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .DefaultCellStyle.BackColor = Color.FromArgb(235, 234, 219)
                ' This later assignment, 60, is the width that applies.
                .Width = 60
            End With

        End With ' main root
    End Sub

    ''' <summary>
    ''' Removes any leftover FeeGriData first, so a repeat call starts from a fresh copy rather than
    ''' merging into old rows.
    ''' </summary>
    Private Sub ReLoadFeeRS()
        ' starts with complete dataset in mind

        If pShowDS.Tables("FeeGriData") IsNot Nothing Then
            pShowDS.Tables.Remove("FeeGriData")
        End If

        f_Fee_RS_da = New OleDbDataAdapter("SELECT * FROM FeeNams_tbl", pShowConn)
        ' Fill creates the FeeGriData table in the shared dataset if it is absent.
        f_Fee_RS_da.Fill(pShowDS, "FeeGriData")

        f_Fee_RS_dv = New DataView(pShowDS.Tables("FeeGriData"))
        '---
        Grid_F.DataSource = f_Fee_RS_dv
        '---    
        ScaleGrid_F()
    End Sub

#End Region

#Region "Grid inits and events"

#Region "GENERAL GRID HANDLER ROUTINES"

    ''' <summary>
    ''' A click in the read-only column 0 drops the selection. Any other column records the cell
    ''' position instead.
    ''' </summary>
    Private Sub ClearColZero2(ByVal myrow As Integer, ByVal mycol As Integer)
        If mycol = 0 Then
            Me.Grid_F.ClearSelection()
        Else
            f_HoldRow2 = myrow
            f_HoldCol2 = mycol
        End If
    End Sub


    Private Sub Grid_F_CellClick(ByVal sender As Object, _
              ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
             Handles Grid_F.CellClick
        ClearColZero2(e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub Grid_F_CellDoubleClick(ByVal sender As Object, _
              ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
             Handles Grid_F.CellDoubleClick
        ClearColZero2(e.RowIndex, e.ColumnIndex)
    End Sub


    ' handles the on-cell-enter event
    Private Sub Grid_F_CellEnter(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles Grid_F.CellEnter

        ' Captured before editing starts, so it is the value a rejection falls back to.
        f_HoldCellVal_5 = CStr(Grid_F.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)

        ' clear the error in this row, if any
        pShowDS.Tables("FeeGriData").Rows(e.RowIndex).ClearErrors()

        ' Also runs on keyboard entry, not only on clicks.
        ClearColZero2(e.RowIndex, e.ColumnIndex)

    End Sub


    '   validates all user entry in the grid frome a single handler
    Private Sub Grid_F_CellValidating(ByVal sender As Object, _
                ByVal e As Object) _
                Handles Grid_F.CellValidating, Grid_F.DataError

        ' this is run every time a users cell is validated
        Dim thiscell As DataGridViewCell = Grid_F(e.ColumnIndex, e.RowIndex)
        ' The parameter e is declared As Object, so ColumnIndex and RowIndex are resolved at run
        ' time. This lets the same handler serve both CellValidating and DataError.
        Dim EdCntl As Control
        Dim lgth As Integer
        Dim num As Double

        ' Outside edit mode nothing is checked, and the event passes through unchanged.
        If thiscell.IsInEditMode Then
            EdCntl = Grid_F.EditingControl

            ' Every other column lands in the amount branch.
            If e.ColumnIndex = 1 Then       '  fine desc
                lgth = Len(EdCntl.Text)
                ' An empty string (length 0) is rejected, and so is 21 characters; lengths 1
                ' through 20 are accepted.
                If lgth < 1 Or lgth > 20 Then
                    '   reject
                    pShowDS.Tables("FeeGriData").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, BDdat)
                    EdCntl.Text = f_HoldCellVal_5
                End If

            Else    '   fee amount
                If IsNumeric(EdCntl.Text) Then
                    num = CDbl(EdCntl.Text)
                    ' The sign is dropped and the value rounded to two places, e.g. "-7.456"
                    ' becomes "7.46".
                    EdCntl.Text = CStr(System.Math.Round(Math.Abs(num), 2))
                Else
                    '   reject
                    pShowDS.Tables("FeeGriData").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, BDdat)
                    EdCntl.Text = f_HoldCellVal_5
                End If
            End If
            P_KeepChecked(Grid_F, e)
        End If
    End Sub

#End Region

#End Region

#End Region

End Class
