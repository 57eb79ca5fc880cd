Public Class EditWinners
    ' "Winners" now refer to all riders with at least one class award
    Private f_Iqut As Boolean                               ' T = abort... F = alles in Ordnung
    Private f_HoldCellVal_2 As Object                       ' Catch user entered bogus data in grid cell
    Private f_Sizer2 As Integer = 0                         ' Used for the grid SIZE sort while loading data
    Private f_SizerGoBig2 As Boolean = True                 ' User defined: grid w/ or w/out vscrollbar
    Private f_Sizercnt2 As Integer = 0                      '     Same...
    Private f_SkpGrdUp_3 As Boolean                         ' Avoid redundant updates when page data changes
    Private f_ClsIsTime As Boolean                          ' True- show time.  False- Don't show time.
    Private f_CBload As Boolean                            ' Avoid CB Update during initial load time
    
    Private Sub EditWinners_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Srql As String
        Dim TotClsLft As Integer
        f_Iqut = False
        f_CBload = True
        ' The flag keeps CheckedChanged from sorting the grid before any data is loaded.
        SortCB.Checked = pWnersSorted
        f_CBload = False
        ErrorProvider5.Clear()
        ' Same as ClassNo <= pTotClassUsed; with 20 classes used, the filter is ClassNo < 21.
        Srql = "SELECT ClassNo, ClassIsTimed FROM EndClass_Q WHERE ClassNo < " & pTotClassUsed + 1
        pTmp_da = New OleDb.OleDbDataAdapter(Srql, pShowConn)
        pTmp_da.Fill(pShowDS, "TmpDatSet")
        pTmp_da.Dispose()

        ' Verify some records exist
        TotClsLft = pShowDS.Tables("TmpDatSet").Rows.Count
        If TotClsLft < 1 Then
            MsgBox("All eligible classes have ended... aborting  ", MsgBoxStyle.Information, "Horse Show Assistant")
            f_Iqut = True
            ' TmpDatSet is removed on abort as well, so the next load starts from an empty table.
            pShowDS.Tables.Remove("TmpDatSet")
            pTmp_da.Dispose()
            Me.Close()
            Exit Sub
        End If

        With IsTimedLst                    ' Load T/F if class is timed
            .DataSource = pShowDS.Tables("TmpDatSet")
            .DisplayMember = "ClassIsTimed"
        End With

        With ClssLst                    ' Load Classlist listbox
            .DataSource = pShowDS.Tables("TmpDatSet")
            .DisplayMember = "ClassNo"
        End With
        ' Loads class 1 so the grid has its columns before SetColSort and ScaleGrid3 refer to them
        ' by name.
        LoadGrid3Dat(1)                     ' Read/Load data into grid
        f_SkpGrdUp_3 = True
        SetColSort()
        ' Going to -1 with the skip flag set and then to 0 with it cleared makes
        ' SelectedIndexChanged run once for the first class.
        ClssLst.SelectedIndex = -1
        f_SkpGrdUp_3 = False
        ClssLst.SelectedIndex = 0
        ScaleGrid3()
    End Sub
    Private Sub DoneBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBut.Click

        ' Set first so any ClssLst change during teardown exits early instead of saving or
        ' reloading.
        f_Iqut = True                           ' "Q" Flag show time to split (unless already gone)
        UpdateRS()                          ' If changes exist, this updates in table
        pTmp_dv.RowFilter = ""
        With pShowDS
            ' Fill would append to these tables the next time the dialog opens, so they are
            ' removed here.
            .Tables.Remove("TmpDatSet")
            .Tables.Remove("Grid3DatSet")
        End With
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
        Me.Close()
    End Sub
    
    Private Sub ClssLst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClssLst.SelectedIndexChanged
        If f_Iqut Or f_SkpGrdUp_3 Then Exit Sub
        ' Saves the previous class's edits before LoadGrid3Dat removes Grid3DatSet and replaces
        ' pTmp_da.
        UpdateRS()
        ' The row index matches the list index because both lists are bound to TmpDatSet.
        With pShowDS.Tables("TmpDatSet").Rows(ClssLst.SelectedIndex)    ' Update page with new data
            L3.Text = .Item("ClassNo")
            f_ClsIsTime = .Item("ClassIsTimed")
        End With
        Grid3Maint()
        SetColSort()
    End Sub
    Private Sub Grid3Maint()                            ' Move routine to sub to maint code
        LoadGrid3Dat(Val(L3.Text))                      ' Update grid with new control data
        ScaleGrid3()                                    ' Mono makes new columns for each new DataSource
        SizeGrid3Width()                                '    Do some grid scaling
    End Sub
    Private Sub ScaleGrid3()
        Dim T As Integer
        With Grid_3
            .EnableHeadersVisualStyles = False
            .Height = 311
            With .Columns("ShowExhNo")
                .Width = 68
                .HeaderText = "Exh. No."
                .ReadOnly = True
            End With
            With .Columns("ShowExhNam")
                .Width = 164
                .HeaderText = "Exhibitor Name"
                .ReadOnly = True
            End With
            With .Columns("Place")
                .Width = 68
                .HeaderText = "Place"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End With
            With .Columns("EvntTime")
                .Width = 68
                .HeaderText = "Time"
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End With
            ' SetColSort later makes only ShowExhNo clickable.
            For T = 0 To .Columns.Count - 1            ' Turn off header sorting
                .Columns(T).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .Columns("ClassNo").Visible = False        ' Hide column; user useless
        End With
    End Sub
    Private Sub SizeGrid3Width()
        With Grid_3
            ' More than 13 rows shows the vertical scrollbar, which takes the 16 extra pixels.
            If .RowCount > 13 Then
                .Width = 319
            Else
                .Width = 303
            End If
        End With
    End Sub
    Private Sub UpdateRS()              ' Routine to deal with all scenearios for updating table
        ' Under Mono the row edit begun on the first row at binding ends only when another row is
        ' entered, so a value typed there (all of a one-entry class) is no change until it is ended
        ' here. (The first load has no grid data yet.)
        If Grid_3.DataSource IsNot Nothing Then Grid_3.BindingContext(Grid_3.DataSource).EndCurrentEdit()
        If pShowDS.HasChanges Then
            ' Update(DataSet) writes the table named by the "Table" mapping. pTmp_da is replaced
            ' on every grid load, so each adapter receives this mapping once.
            pTmp_da.TableMappings.Add("Table", "Grid3DatSet")
            Dim cb = New OleDb.OleDbCommandBuilder(pTmp_da)
            pTmp_da.Update(pShowDS)
            cb.Dispose()
            SavPlc4TimCls()                     ' Sort time classes into new order, if any
        End If

    End Sub
    Private Sub Grid_3_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_3.CellClick
        If Grid_3.RowCount < 1 Then Exit Sub
        ' A header click gives RowIndex -1; Resume Next lets that fall through.
        On Error Resume Next
        Grid_3.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = String.Empty
        f_HoldCellVal_2 = Grid_3.Rows(e.RowIndex).Cells(e.ColumnIndex).Value        ' hold value until validated
        ' DBNull is turned into an empty string so a rejected edit can restore it into the text
        ' box.
        If f_HoldCellVal_2 Is DBNull.Value Then f_HoldCellVal_2 = String.Empty
    End Sub
    Private Sub Grid_3_CellValidating(ByVal sender As Object, ByVal e As Object) Handles Grid_3.CellValidating, Grid_3.DataError
        Dim txtBx As Control
        Dim a As Integer
        Dim ckTime As String
        Dim b As Date
        With Grid_3.Item(e.ColumnIndex, e.RowIndex)
            If .IsInEditMode Then                           '## Trying to stop Enter from both arriving in
                txtBx = Grid_3.EditingControl               '## datagridview and firing requested event
                ' ColumnIndex follows the SELECT column order in LoadGrid3Dat (2 = Place, 4 =
                ' EvntTime), not the display order. User column reordering does not affect these
                ' cases, but changing the SELECT does.
                Select Case e.ColumnIndex                   '## <----- ALLOW ONLY NUMERICS IN THIS COLUMN
                    Case 2                                  ' Validate Place column number is "numeric"
                        If IsNumeric(txtBx.Text) AndAlso Math.Abs(CDbl(txtBx.Text)) < Integer.MaxValue Then
                            ' CInt rounds and Abs drops the sign, so "2.6" becomes 3 and "-3"
                            ' becomes 3.
                            a = CInt(txtBx.Text)
                            txtBx.Text = Math.Abs(a)
                            ' A place of 0 is stored as blank.
                            If Val(txtBx.Text) = 0 Then             ' Place cleared in grid; No business discarding input value...
                                txtBx.Text = String.Empty
                            End If
                        Else
                            If txtBx.Text = String.Empty Then     ' User clean normal clean out of place; do not treat data as garbage...
                                Exit Select
                            Else
                                txtBx.Text = f_HoldCellVal_2        ' Numeric test failed; old value persists.  Nag user a little...
                                Grid_3.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Bad data entered; old value was retained"
                            End If
                        End If

                    Case 4                                  ' Validate Time is in CORRECT format
                        ckTime = P_FormatTimeIn(txtBx.Text)
                        If IsDate(ckTime) Then
                            b = CDate(ckTime)
                            ' The fixed-width mm:ss.fff text keeps string order equal to time
                            ' order, e.g. "09:05.120" sorts before "10:00.000". Hours are not part
                            ' of the format, so 1:02:03.5 is kept as "02:03.500".
                            txtBx.Text = Format(b, "mm:ss.fff")
                        Else
                            If txtBx.Text = String.Empty Then     ' User clean normal clean out of time; do not treat data as garbage...
                                Exit Select
                            Else
                                txtBx.Text = f_HoldCellVal_2        ' Associated with failed Validation
                                Grid_3.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Bad data entered; old value was retained"
                            End If
                        End If
                    Case Else
                        Exit Sub
                End Select
                P_KeepChecked(Grid_3, e)
            End If
        End With
    End Sub
    Private Sub LoadGrid3Dat(ByVal ClsVar As Integer)
        Dim Srql As String
        If pExhNumSort Then
            ' Sorts by length first, so "9" comes before "10" and "100" as it would for plain
            ' numbers.
            Srql = "SELECT ShowExhNo, ShowExhNam, Place, ClassNo, EvntTime FROM Entries_tbl WHERE ClassNo = " & ClsVar _
            & " ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo"
        Else
            Srql = "SELECT ShowExhNo, ShowExhNam, Place, ClassNo, EvntTime FROM Entries_tbl WHERE ClassNo = " & ClsVar _
            & " ORDER BY ShowExhNo"
        End If
        ' Sorted by results: by place, or by time in a timed class, then as above.
        If pWnersSorted Then Srql = Replace(Srql, "ORDER BY", "ORDER BY " & If(f_ClsIsTime, "EvntTime", "Place") & ",")
        ' Fill adds to an existing table, so the old class's rows must be removed first or the two
        ' classes would mix.
        If Not pShowDS.Tables("Grid3DatSet") Is Nothing Then
            pShowDS.Tables.Remove("Grid3DatSet")           ' Free up space in Dataset
        End If
        Try
            ' pTmp_da is kept after loading because UpdateRS builds its UPDATE from this SELECT.
            ' Only the columns selected here can be saved.
            pTmp_da = New OleDb.OleDbDataAdapter(Srql, pShowConn)
            pTmp_da.Fill(pShowDS, "Grid3DatSet")
            pTmp_dv = New DataView(pShowDS.Tables("Grid3DatSet"))
            Grid_3.DataSource = pTmp_dv
            TotRidr.Text = "Exhibitors: " & Grid_3.RowCount
        Catch ex As Exception
            MsgBox("Load Grid with data failed;    " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Horse Show Assistant")
        End Try
    End Sub
    Private Sub SetColSort()
        Dim Wrkstr As String = "ShowExhNo"
        With Grid_3
            If pWnersSorted Then                            ' Class class sorted by Place
                If f_ClsIsTime Then
                    Wrkstr = "EvntTime"
                Else
                    Wrkstr = "Place"                        ' GTG.  Class sorted by place
                End If
            End If
            ' Either order is rebuilt by reloading from the database in query order, after first
            ' saving any edits. (In a sorted view an edited row moves as the user leaves it, and
            ' Mono's grid fails on that.)
            UpdateRS()
            Grid3Maint()
            If Wrkstr = "ShowExhNo" Then                    ' Class NOT sorted by Place
                .Columns(Wrkstr).SortMode = DataGridViewColumnSortMode.Automatic     ' Make Exh Numbers clickable
            End If
            .Rows(0).Cells(0).Selected = True               ' Reselect zero for 1st cell -
            .Rows(0).Cells(0).Selected = False              ' ...to avoid grid paint issue
            SetColForTime()
        End With
    End Sub
    Private Sub SetColForTime()
        Dim I, J As Integer
        With Grid_3
            If f_ClsIsTime Then                                     ' Class is Timed
                .Columns("Place").Visible = False                   ' Don't want no stinkin' Place showin'
                .Columns("EvntTime").Visible = True
                For I = 0 To .Rows.Count - 1
                    .Rows(I).Cells("EvntTime").Style.BackColor = Color.Thistle ' this color works best
                Next
                Desig.Text = "Time"
                ' Mono counts hidden columns when it scrolls a cell into view, so Time is put before
                ' the hidden Place. (Mono orders equal display indexes by column, so Exhibitor Name
                ' is set back to 1 for .NET, where Time went before it.)
                .Columns("EvntTime").DisplayIndex = 1
                .Columns("ShowExhNam").DisplayIndex = 1
            Else                                                    ' Class is scored; not timed.
                .Columns("Place").Visible = True
                .Columns("EvntTime").Visible = False
                For J = 0 To .Rows.Count - 1
                    .Rows(J).Cells("Place").Style.BackColor = Color.PowderBlue
                Next
                Desig.Text = "Place"
            End If
        End With
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Mono's Tab from Time goes to the hidden columns after it and so back to Time; here it
        ' goes on as the grid does: to the next row's first cell, or from the last row out of the grid.
        With Grid_3
            If keyData = Keys.Tab And .ContainsFocus And .CurrentCellAddress.X = 4 Then
                If .CurrentCellAddress.Y < .RowCount - 1 Then
                    .CurrentCell = .Item(0, .CurrentCellAddress.Y + 1)
                Else
                    ProcessTabKey(True)
                End If
                Return True
            End If
        End With
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    ''' <summary>
    ''' Recomputes places for every timed class that has not ended, not just the one on screen. Ties
    ''' share a place and the next distinct time takes the next number, so times 01:02.000,
    ''' 01:02.000, 01:05.500 give places 1, 1, 2.
    ''' </summary>
    Public Sub SavPlc4TimCls()
        Dim Q1, CurClsNo As Integer
        Dim Srql As String
        Dim QstPlace As Integer
        Dim Srdr1, J As Integer
        Dim TmeNew As String
        Dim Tim_da As OleDb.OleDbDataAdapter
        ' Ended classes keep the places they already have.
        Srql = "SELECT ClassNo, ClassIsTimed FROM Class_tbl WHERE ClassIsTimed = True AND ClassEnded = False"
        Tim_da = New OleDb.OleDbDataAdapter(Srql, pShowConn)
        Tim_da.Fill(pShowDS, "TimClases")
        Tim_da.Dispose()
        Dim RwCnt As Integer = pShowDS.Tables("TimClases").Rows.Count
        ' flow class by class; select & sort ascending into temp table
        For Q1 = 0 To RwCnt - 1
            ' This starting value never equals a stored mm:ss.fff text, so the first timed rider
            ' always gets place 1 rather than 0.
            TmeNew = "00:00:00.000"
            CurClsNo = pShowDS.Tables("TimClases").Rows(Q1).Item("ClassNo")
            Srql = "SELECT * FROM Entries_tbl WHERE ClassNo = " & CurClsNo & " ORDER BY EvntTime"
            Tim_da = New OleDb.OleDbDataAdapter(Srql, pShowConn)
            Tim_da.Fill(pShowDS, "Ridrs")
            Srdr1 = pShowDS.Tables("Ridrs").Rows.Count
            QstPlace = 0
            If Srdr1 > 0 Then
                For J = 0 To Srdr1 - 1
                    With pShowDS.Tables("Ridrs").Rows(J)
                        ' Riders with no time get no place and leave TmeNew unchanged, so they do
                        ' not affect the ranking of the others.
                        If .Item("EvntTime") Is DBNull.Value Then
                            .Item("Place") = DBNull.Value
                            GoTo RowDone
                        End If
                        If .Item("EvntTime") = TmeNew Then
                            .Item("Place") = QstPlace
                        Else
                            QstPlace += 1
                            .Item("Place") = QstPlace
                        End If
                        TmeNew = .Item("EvntTime")
                    End With
RowDone:
                Next J
                ' Each class uses a new adapter, so the mapping is added once per adapter.
                Tim_da.TableMappings.Add("Table", "Ridrs")
                Dim cb = New OleDb.OleDbCommandBuilder(Tim_da)
                Tim_da.Update(pShowDS)
                cb.Dispose()
                Tim_da.Dispose()
                ' Removed so the next class's Fill starts from an empty table.
                pShowDS.Tables.Remove("Ridrs")
            End If
        Next Q1
        pShowDS.Tables.Remove("TimClases")
    End Sub
    
    Private Sub SortCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SortCB.CheckedChanged
        If f_CBload Then Exit Sub     ' Prevents premature grid update
        pWnersSorted = SortCB.Checked
        SetColSort()
    End Sub

    Private Sub Grid_3_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_3.CellEnter, Grid_3.CellDoubleClick
        ' grid row is already initialized to be selected; prevent that (a header double-click gives
        ' RowIndex -1)
        If e.RowIndex >= 0 And e.ColumnIndex <> 2 And e.ColumnIndex <> 4 Then Grid_3.Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = False
    End Sub

    Private Sub Grid_3_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_3.CellEndEdit
        ' Delay setcolsort (grid resort) until row is really off box
        If e.RowIndex = Grid_3.RowCount - 1 And SortCB.Checked = True Then
            Grid3Timr.Enabled = True
        End If

    End Sub

    Private Sub Grid3Timr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid3Timr.Tick
        SetColSort()
        ' Disabled after one tick so the re-sort runs only once per edit.
        Grid3Timr.Enabled = False
    End Sub

End Class
