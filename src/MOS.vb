Imports System.Data.OleDb

Public Class MOS

    ' --- Form level variables ---
    Private f_TmpConn As OleDbConnection
    ''' <summary>
    ''' Number being dragged; it is removed from its list once dropped.
    ''' </summary>
    Private f_HoldlVal As String
    ''' <summary>
    ''' Colour of the list the drag started from; it identifies the judge column.
    ''' </summary>
    Private f_HoldlCol As Color
    Private f_MOS_RS_da As OleDbDataAdapter
    Private f_MOS_dv As DataView
    Private f_MOSloading As Boolean
    Private f_RplcVal As Object     ' Define as non-string so can saves a DBNull replacing a value
    ''' <summary>
    ''' Row and column of the last clicked judge cell, used by Clear Cell; 0 means none.
    ''' </summary>
    Private f_HoldRow5 As Integer
    Private f_HoldCol5 As Integer
    Private f_ExhCnt As Integer     ' Number of entries in selected class
    Private f_ExhFound As Integer
    ''' <summary>
    ''' Number of grid rows in use: the entry count, capped at 20.
    ''' </summary>
    Private f_GridRowLim As Integer
    Private f_WhtBxCntr2 As Integer
    Private f_DidWhtBx As Boolean
    Private f_JugdCnt As Integer = 3 ' Number of judges
    Private f_TotCells As Integer ' Total cells in array to be calculated
    Private f_CalToHld As Integer   ' Calculate to this place
    Private f_CurPlace2Test As Integer  ' Current place being tested

    ''' <summary>
    ''' Per contender row: sorted ranks (best, median, worst), 9999 for an unfilled slot; rows are
    ''' shifted up as places are won.
    ''' </summary>
    Private f_WinRnk(1, 1) As Integer
    ''' <summary>
    ''' Unshifted copy of the sorted contender rows, read by the vote checks.
    ''' </summary>
    Private f_Med4VotesRnk(1, 1) As Integer
    Private f_Med4VotesNam() As String
    Private f_Rank() As Integer
    Private f_WinType As String ' Holds which type of place winner is; like Median, Votes, Place 
    ''' <summary>
    ''' Final number for each place, 1-based; may hold "NONE" or "--".
    ''' </summary>
    Private f_FinalNameList() As String
    ''' <summary>
    ''' Grid values by (place, judge), 1-based; cells are overwritten with "* USED *" while
    ''' contenders are built.
    ''' </summary>
    Private f_NamHold(1, 1) As String
    ''' <summary>
    ''' Grid values by (place, judge) as entered; never overwritten.
    ''' </summary>
    Private f_BakNamHold(1, 1) As String
    Private f_WinNam() As String
    Private f_CountOfCandidates As Integer

    Private f_VoteWinerFound As Boolean
    Private f_LowVotesFound As Boolean
    Private f_mosWrite As System.IO.StreamWriter
    Private f_DblDash As String = "=================================================================" + ControlChars.NewLine

    Private Sub MOS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' f_CalToHld starts from the shared preset that CalTo_Validating saves.
        f_CalToHld = pCalToVal   ' Set to preset
        CalTo.Text = f_CalToHld
        f_RplcVal = DBNull.Value    ' Default for a null value, not passing here the field type
        JudOrdr.Text = "Judge Order = " + pJD(1) + ", " + pJD(2) + ", " + pJD(3)

        ' Sized slightly larger than Panel2 and sent to the back, it shows as a frame around the
        ' class list that the timer blinks.
        With WhtBox2    ' Background highlights picture box
            .Left = Panel2.Left - 1
            .Top = Panel2.Top - 2
            .Width = Panel2.Width + 3
            .Height = Panel2.Height + 4
            .Image = My.Resources.WhtBox
            .SendToBack()
        End With
        ' -----------------------------------------------------------------
        ' Open required tables in memory
        f_TmpConn = P_GetOleDBConn(pCurShowName, M)    ' Open connection to database
        ' ----- Delete old records from MOSsort table before refilling  -----------
        P_ClearMOStable()
        If pDoJudgeRot Then
            JudOrdrOnOff.Text = "ON"
        Else
            JudOrdrOnOff.Text = "OFF"
        End If
        LoadClsLst2()
    End Sub

    Private Sub MOS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid_MOS.ClearSelection()
        TmrWhtBx2.Enabled = True
    End Sub
    ''' <summary>
    ''' Tables stay in the shared pShowDS, so they are removed here to keep a later opening from
    ''' filling onto old rows.
    ''' </summary>
    Private Sub MOS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Close database connections
        With pShowDS ' Removing tables likely not required, but cannot hurt
            If .Tables.Item("MOSridersRS") IsNot Nothing Then .Tables.Remove("MOSridersRS")
            If .Tables.Item("MOSGridDat") IsNot Nothing Then .Tables.Remove("MOSGridDat")
            If .Tables.Item("MOSclsLst") IsNot Nothing Then .Tables.Remove("MOSclsLst")
            If .Tables.Item("MOSdestRS") IsNot Nothing Then .Tables.Remove("MOSdestRS")
            If .Tables.Item("ClrWnrs") IsNot Nothing Then .Tables.Remove("ClrWnrs")
            If .Tables.Item("MosRsltDestRS") IsNot Nothing Then .Tables.Remove("MosRsltDestRS")
        End With
        If f_MOS_dv IsNot Nothing Then f_MOS_dv.Dispose()
        If f_MOS_RS_da IsNot Nothing Then f_MOS_RS_da.Dispose()
        If (f_TmpConn IsNot Nothing) AndAlso (f_TmpConn.State = ConnectionState.Open) Then f_TmpConn.Close()
        P_ClearMOStable()
    End Sub

    ''' <summary>
    ''' The button's BackColor doubles as its mode. It inherits the form's LightGray until results
    ''' are recorded, and WhiteSmoke then marks it as Close.
    ''' </summary>
    Private Sub OkCalBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkCalBut.Click
        If OkCalBut.BackColor = Color.LightGray Then
            If pShowDS.HasChanges Then ' Datagrid has changes to be made in memory table, so update MOSGridDat table
                ' The builder derives update commands from f_MOS_RS_da, which ReLoadMOSRS leaves
                ' holding the MOS_tbl query. A failed update is reported, but the calculation
                ' still runs.
                Dim LocBuild As New OleDbCommandBuilder(f_MOS_RS_da)
                Try
                    f_MOS_RS_da.Update(pShowDS, "MOSGridDat")
                Catch ex As Exception
                    MsgBox("Update MOS data table failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                End Try
                LocBuild.Dispose()
            End If
            ' Places beyond the rows the grid shows cannot be filled.
            If f_CalToHld > f_GridRowLim Then
                f_CalToHld = f_GridRowLim   ' User asked to calculate to more places than scores entered
            End If
            ' Calculate reads the grid, so it must run before SetWinnertabl detaches the grid's
            ' data source.
            Me.Calculate()
            ' -----------------------------------------------------------------------------------
            ' Save placings in history table, then in the winners table
            Me.SavMosHistTabl()
            ' SavMosHistTabl needs f_BakNamHold and SetWinnertabl needs f_FinalNameList, so both
            ' must follow Calculate.
            Me.SetWinnertabl()
            WinLstBx.Visible = True
            For Each LocCtl As Control In Me.Controls
                LocCtl.Enabled = False
            Next
            Label2.Visible = True
            Label3.Visible = True
            WinLstBx.Enabled = True
            Panel1.Enabled = True
            CanButt.Visible = False
            ToolTip5.SetToolTip(OkCalBut, "Click to close")
            With OkCalBut
                .Text = "Close"
                .BackColor = Color.WhiteSmoke
                .Enabled = True
            End With
        Else
            ' Auto-rotate advances the judge order only when closing after a calculation, not on
            ' Cancel.
            If pDoJudgeRot Then Call RotateJudges()
            Me.Close()
        End If
    End Sub
    Private Sub CanButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanButt.Click
        Me.Close()
    End Sub

    Private Sub ScaleGrid_MOS()
        With Grid_MOS
            .EnableHeadersVisualStyles = False
            .Width = 203
            .Height = 437
            .ColumnHeadersHeight = 35
            With .ColumnHeadersDefaultCellStyle
                .Alignment = DataGridViewContentAlignment.MiddleCenter
                .BackColor = Color.LightGray
                .ForeColor = Color.Black
            End With
            With .Columns("MOSPlace")
                .HeaderText = "Place"
                .Width = 35
                .DefaultCellStyle.BackColor = Color.LightGray
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .ReadOnly = True
            End With
            With .Columns("MOS1")
                .HeaderText = "Judge A"
                .Width = 55
                .HeaderCell.Style.BackColor = Color.DarkSalmon
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .ReadOnly = True
            End With
            With .Columns("MOS2")
                .HeaderText = "Judge B"
                .Width = 55
                .HeaderCell.Style.BackColor = Color.DarkTurquoise
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .ReadOnly = True
            End With
            With .Columns("MOS3")
                .HeaderText = "Judge C"
                .Width = 55
                .HeaderCell.Style.BackColor = Color.MediumSpringGreen
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .ReadOnly = True
            End With
            ' Rows beyond the number of entries never show, whatever f_CalToHld is.
            For LocRow As Integer = f_GridRowLim To Grid_MOS.Rows.Count - 1
                Grid_MOS.Rows(LocRow).Visible = False
            Next
            HideUnusedRows()
        End With
    End Sub

    Private Sub ReLoadMOSRS()
        f_MOSloading = True
        ' ----------------------------------------------------------------------------------
        ' Load a recordset with rider numbers in current class
        Dim LocExhNum As String
        With pShowDS
            ' Fill adds to a table that already exists, so the old tables are dropped first.
            If .Tables.Item("MOSridersRS") IsNot Nothing Then .Tables.Remove("MOSridersRS")
            If .Tables.Item("MOSGridDat") IsNot Nothing Then .Tables.Remove("MOSGridDat")
        End With
        EntLst_1.Items.Clear()
        EntLst_2.Items.Clear()
        EntLst_3.Items.Clear()
        Try ' Load rider numbers in this class
            ' The class row must exist; Rows(0) is read without a count check.
            f_MOS_RS_da = New OleDbDataAdapter("SELECT ClassNo, ClassName from Class_tbl WHERE ClassNo = ?", pShowConn)
            f_MOS_RS_da.SelectCommand.Parameters.AddWithValue("ClassNo", pMOSclass)
            f_MOS_RS_da.Fill(pShowDS, "MOSridersRS")
            ' A Label treats & as a mnemonic marker, so it is doubled to display literally.
            ClasName.Text = Replace(pShowDS.Tables.Item("MOSridersRS").Rows(0).Item("ClassName"), "&", "&&")
            pShowDS.Tables.Remove("MOSridersRS")
            If pExhNumSort Then
                ' Sorting by text length first keeps numeric exhibitor numbers in numeric order,
                ' e.g. "9" before "10" before "100".
                f_MOS_RS_da = New OleDbDataAdapter("SELECT ClassNo, ShowExhNo from Entries_tbl WHERE ClassNo = ?" _
                                                  & " ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo", pShowConn)
            Else
                f_MOS_RS_da = New OleDbDataAdapter("SELECT ClassNo, ShowExhNo from Entries_tbl WHERE ClassNo = ?", pShowConn)
            End If
            f_MOS_RS_da.SelectCommand.Parameters.AddWithValue("ClassNo", pMOSclass)
            f_MOS_RS_da.Fill(pShowDS, "MOSridersRS")
            f_MOS_dv = New DataView(pShowDS.Tables.Item("MOSridersRS"))
            f_ExhCnt = f_MOS_dv.Count ' Total exhibitors in this class
            TotLab.Text = f_ExhCnt & " exhibitors in this class"
            ' The grid shows at most 20 rows, matching the 2-20 range of CalTo.
            If f_ExhCnt > 20 Then
                f_GridRowLim = 20
            Else
                f_GridRowLim = f_ExhCnt
            End If
            For LocCnt As Integer = 0 To f_MOS_dv.Count - 1
                LocExhNum = f_MOS_dv(LocCnt)("ShowExhNo")
                EntLst_1.Items.Add(LocExhNum)
                EntLst_2.Items.Add(LocExhNum)
                EntLst_3.Items.Add(LocExhNum)
            Next
            ' Load judge's grade data table
            f_MOS_RS_da = New OleDbDataAdapter("SELECT * FROM MOS_tbl", pShowConn)
            ' f_MOS_RS_da must be left on the MOS_tbl query, because OkCalBut_Click builds its
            ' update commands from this adapter.
            f_MOS_RS_da.Fill(pShowDS, "MOSGridDat")
            f_MOS_dv = New DataView(pShowDS.Tables.Item("MOSGridDat"))
            Grid_MOS.DataSource = f_MOS_dv
            Call ScaleGrid_MOS()
        Catch ex As Exception
            MsgBox("Opening MOS tables failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        f_MOSloading = False

    End Sub

    ''' <summary>
    ''' Judge columns are read-only, so values change only by drag and drop. The dropped number is
    ''' taken out of that judge's list and the replaced number, if any, goes back.
    ''' </summary>
    Private Sub Grid_MOS_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_MOS.CellValueChanged
        If f_MOSloading Then Exit Sub
        pShowDS.Tables.Item("MOSGridDat").Rows(e.RowIndex).BeginEdit()
        Select Case e.ColumnIndex
            Case 1
                If Not IsDBNull(f_RplcVal) Then EntLst_1.Items.Add(f_RplcVal)
                EntLst_1.Items.Remove(f_HoldlVal)
            Case 2
                If Not IsDBNull(f_RplcVal) Then EntLst_2.Items.Add(f_RplcVal)
                EntLst_2.Items.Remove(f_HoldlVal)
            Case 3
                If Not IsDBNull(f_RplcVal) Then EntLst_3.Items.Add(f_RplcVal)
                EntLst_3.Items.Remove(f_HoldlVal)
        End Select

        pShowDS.Tables.Item("MOSGridDat").Rows(e.RowIndex).EndEdit()
        ' The replaced value is reset to null so a later change does not put a stale number back
        ' in the list.
        f_RplcVal = DBNull.Value    ' Need to restore to DB null if changes again
        SetOKBut()
    End Sub


    Private Sub Grid_MOS_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid_MOS.DragDrop
        Dim LocCell As DataGridViewCell
        If e.Data.GetDataPresent(GetType(System.String)) Then
            Dim LocString As String = CStr(e.Data.GetData(GetType(System.String)))
            ' Now get cell coordinates of the mouse pointer 
            Dim LocPoint As Point
            Dim LocHTI As DataGridView.HitTestInfo
            Dim LocMe As DataGridView = CType(sender, DataGridView)
            LocPoint = LocMe.PointToClient(New Point(e.X, e.Y)) ' Get mouse cursor location
            LocHTI = LocMe.HitTest(LocPoint.X, LocPoint.Y)      ' Get cell coordinates
            If LocHTI.Type = DataGridViewHitTestType.Cell Then
                LocCell = LocMe(LocHTI.ColumnIndex, LocHTI.RowIndex)    ' Identify the target cell
                ' f_RplcVal is set before the cell is written, because writing Value raises
                ' CellValueChanged, which reads f_RplcVal.
                f_RplcVal = LocCell.Value                               ' Hold the value being replaced
                LocCell.Value = f_HoldlVal                             ' Paste the new value
                LocCell.Style.BackColor = f_HoldlCol                    ' Change target cell color to source list color
            End If
            FixLstBox()
        End If
    End Sub

    Private Sub Grid_MOS_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid_MOS.DragOver
        ' ----------------------------------------------------------------------------------
        ' Purpose: To allow a supported OLE DragDrop
        Dim LocMe As DataGridView = CType(sender, DataGridView)
        Dim LocPoint As Point = LocMe.PointToClient(New Point(e.X, e.Y))
        Dim LocHTI As DataGridView.HitTestInfo = LocMe.HitTest(LocPoint.X, LocPoint.Y)
        Dim LocCol As Integer = LocHTI.ColumnIndex

        e.Effect = DragDropEffects.None     ' Default to an unaccepted drag

        If LocHTI.Type = DataGridViewHitTestType.Cell Then  ' If cell is a valid target
            ' The source list's colour stands for its judge: DarkSalmon accepts drops only in
            ' column 1, DarkTurquoise only in column 2 and MediumSpringGreen only in column 3.
            Select Case f_HoldlCol
                Case Color.DarkSalmon
                    If LocCol = 1 Then
                        e.Effect = DragDropEffects.Copy     ' Set outgoing effect to an accepted drag
                    End If
                Case Color.DarkTurquoise
                    If LocCol = 2 Then
                        e.Effect = DragDropEffects.Copy     ' Set outgoing effect to an accepted drag
                    End If
                Case Color.MediumSpringGreen
                    If LocCol = 3 Then
                        e.Effect = DragDropEffects.Copy     ' Set outgoing effect to an accepted drag
                    End If
            End Select
        End If
    End Sub

    Private Sub AllEntLstMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles EntLst_1.MouseDown, EntLst_2.MouseDown, EntLst_3.MouseDown
        ' Class selection locks as soon as a drag starts, so grid values cannot be carried into
        ' another class.
        Panel2.Enabled = False
        Grid_MOS.Enabled = True
        f_DidWhtBx = True
        With sender
            ' When nothing is selected, SelectedItem is Nothing, which compares equal to an empty
            ' string.
            If .SelectedItem = "" Then Exit Sub ' Starting drag from blank line, so ignore
            f_HoldlVal = .SelectedItem
            f_HoldlCol = .BackColor     ' Identify the sender's backcolor so no cell with same color may be chosen
            .DoDragDrop(.SelectedItem, DragDropEffects.Copy)
        End With
    End Sub

    ''' <summary>
    ''' f_MOSloading suppresses CellValueChanged, so the cleared number is returned to its list here
    ''' instead. It is appended at the end of the list.
    ''' </summary>
    Private Sub ClrCel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClrCel.Click
        ' ----------------------------------------------------------------------------------
        ' Purpose: To clear a cell and restore its number to the list
        f_MOSloading = True
        Dim LocCel As DataGridViewCell
        Dim LocVal As Object
        Dim LocBakClr As Color
        LocCel = Grid_MOS.Rows(f_HoldRow5).Cells(f_HoldCol5)   ' Identify the target cell
        LocVal = LocCel.Value
        LocBakClr = LocCel.Style.BackColor
        LocCel.Value = DBNull.Value        ' Erase the entry
        LocCel.Style.BackColor = Color.White
        Select Case f_HoldCol5
            Case 1
                If Not IsDBNull(LocVal) Then EntLst_1.Items.Add(LocVal)
            Case 2
                If Not IsDBNull(LocVal) Then EntLst_2.Items.Add(LocVal)
            Case 3
                If Not IsDBNull(LocVal) Then EntLst_3.Items.Add(LocVal)
        End Select
        f_HoldRow5 = 0
        f_HoldCol5 = 0
        ClrCel.Enabled = False
        Grid_MOS.ClearSelection()
        SetOKBut()
        f_MOSloading = False
    End Sub

    Private Sub FixLstBox()
        ' ----------------------------------------------------------------------------------
        ' Purpose: Remove all blank lines from selected list box
        Dim LocLstBox As ListBox = Nothing
        Select Case f_HoldlCol
            Case Color.DarkSalmon
                LocLstBox = EntLst_1
            Case Color.DarkTurquoise
                LocLstBox = EntLst_2
            Case Color.MediumSpringGreen
                LocLstBox = EntLst_3
        End Select
        ' The list is rebuilt in its existing order without blank entries.
        Dim LocListCnt As Integer = LocLstBox.Items.Count
        Dim LocAraySize As Integer = LocListCnt
        Dim LocExhNumAray(LocAraySize) As String ' Build an array same size of items in listbox
        For LocCnt As Integer = 0 To LocListCnt - 1
            LocExhNumAray(LocCnt) = LocLstBox.Items(LocCnt) ' Fill array with current listbox values
        Next
        LocLstBox.Items.Clear() ' Clear the listbox of all items
        For LocCnt As Integer = 0 To LocListCnt - 1 ' Add only numbers from array that aren't blank into list box
            If LocExhNumAray(LocCnt) <> "" Then LocLstBox.Items.Add(LocExhNumAray(LocCnt))
        Next
    End Sub

    Private Sub Grid_MOS_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_MOS.CellClick, Grid_MOS.CellDoubleClick
        ' Save track of which cell is clicked
        f_HoldCol5 = e.ColumnIndex
        ' Column 0 is the read-only place column and cannot be cleared; nor can a header (RowIndex -1).
        If f_HoldCol5 = 0 Or e.RowIndex < 0 Then
            ClrCel.Enabled = False
            Grid_MOS.ClearSelection()
        Else
            f_HoldRow5 = e.RowIndex
            ClrCel.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Enables Calculate only when all three judge cells are filled in every row up to the smaller
    ''' of f_CalToHld and the visible row count. Example: calculate to 5 with 8 entries checks rows
    ''' 0-4, which is 15 cells.
    ''' </summary>
    Private Sub SetOKBut()
        ' ----------------------------------------------------------------------------------
        Dim LocBoolVal As Boolean
        Dim LocCel As Integer
        Dim LocCalto As Integer
        LocCalto = f_CalToHld
        If LocCalto > f_GridRowLim Then LocCalto = f_GridRowLim
        For LocRow As Integer = 0 To LocCalto - 1
            For LocCel = 1 To 3
                If P_ChkSetDBNull(Grid_MOS.Rows(LocRow).Cells(LocCel).Value, enumObjectType.StrType) = "" Then LocBoolVal = True
            Next
            If LocBoolVal Then Exit For
        Next
        OkCalBut.Enabled = Not (LocBoolVal)
    End Sub

    Private Sub LoadClsLst2()
        ' ----------------------------------------------------------------------------------
        ' Purpose: fill class list box with eligbile classes
        f_MOSloading = True
        ' Takes untimed classes numbered up to pTotClassUsed.
        pTmp_da = New OleDbDataAdapter("SELECT ClassNo, ClassIsTimed FROM EndClass_Q WHERE ClassNo < ? AND ClassIsTimed = False", pShowConn)
        pTmp_da.SelectCommand.Parameters.AddWithValue("ClassNo", pTotClassUsed + 1)
        pTmp_da.Fill(pShowDS, "MOSclsLst")
        pTmp_da.Dispose()
        ' With no eligible class the dialog closes through the Cancel button.
        If pShowDS.Tables.Item("MOSclsLst").Rows.Count < 1 Then
            MsgBox("All eligible classes have Ended... aborting  ", MsgBoxStyle.Information, "Horse Show Assistant")
            CanButt.PerformClick()
        Else
            With ClssLst2
                .DataSource = pShowDS.Tables.Item("MOSclsLst")
                .DisplayMember = "ClassNo"
                ' No class is preselected; f_MOSloading keeps the binding from loading one.
                .SelectedIndex = -1
            End With
        End If
        f_MOSloading = False
    End Sub

    Private Sub ClssLst2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClssLst2.SelectedIndexChanged
        If f_MOSloading Then Exit Sub
        pMOSclass = CInt(ClssLst2.Text) ' Class number from event class list box
        ClsNum.Text = pMOSclass
        Call ReLoadMOSRS() ' Load into memory dataviews of eligible rider numbers
        ' With fewer than two entries there is nothing to rank, so dragging and the worksheet stay
        ' off.
        If f_ExhCnt < 2 Then    ' No need to sort one entry
            EntLst_1.Enabled = False
            EntLst_2.Enabled = False
            EntLst_3.Enabled = False
            MOSwrksht.Enabled = False
        Else
            EntLst_1.Enabled = True
            EntLst_2.Enabled = True
            EntLst_3.Enabled = True
            MOSwrksht.Enabled = True
        End If
        TotLab.Visible = True
        Label4.Visible = True
        Grid_MOS.ClearSelection()
    End Sub

    ''' <summary>
    ''' Each tick at 50 ms toggles the frame. It stops after the third hide, about 300 ms, or as
    ''' soon as a drag has begun.
    ''' </summary>
    Private Sub TmrWhtBx2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrWhtBx2.Tick
        If f_DidWhtBx Then Exit Sub
        If WhtBox2.Visible Then
            WhtBox2.Visible = False
            f_WhtBxCntr2 += 1
            If f_WhtBxCntr2 > 2 Then    'Blink three times 
                TmrWhtBx2.Enabled = False
                f_WhtBxCntr2 = 0
            End If
        Else
            WhtBox2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Rotation moves each judge up one slot: A, B, C becomes B, C, A.
    ''' </summary>
    Private Sub RotateJudges()
        Dim tmp As String = pJD(1)
        pJD(1) = pJD(2)
        pJD(2) = pJD(3)
        pJD(3) = tmp
        JudOrdr.Text = "Judge Order = " + pJD(1) + ", " + pJD(2) + ", " + pJD(3)
    End Sub

    Private Sub Calculate()
        ' Example: calculating to 5 places with 3 judges gives 15 cells, the most distinct numbers
        ' the grid can hold.
        f_TotCells = f_CalToHld * f_JugdCnt
        ' All arrays are used 1-based; index 0 stays empty.
        ReDim f_NamHold(f_CalToHld, f_JugdCnt), f_BakNamHold(f_CalToHld, f_JugdCnt)
        ReDim f_WinNam(f_TotCells)
        ReDim f_WinRnk(f_TotCells, f_JugdCnt), f_Rank(f_JugdCnt)
        Dim LocDateOfEvent As String
        ' The log file name includes the class and this date; File.CreateText overwrites an
        ' earlier log for the same class and date.
        LocDateOfEvent = Format(pDateOfEvent, "M-d-yyyy")
        ' Create report file to show how decisions were made (the log folder too, as End Class does)
        System.IO.Directory.CreateDirectory(pBELTADORPath & "BELTADOR Class Log")
        f_mosWrite = System.IO.File.CreateText(pBELTADORPath & "BELTADOR Class Log\Class " & pMOSclass & " MOS Log " & LocDateOfEvent & ".txt")
        ' Print out heading
        With f_mosWrite
            .WriteLine(f_DblDash)
            .WriteLine("Class No.: " & pMOSclass)
            .WriteLine("Exhibitors in this class: " & f_ExhCnt & ControlChars.NewLine)
            .WriteLine("==========Grid Data as Entered=========")
        End With

        ' Create name hold array
        For LocJug As Integer = 1 To f_CalToHld ' Down
            f_mosWrite.Write("(Place " & LocJug & ")   ")
            For LocPlace As Integer = 1 To f_JugdCnt
                ' f_BakNamHold keeps the grid as entered, because FindnSet overwrites f_NamHold
                ' with "* USED *".
                f_NamHold(LocJug, LocPlace) = Grid_MOS.Rows(LocJug - 1).Cells(LocPlace).Value
                f_BakNamHold(LocJug, LocPlace) = f_NamHold(LocJug, LocPlace) ' Save copy to assist in tie breaker
                f_mosWrite.Write(f_NamHold(LocJug, LocPlace) & "   ")
            Next
            f_mosWrite.WriteLine("")
        Next

        ' --------------------------------------------------
        ' Now get that array in order, even if judges have a gap in the middle
        Call CreateMedGrid()    ' Find distinct winning numbers from original array
        ' Each judge column holds f_CalToHld different numbers, so f_ExhFound is at least
        ' f_CalToHld and at most three times that.
        ReDim f_FinalNameList(f_ExhFound)
        f_mosWrite.WriteLine(f_DblDash)
        f_mosWrite.WriteLine("==============Judge Order==============")
        f_mosWrite.WriteLine("  " & pJD(1) & ", " & pJD(2) & ", " & pJD(3))
        f_mosWrite.WriteLine(f_DblDash)
        f_mosWrite.WriteLine("===========Calculate to place==========")
        f_mosWrite.WriteLine("  " & f_CalToHld)
        f_mosWrite.WriteLine(f_DblDash)
        Call CalculatePlacings()
        ' ---------------------------------------------------------------------
        ' Write out the final list of place numbers
        f_mosWrite.WriteLine(ControlChars.NewLine & "==============Final Places=============")
        Dim LocHold As String
        For LocPlace As Integer = 1 To f_ExhFound
            LocHold = f_FinalNameList(LocPlace)
            If LocHold = "" Then LocHold = "--"
            f_mosWrite.WriteLine(LocPlace & "   " & LocHold)
        Next
        f_mosWrite.WriteLine(f_DblDash)
        f_mosWrite.WriteLine("==END==")
        f_mosWrite.Close()
    End Sub


    ''' <summary>
    ''' Fills f_FinalNameList place by place. The order is: a vote majority, then "NONE" when only
    ''' one judge placed the number, then the median rules. After each place, numbers that have
    ''' already won are removed.
    ''' </summary>
    Private Sub CalculatePlacings()
        ' ------------------------------------------------------------------------------------
        ' Purpose: Loop thru the winnumAray until winners are found
        Dim LocCandidate As String
        For f_CurPlace2Test = 1 To f_ExhFound ' Starting with first place on down  
            f_mosWrite.WriteLine("  * Place *      ---> " & f_CurPlace2Test)
            Call Check4VoteWinner(f_CurPlace2Test)    ' Look for a vote winner 
            If f_VoteWinerFound Then
                LocCandidate = f_Med4VotesNam(f_CurPlace2Test)
                f_mosWrite.WriteLine("     " & f_WinType & " Winner -> " & LocCandidate)
                f_FinalNameList(f_CurPlace2Test) = LocCandidate
            Else
                Call Check4LowVotes(f_CurPlace2Test)
                If f_LowVotesFound Then
                    LocCandidate = "NONE"
                    f_mosWrite.WriteLine("     " & f_WinType & " Winner -> " & LocCandidate)
                    f_FinalNameList(f_CurPlace2Test) = LocCandidate
                Else
                    LocCandidate = CalMedian(f_CurPlace2Test)
                    Select Case LocCandidate
                        ' CalMedian has already written the three paradox places into
                        ' f_FinalNameList, so nothing is stored here.
                        Case "XParadoxX"
                            LocCandidate = "Fall-of-the-cards"
                            f_mosWrite.WriteLine("     " & f_WinType & " Winner -> " & LocCandidate)
                        Case ""
                            LocCandidate = "--"
                            f_mosWrite.WriteLine("     " & f_WinType & " Winner -> " & LocCandidate)
                            f_FinalNameList(f_CurPlace2Test) = LocCandidate
                        Case Else
                            f_mosWrite.WriteLine("     " & f_WinType & " Winner -> " & LocCandidate)
                            f_FinalNameList(f_CurPlace2Test) = LocCandidate
                    End Select
                End If
            End If
            f_mosWrite.WriteLine(f_DblDash)
            Call DoShiftUpwards()
        Next
    End Sub

    ''' <summary>
    ''' Removes every contender that already holds a final place by moving the rows below it up one,
    ''' so row 1 is always the next unplaced contender.
    ''' </summary>
    Private Sub DoShiftUpwards()
        ' ------------------------------------------------------------------------------------
        For Cnt As Integer = 1 To f_ExhFound
            ' A cleared tail slot compares equal to an unfilled final place.
            If AlrdyWon(f_WinNam(Cnt)) Then     ' This winner shifts higher (upwards)
                ' Shift up the list to dump this winner 
                For LocCnt As Integer = Cnt To f_ExhFound
                    f_WinNam(LocCnt) = f_WinNam(LocCnt + 1)
                    For LocCnt2 As Integer = 1 To f_JugdCnt
                        f_WinRnk(LocCnt, LocCnt2) = f_WinRnk(LocCnt + 1, LocCnt2)
                    Next
                Next
                ' Stops retesting once a blank has shifted into this row; otherwise blank rows
                ' would keep matching and the loop would not end.
                If f_WinNam(Cnt) <> "" Then ' Since shifted contestants up, but not the last blank
                    Cnt -= 1            ' We must re-test this same row because another one shifted up
                End If

            Else    ' This one has not won overall, so go to next one
            End If
        Next
    End Sub


    ''' <summary>
    ''' Builds one contender row per distinct number with its sorted ranks. It logs the rows, sorts
    ''' them and takes an unshifted copy for the vote checks.
    ''' </summary>
    Private Sub CreateMedGrid()
        Dim RnkLocVal, LocCnt, LocCnt2, LocNamCnt As Integer
        Dim LocChr As String
        Dim LocAray As Object
        Dim LocAray2 As Object
        LocNamCnt = 0 ' Hold count of unique numbers found
        For LocPlace As Integer = 1 To f_CalToHld ' Down
            For LocJud As Integer = 1 To f_JugdCnt
                LocChr = f_NamHold(LocPlace, LocJud)
                ' Cells already consumed by an earlier FindnSet call are skipped, so each number
                ' is counted at its first, highest appearance.
                If LocChr <> "* USED *" Then
                    f_ExhFound += 1 ' Count how many riders found
                    ' f_ExhFound starts at zero. Calculate runs only once per dialog, because the
                    ' Calculate button turns into Close afterwards.
                    Call FindnSet(LocChr, f_CalToHld)   ' Get n' set  array with distinct numbers from master array     
                    LocNamCnt += 1                      ' Counter of unique numbers
                    f_WinNam(LocNamCnt) = LocChr        ' Assign this unique name to a place in contender array
                    For LocCnt2 = 1 To f_JugdCnt
                        f_WinRnk(LocNamCnt, LocCnt2) = f_Rank(LocCnt2)
                    Next
                End If
            Next
        Next

        With f_mosWrite
            .WriteLine(f_DblDash)
            .WriteLine("==Distinct exhibitors entered in grid==")
            .WriteLine("  " & f_ExhFound)
            .WriteLine(f_DblDash)
            .WriteLine("=====Exhibitors as Low, Median, High====")
            ' The sort routine takes untyped arrays, so both arrays go through Object variables
            ' and are assigned back.
            LocAray = f_WinNam
            LocAray2 = f_WinRnk
            P_MosSqlSortAray(LocAray, LocAray2, f_ExhFound)
            f_WinRnk = LocAray2
            f_WinNam = LocAray
            For LocCnt = 1 To f_ExhFound
                .Write("(Row " & LocCnt & ")   ")     ' Location in the array
                .Write("[" & f_WinNam(LocCnt) & "]  ")     ' Number in location
                For LocCnt2 = 1 To f_JugdCnt
                    RnkLocVal = f_WinRnk(LocCnt, LocCnt2)
                    ' X in the log means fewer judges placed this number than this column needs.
                    If RnkLocVal = 9999 Then
                        .Write("X  ")
                    Else
                        .Write(f_WinRnk(LocCnt, LocCnt2) & "  ") ' Number's relative place by each judge
                    End If
                Next
                .WriteLine("")
            Next
        End With

        ' f_Med4Votes* keeps the sorted order for the vote checks, while f_WinNam/f_WinRnk lose
        ' rows as places are won.
        ReDim f_Med4VotesNam(f_TotCells)
        ReDim f_Med4VotesRnk(f_TotCells, f_JugdCnt)
        ' Copy newly sorted arrays to the contender arrays
        For LocCnt = 1 To f_ExhFound
            f_Med4VotesNam(LocCnt) = f_WinNam(LocCnt)
            For LocCnt2 = 1 To f_JugdCnt
                f_Med4VotesRnk(LocCnt, LocCnt2) = f_WinRnk(LocCnt, LocCnt2)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Picks the place winner when no vote majority exists. It uses the rows at the top of the
    ''' shifted contender arrays and settles ties by paradox, identical-tie and similar-tie rules,
    ''' in that order.
    ''' </summary>
    Private Function CalMedian(ByVal CurPlace As Integer) As String
        ' ------------------------------------------------------------------------------------
        ' Purpose: To apply an algorythm to select a placed name from contender samples 
        Dim LongNamHold As Integer = Asc(pJD(1)) - 64
        ' Judge letters map to grid columns by their ASCII code minus 64, so "A" -> 1, "B" -> 2,
        ' "C" -> 3. With order C, A, B the three values are 3, 1, 2.
        Dim MedNamHold As Integer = Asc(pJD(2)) - 64
        Dim BigNamHold As Integer = Asc(pJD(3)) - 64
        Dim LocCnt As Integer
        Dim LocCnt2 As Integer
        Dim LocCnt3 As Integer
        Dim TmpAray(1, 1) As Object ' var won't let us pass two loose dimensions to subroutine
        Dim LocWrWinType As String
        LocWrWinType = "ERR_Cal"
        Call GetCandidates(CurPlace)    ' Count how many synonyms of same number were found
        f_mosWrite.WriteLine("Median grid result")
        If f_CountOfCandidates = 1 Then ' Only one name found; winner takes all
            f_mosWrite.Write("          " & f_WinNam(1) & "  -   ")
            For LocCnt = 1 To f_JugdCnt
                f_mosWrite.Write(f_WinRnk(1, LocCnt) & "  ")
            Next
            f_mosWrite.Write(ControlChars.NewLine)
            f_WinType = "Median"
            LocWrWinType = f_WinNam(1)   ' Return the number of only winning candidate 
        ElseIf f_CountOfCandidates > 1 Then ' Must resolve a paradox if present and/or a tie
            ' Row 0 holds each candidate's number and rows 1-3 hold its sorted ranks; the second
            ' dimension's upper bound is the candidate count that the tie checks read back with
            ' UBound.
            ReDim TmpAray(f_JugdCnt + 1, f_CountOfCandidates)
            LocCnt2 = 1
            LocCnt = 1
            For LocCnt = 1 To f_CountOfCandidates
                TmpAray(0, LocCnt2) = f_WinNam(LocCnt)
                LocCnt2 += 1
            Next

            LocCnt3 = 1
            For LocCnt = 1 To f_CountOfCandidates
                For LocCnt2 = 1 To f_JugdCnt
                    TmpAray(LocCnt2, LocCnt3) = f_WinRnk(LocCnt, LocCnt2)
                Next
                LocCnt3 += 1
            Next

            LocWrWinType = Me.ChkForParadox(TmpAray)
            ' A paradox fills three places at once, from this place down, with what each judge put
            ' at this place, in judge order. The place counter then jumps by two so the For loop
            ' in CalculatePlacings skips the places just filled.
            If LocWrWinType <> "" Then
                With f_mosWrite
                    LocCnt2 = f_CurPlace2Test   ' make a work variable shorter
                    f_FinalNameList(LocCnt2) = f_BakNamHold(f_CurPlace2Test, LongNamHold)
                    .WriteLine("     Paradox Winner Place " & LocCnt2 & " -> " & f_FinalNameList(LocCnt2))
                    f_FinalNameList(LocCnt2 + 1) = f_BakNamHold(f_CurPlace2Test, MedNamHold)
                    .WriteLine("     Paradox Winner Place " & LocCnt2 + 1 & " -> " & f_FinalNameList(LocCnt2 + 1))
                    f_FinalNameList(LocCnt2 + 2) = f_BakNamHold(f_CurPlace2Test, BigNamHold)
                    .WriteLine("     Paradox Winner Place " & LocCnt2 + 2 & " -> " & f_FinalNameList(LocCnt2 + 2))
                    f_CurPlace2Test += f_JugdCnt - 1    ' Reset place counter, since postiion in memory got bumped up when paradox handeled
                End With
            ElseIf LocWrWinType = "" Then
                LocWrWinType = Me.Chk_TwoWayIdenticalTie(TmpAray)
                If LocWrWinType <> "" Then
                    f_FinalNameList(f_CurPlace2Test) = LocWrWinType
                Else
                    LocWrWinType = Me.Chk_SimilarTie(TmpAray)
                    If LocWrWinType <> "" Then
                        f_FinalNameList(f_CurPlace2Test) = LocWrWinType
                    End If
                End If
            End If
        Else
            ' No place winner found
        End If      ' TmpAray cleared as goes out of scope
        Return LocWrWinType
    End Function

    ''' <summary>
    ''' Returns "XParadoxX" when the first three candidates carry identical sorted ranks in every
    ''' column. Example: A ranks X,Y,Z, B ranks Y,Z,X and C ranks Z,X,Y. Each number then sorts to
    ''' (1,2,3) and no majority can be found.
    ''' </summary>
    Private Function ChkForParadox(ByRef MedArray4 As Object) As String
        ' ------------------------------------------------------------------------------------
        ' Purpose: To spot and handle a Condorcet Paradox a.k.a. "Fall of the Cards"
        ' 1st we are not worried until we have three or more candidates
        If Int(UBound(MedArray4, 2)) < 3 Then Return ""

        Dim ParaFound As Boolean
        Dim LocCnt As Integer
        ' Any column that differs among the first three candidates ends the check with no paradox.
        For LocCnt = 1 To f_JugdCnt
            If MedArray4(LocCnt, 1) = MedArray4(LocCnt, 2) _
            AndAlso MedArray4(LocCnt, 1) = MedArray4(LocCnt, 3) Then
                ParaFound = True
            Else
                ParaFound = False
                Exit For
            End If
        Next

        If ParaFound Then
            f_WinType = "Condorcet's Paradox"
            Return ("XParadoxX")
        End If
        Return ("")
    End Function

    ''' <summary>
    ''' The first two candidates have the same ranks in all three columns, so each judge column
    ''' gives one point to whichever of the two sits higher there.
    ''' </summary>
    Private Function Chk_TwoWayIdenticalTie(ByRef MedArray2 As Object) As String
        ' ------------------------------------------------------------------------------------
        ' Purpose: To resolve two "identical twin ties" i.e. [2][2] and 2][2][2]
        Dim LocIdenCnt As Integer   ' Matches found for first candidate
        Dim LocIdenCnt2 As Integer  ' Matches found for second candidate
        Dim LocCnt As Integer
        Dim LocChoice As String
        If Int(UBound(MedArray2, 2)) < 1 Then Return ("")     ' Not enough numbers to worry about a two way tie yet
        Dim AllMatched As Boolean = True
        ' Only the first two candidates are compared, over all three rank columns.
        For Cnt As Integer = 1 To 3
            If MedArray2(Cnt, 1) <> MedArray2(Cnt, 2) Then AllMatched = False
        Next
        If AllMatched Then  ' We have a true identical twin tie happening....
            ' The comparison needs the grid as entered, because f_NamHold has been overwritten
            ' with "* USED *" markers.
            Dim TmpAray(f_CalToHld, f_JugdCnt) As String
            For LocCnt = 1 To f_CalToHld ' Down
                For LocCnt2 As Integer = 1 To f_JugdCnt
                    TmpAray(LocCnt, LocCnt2) = Grid_MOS.Rows(LocCnt - 1).Cells(LocCnt2).Value
                Next
            Next

            ' Example: if A and B list X above Y and C lists Y above X, X gets 2 points and Y gets
            ' 1, so X wins.
            For Cnt As Integer = 1 To f_JugdCnt
                For Cnt2 As Integer = 1 To f_CalToHld
                    If MedArray2(0, 1) = TmpAray(Cnt2, Cnt) Then
                        LocIdenCnt += 1
                        Exit For
                    ElseIf MedArray2(0, 2) = TmpAray(Cnt2, Cnt) Then
                        LocIdenCnt2 += 1
                        Exit For
                    End If
                Next
            Next
            ' On equal counts the second candidate is chosen.
            If LocIdenCnt > LocIdenCnt2 Then
                LocChoice = MedArray2(0, 1)
            Else
                LocChoice = MedArray2(0, 2)
            End If
            f_WinType = "Two Way Identical Tie"
            Return (LocChoice)
        Else
            Return ""
        End If
    End Function


    ''' <summary>
    ''' Compares the first two candidates column by column; the lower rank wins in each column that
    ''' differs. A later column overrides an earlier one, so the last differing column decides.
    ''' Example: X (1,3,4) against Y (2,3,3) goes to Y.
    ''' </summary>
    Private Function Chk_SimilarTie(ByRef MedArray As Object) As String
        ' ------------------------------------------------------------------------------------
        ' Purpose: To resolve a tie between two candidates by comparing each judge's ranks
        Dim LocChoice As String
        If Int(UBound(MedArray, 2)) < 1 Then Return ("")     ' Not one...but two???
        ' Stays "Error" only if no column differs, a case the identical-tie check has already
        ' taken.
        LocChoice = "Error"
        For LocCnt As Integer = 1 To f_JugdCnt
            If MedArray(LocCnt, 1) <> MedArray(LocCnt, 2) Then  ' Rank by each judge is not the same
                If MedArray(LocCnt, 1) < MedArray(LocCnt, 2) Then   ' The first candidate has the better rank 
                    LocChoice = MedArray(0, 1)             ' Give it to the first candidate
                    f_WinType = "Similar Tie"
                Else
                    LocChoice = MedArray(0, 2)             ' Give it to the second candidate
                    f_WinType = "Similar Tie"
                End If
            End If
        Next
        Return (LocChoice)        ' Send back the win
    End Function

    ''' <summary>
    ''' Counts the leading run of rows that share the median (column 2) rank of row 1. Example:
    ''' medians 2, 2, 3 give two candidates. If every row up to f_CalToHld shares that rank, all
    ''' of them are candidates.
    ''' </summary>
    Private Sub GetCandidates(ByVal place As Integer)
        ' ------------------------------------------------------------------------------------
        ' Purpose: Count how many rows in key judge's rank column are the same starting lowest rank
        Dim LocCnt, CurRn As Integer
        f_CountOfCandidates = 0
        LocCnt = 1
        CurRn = f_WinRnk(1, 2)   ' Set context of current rank in Rank winner column
        For LocCnt2 As Integer = 2 To f_CalToHld
            If f_WinRnk(LocCnt2, 2) = CurRn Then
                LocCnt += 1     ' This row has the same rank
            Else
                f_CountOfCandidates = LocCnt
                Exit Sub
            End If
        Next
        f_CountOfCandidates = LocCnt
    End Sub

    ''' <summary>
    ''' Scans only places 1..f_CalToHld. Unfilled places are Nothing, and Nothing equals an empty
    ''' string here.
    ''' </summary>
    Private Function AlrdyWon(ByVal Candidate As String) As Boolean
        ' ------------------------------------------------------------------------------------
        ' Purpose: See if this number already won in a higher place
        Dim LocTrueFalse As Boolean = False
        For Cnt As Integer = 1 To f_CalToHld
            If Candidate = f_FinalNameList(Cnt) Then
                LocTrueFalse = True
                Exit For
            End If
        Next
        Return (LocTrueFalse)
    End Function

    ''' <summary>
    ''' Sorted ranks give a vote winner when two or three judges gave this row's number the same
    ''' place. Example: (2,2,5) gives 2 votes, and (3,3,3) gives 3.
    ''' </summary>
    Private Sub Check4VoteWinner(ByVal place As Integer)
        ' ------------------------------------------------------------------------------------
        ' Purpose: See if there are enough votes at this place to give one name an advantage    
        f_VoteWinerFound = False
        Dim LocVoteWin As Integer = 0 'Count the votes here
        ' There is [x][m] whether a third vote is added
        ' [x][m][x]  there are 2 votes and it's a winner
        ' [x][m][m]
        ' [x][m][b]
        ' [a][a][a]  3 votes
        ' [a][a][s]  
        ' [s][s][x]
        ' [s][s][s]  
        ' [b][m][x]
        ' [b][m][m]
        Dim LocVot1 As Integer = f_Med4VotesRnk(place, 1)
        ' Rows are read from the unshifted snapshot at the index of the place being tested.
        Dim LocVot2 As Integer = f_Med4VotesRnk(place, 2)
        Dim LocVot3 As Integer = f_Med4VotesRnk(place, 3)
        ' [x][m][x]  there are 2 votes and it's a winner
        If LocVot1 = LocVot2 And LocVot1 <> 9999 Then LocVoteWin = 2
        ' [x][m][m]
        If LocVot2 = LocVot3 And LocVot2 <> 9999 Then LocVoteWin = 2
        ' [b][m][x]
        If LocVot3 = LocVot1 And LocVot3 <> 9999 Then LocVoteWin = 2

        ' [a][a][a]  3 votes
        If LocVot1 = LocVot2 And LocVot1 = LocVot3 And LocVot1 <> 9999 Then LocVoteWin = 3

        ' 9999 pairs are excluded above, so two unplaced slots never count as a vote.
        If LocVoteWin > 1 Then
            f_VoteWinerFound = True

        End If

        With f_mosWrite
            If f_VoteWinerFound Then
                .WriteLine("Votes result")
                .WriteLine("          " & f_Med4VotesNam(place) & "  " & LocVoteWin & " votes")
                f_VoteWinerFound = True
                f_WinType = "Vote"
            Else
                f_VoteWinerFound = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets f_LowVotesFound when ranks 2 and 3 are both 9999, meaning only one judge placed this
    ''' number, e.g. (4, 9999, 9999). The place is then recorded as "NONE".
    ''' </summary>
    Private Sub Check4LowVotes(ByVal place As Integer)
        ' ------------------------------------------------------------------------------------
        ' Purpose: See if any number has enough low votes to win
        f_LowVotesFound = False
        ' ex; [0][0][x]
        If f_Med4VotesRnk(place, 2) = 9999 And f_Med4VotesRnk(place, 3) = 9999 Then
            f_LowVotesFound = True
            With f_mosWrite
                .WriteLine("Not enough votes")
                .Write("            X   ")
                For LocCnt As Integer = 1 To f_JugdCnt
                    .Write(" - ")
                Next
                .Write(ControlChars.NewLine)
                f_WinType = "!"
            End With
        End If
    End Sub

    ''' <summary>
    ''' Finds every cell in the first Bot places that holds arg and marks it "* USED *" so
    ''' CreateMedGrid counts that number once. It records the places found, in scan order, into
    ''' f_Rank.
    ''' </summary>
    Private Sub FindnSet(ByVal arg As String, ByVal Bot As Integer)
        ' ------------------------------------------------------------------------------------
        ' Purpose:Create a new array setting the first ocurence of a particular
        ' number with its place and rank and by multiple judges
        ' find it's earliest occurence so that it will get connected to a proper place 
        ' and had the lowest ranks given; high place, high rank
        Dim LocRank As Integer = 1
        ' Scanning goes place by place from the top, so f_Rank fills in ascending order: best,
        ' median, worst. Example: 1st by A, 3rd by C and not placed by B gives (1, 3, 9999).
        Dim LocJudge, LocPlace As Integer
        Dim LocVal As String
        For LocCnt As Integer = 1 To f_JugdCnt ' Single file loop through all contestant array
            ' 9999 marks a rank slot that no judge filled.
            f_Rank(LocCnt) = 9999
        Next
        For LocPlace = 1 To Bot
            For LocJudge = 1 To f_JugdCnt ' Single file loop through all contestant array
                LocVal = f_NamHold(LocPlace, LocJudge)
                If arg = LocVal Then
                    f_NamHold(LocPlace, LocJudge) = "* USED *" ' Disable repeat okay, create new grid
                    ' Get a winning rank array for this same number
                    f_Rank(LocRank) = LocPlace
                    ' This relies on each number appearing at most once per judge column. The list
                    ' boxes keep that true, because a number is removed from its list once it has
                    ' been dropped.
                    LocRank += 1
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clears the class's old placings, then writes Place for each final number into Entries_tbl
    ''' and lists it in WinLstBx.
    ''' </summary>
    Private Sub SetWinnertabl()
        ' ----------------------------------------------------------------------------------
        ' Purpose: Save tabled winners in memory table, then update winner's table if decision is OK
        P_ClrOldWinrs(pMOSclass)
        If pShowDS.Tables.Item("MOSdestRS") IsNot Nothing Then pShowDS.Tables.Remove("MOSdestRS")
        Try ' Load Entries table
            pTmp_da = New OleDbDataAdapter("SELECT * FROM Entries_tbl WHERE ClassNo = ?", pShowConn)
            pTmp_da.SelectCommand.Parameters.AddWithValue("ClassNo", pMOSclass)
            pTmp_da.Fill(pShowDS, "MOSdestRS")
            pTmp_dv = New DataView(pShowDS.Tables.Item("MOSdestRS"))
        Catch ex As Exception
            MsgBox("Load winners table for MOS data failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try

        ' The grid is detached here, after the calculation has read it.
        Grid_MOS.DataSource = Nothing
        ' Set judge rankings in the winners table in memory
        WinLstBx.Items.Add("  ")
        For LocCnt As Integer = 1 To f_CalToHld
            ' Places recorded as blank or "NONE" are not written.
            If f_FinalNameList(LocCnt) <> "" And f_FinalNameList(LocCnt) <> "NONE" Then
                ' Single quotes are doubled for the RowFilter string literal.
                pTmp_dv.RowFilter = "ShowExhNo = '" & Replace(f_FinalNameList(LocCnt), "'", "''") & "' AND ClassNo = " & pMOSclass
                pTmp_dv(0).Item("Place") = LocCnt
                WinLstBx.Items.Add("  " & LocCnt & " - " & f_FinalNameList(LocCnt))
            End If
        Next

        ' Update changes if there are anything to update winner's table with first
        If pShowDS.HasChanges Then
            Dim LocBuilder As New OleDbCommandBuilder(pTmp_da)
            Try
                pTmp_da.Update(pShowDS, "MOSdestRS")    ' UPDATE winners table here
            Catch ex As Exception
                MsgBox("Update winners table with MOS data failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
            LocBuilder.Dispose()
        End If
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces this class's history rows with one row per exhibitor in MOSsort. Each row gives the
    ''' place every judge gave that exhibitor, or 0 if that judge did not place it within the
    ''' calculated places.
    ''' </summary>
    Private Sub SavMosHistTabl()
        ' ----------------------------------------------------------------------------------
        ' Purpose: Store MOS results into a history table with the judges ranking numbers
        ' from original grid
        Dim LocfExhNum As String
        Dim LocHoldJ(f_JugdCnt) As Integer
        Try
            pTmp_da = New OleDbDataAdapter("SELECT ExhNumb FROM MOSsort", pShowConn)
            pTmp_da.Fill(pShowDS, "TmpRS")
        Catch ex As Exception
            MsgBox("Load MOS rider numbers temp table failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End Try
        ' Now save all eligible rider numbers into a variable array
        Dim ExhCnt As Integer = pShowDS.Tables.Item("TmpRS").Rows.Count
        ' The array has one spare slot; only indices 0 to ExhCnt-1 are filled.
        Dim MOSExhAray(ExhCnt) As String

        For LocCnt As Integer = 0 To UBound(MOSExhAray) - 1
            MOSExhAray(LocCnt) = pShowDS.Tables.Item("TmpRS").Rows(LocCnt).Item("ExhNumb")
        Next
        pShowDS.Tables.Remove("TmpRS")


        If pShowDS.Tables.Item("MosRsltDestRS") IsNot Nothing Then pShowDS.Tables.Remove("MosRsltDestRS")
        Try
            pTmp_da = New OleDbDataAdapter("SELECT * FROM MosRsltHist_tbl WHERE MosRsltClass = ?", pShowConn)
            pTmp_da.SelectCommand.Parameters.AddWithValue("MosRsltClass", pMOSclass)
            pTmp_da.Fill(pShowDS, "MosRsltDestRS")
        Catch ex As Exception
            MsgBox("Load MOS History table for MOS data failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            Exit Sub
        End Try

        ' Old rows are deleted directly, so the adapter only inserts the new rows.
        If pShowDS.Tables.Item("MosRsltDestRS").Rows.Count > 0 Then
            Dim CmdClrMOShist As New OleDbCommand("DELETE FROM MosRsltHist_tbl WHERE MosRsltClass=?", pShowConn)
            CmdClrMOShist.Parameters.AddWithValue("MosRsltClass", pMOSclass)
            Try
                CmdClrMOShist.ExecuteNonQuery() ' Clear all scores from this MOS class in database
            Catch ex As Exception
                MsgBox("Delete old MOS History failed;  " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                Exit Sub
            End Try
            pTmp_da.DeleteCommand = CmdClrMOShist

        End If
        For LocCnt As Integer = 0 To ExhCnt - 1
            LocfExhNum = MOSExhAray(LocCnt)
            For LocJ As Integer = 1 To f_JugdCnt
                LocHoldJ(LocJ) = 0
                For LocP As Integer = 1 To f_CalToHld
                    ' The grid as entered is read here; f_NamHold holds "* USED *" markers by now.
                    ' Example: 2nd by A, unplaced by B and 5th by C gives 2, 0, 5.
                    If LocfExhNum = f_BakNamHold(LocP, LocJ) Then
                        LocHoldJ(LocJ) = LocP ' Hold winning rank place
                        Exit For
                    End If
                Next
            Next
            Dim LocDRow As DataRow = pShowDS.Tables.Item("MosRsltDestRS").NewRow
            With LocDRow
                .Item("MosRsltClass") = pMOSclass
                .Item("MosRsltExhNo") = LocfExhNum
                .Item("Jud1") = LocHoldJ(1)
                .Item("Jud2") = LocHoldJ(2)
                .Item("Jud3") = LocHoldJ(3)
            End With
            Try
                pShowDS.Tables.Item("MosRsltDestRS").Rows.Add(LocDRow)
            Catch ex As Exception
                MsgBox("Update MOS History with new row failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next
        If pShowDS.HasChanges Then
            Dim LocBuilder As New OleDbCommandBuilder(pTmp_da)
            Try
                pTmp_da.Update(pShowDS, "MosRsltDestRS")    ' UPDATE history table here
            Catch ex As Exception
                MsgBox("Update MOS History table with MOS data failed;    " + ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
            LocBuilder.Dispose()
        End If
        pTmp_da.Dispose()
    End Sub

    Private Sub CalTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CalTo.Validating
        'Check for valid entry of pCalToVal; numbers with no letters between 2 and 20
        Dim LocVal As Integer
        ' Values outside 2-20 or non-numeric text leave the previous value and restore it in the
        ' box. Math.Abs turns "-5" into 5.
        If IsNumeric(CalTo.Text) AndAlso Math.Abs(CDbl(CalTo.Text)) < Integer.MaxValue Then
            LocVal = CInt(Math.Abs(Val(CalTo.Text)))
            If LocVal <= 20 And LocVal > 1 Then ' Calculate only within range  
                f_CalToHld = LocVal
                HideUnusedRows()
            End If
        End If
        ' The value is written back to the shared preset, so the next opening starts from it.
        pCalToVal = f_CalToHld       ' Assign back to pCalToVal
        CalTo.Text = f_CalToHld       ' Assign to text box
    End Sub

    ''' <summary>
    ''' Rows up to f_GridRowLim are shown first, then rows from f_CalToHld on are hidden. If
    ''' f_CalToHld is at least f_GridRowLim, all rows stay visible.
    ''' </summary>
    Private Sub HideUnusedRows()
        ' Mono validates every box when the form closes, after a calculation has detached the grid.
        If Grid_MOS.Rows.Count < f_GridRowLim Then Exit Sub
        For LocCnt As Integer = 0 To f_GridRowLim - 1
            Grid_MOS.Rows(LocCnt).Visible = True
        Next

        For LocCnt As Integer = f_CalToHld To f_GridRowLim - 1
            Grid_MOS.Rows(LocCnt).Visible = False
        Next
    End Sub

    Private Sub CalTo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CalTo.KeyPress
        ' Move focus off the text box if user hits ENTER key
        If e.KeyChar = Chr(13) Then
            ' The button is enabled only long enough to take focus, which makes CalTo run its
            ' Validating event.
            With OkCalBut
                .Enabled = True
                .Focus()
                .Enabled = False
            End With
            ' Keeps the Enter key from reaching the text box.
            e.Handled = True
        End If
    End Sub

    Private Sub JudOrdr_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JudOrdr.MouseDown
        ' right mouse button
        If e.Button = MouseButtons.Right Then
            Call RotateJudges()
        End If
    End Sub


    Private Sub MOSwrksht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOSwrksht.Click
        ' The working directory is captured here and restored after printing; the staging records
        ' are deleted once printing is done.
        pCurFolder = CurDir()
        pPrnType = PrnOut.MOSwrkSht
        Call PrnScrShet(pMOSclass)
        Main.ParsePrnChoice()
        P_DelTbleRecs("ScrSht2Prnt_tbl", pShowConn) 'Remove temporary print staging records
        ChDir(pCurFolder)
    End Sub


End Class
