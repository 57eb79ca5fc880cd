' Lets the user edit the show's class list in a grid bound to Class_tbl, then save it, clear it,
' import it from a list dialog or export it to a new Excel sheet. SetData loads Class_tbl into the
' shared dataset table "Grid_CDatSet" through the shared adapter pTmp_da, and grid edits change
' only that in-memory table. OkBut_Click calls UpdateClasses, which writes the changes back
' through the same adapter and then calls ClrTimFlds to blank entry times for open classes that
' are not timed. Import writes straight to the database and then reloads the grid with SetData.
' Closing the form removes the grid table from pShowDS, so unsaved edits are dropped.
Imports System.Data.OleDb

Public Class EditClasses
    ''' <summary>
    ''' Holds the cell's text as it was when the cell was entered; the validation handler writes it
    ''' back into the editor when the new input is rejected.
    ''' </summary>
    Private f_HoldCellVal_1 As String
    Private f_Fname2 As String
    ''' <summary>
    ''' Used only by ExportBut_Click, which opens a new connection on each export; FormClosing drops
    ''' both references.
    ''' </summary>
    Private f_cnExcel2 As New ADODB.Connection
    Private f_rsExcel2 As New ADODB.Recordset
    ''' <summary>
    ''' Editable columns use f_CelCol. Read-only columns, headers and the locked cells of ended
    ''' classes use f_BdrCol, so the colour shows which cells can change.
    ''' </summary>
    Private f_CelCol As Color = Color.FromArgb(197, 197, 240)
    Private f_BdrCol As Color = Color.FromArgb(172, 172, 189)
    ''' <summary>
    ''' Set by UpdateClasses when the database update throws, so OkBut_Click keeps the form open and
    ''' the edits stay in the grid.
    ''' </summary>
    Private f_UpdateFailed As Boolean

    Private Sub EditClasses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        f_HoldCellVal_1 = Nothing
        ErrorProvider3.Clear()

        SetData()

    End Sub

    Private Sub SetData()          ' used when new data added or deleted  - or at startup
        Dim xxCmd As String

        xxCmd = "SELECT * FROM Class_tbl ORDER BY ClassNo"
        ' Fill into a table that already exists merges the new rows into the old ones, so the old
        ' table is dropped first to get a fresh copy.
        If IsNothing(pShowDS.Tables("Grid_CDatSet")) = False Then pShowDS.Tables.Remove("Grid_CDatSet")
        ' The adapter stays in pTmp_da because UpdateClasses later builds its update commands from
        ' this SELECT.
        pTmp_da = New OleDbDataAdapter(xxCmd, pShowConn)
        pTmp_da.Fill(pShowDS, "Grid_CDatSet")
        pTmp_dv = New DataView(pShowDS.Tables("Grid_CDatSet"))

        Grid_C.DataSource = pTmp_dv

        ScaleGrid_C()      ' add calculated columns and set column widths, etc.
        DisabTimIfEnded()   '  disable cells for ended classes
        ' Class_tbl needs at least one row here, because Rows(0) throws on an empty grid.
        Grid_C.Rows(0).Cells(1).Selected = True
        Exit Sub
    End Sub

    Private Sub OkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBut.Click
        UpdateClasses()
        ' When the update fails, the form stays open so the user can correct the data or cancel.
        If Not f_UpdateFailed Then Me.Close()
    End Sub

    Private Sub CanButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanButt.Click
        Me.Close()
    End Sub

    Private Sub EditClasses_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        f_rsExcel2 = Nothing
        f_cnExcel2 = Nothing
        ' Dropping the table means the next opening of the form reads Class_tbl again, and edits
        ' that were never saved are lost.
        If IsNothing(pShowDS.Tables("Grid_CDatSet")) = False Then pShowDS.Tables.Remove("Grid_CDatSet")
        ReDim pxlSheetNames(0)
        pTmp_dv.Dispose()
    End Sub

    ''' <summary>
    ''' Columns are looked up by field name, so this must run after SetData binds the DataView that
    ''' creates them.
    ''' </summary>
    Private Sub ScaleGrid_C()
        Dim dg As DataGridView = Grid_C
        Dim dgC As DataGridViewColumn

        With dg   '  see datagridview documentation
            .EnableHeadersVisualStyles = False
            ' Example: with the grid top at 50 and the Clear All button top at 500, the height is
            ' 500 - 23 - 50 = 427.
            .Height = ClearAllBut.Top - 23 - .Top   '  set height so rim is clearly below last row
            .ColumnHeadersHeight = 46   ' add extra for 2 row header header

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.BackColor = f_BdrCol

            dgC = .Columns("ClassNo")
            dgC.Width = 40
            dgC.HeaderText = "Class No."
            dgC.ReadOnly = True
            dgC.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgC.DefaultCellStyle.BackColor = f_BdrCol
            dgC = Nothing

            dgC = .Columns("ClassName")
            dgC.Width = 475
            dgC.HeaderText = "Class Name / Description"
            dgC.DefaultCellStyle.BackColor = f_CelCol
            dgC = Nothing

            dgC = .Columns("ClassDiv")
            dgC.Width = 45
            dgC.HeaderText = "Div."
            dgC.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgC.DefaultCellStyle.BackColor = f_CelCol
            dgC = Nothing

            dgC = .Columns("ClassFee")
            dgC.Width = 40
            dgC.HeaderText = "Fee"
            dgC.DefaultCellStyle.Format = "N2"
            dgC.DefaultCellStyle.BackColor = f_CelCol
            dgC.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgC = Nothing

            dgC = .Columns("ClassMulti")
            dgC.Width = 45
            dgC.HeaderText = "Points X"
            dgC.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgC.DefaultCellStyle.BackColor = f_CelCol
            dgC = Nothing

            dgC = .Columns("ClassPayMulti")              'new field
            dgC.Width = 45
            dgC.HeaderText = "Payout X"
            dgC.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgC.DefaultCellStyle.BackColor = f_CelCol
            dgC = Nothing

            dgC = .Columns("ClassIsTimed")
            dgC.Width = 45
            dgC.HeaderText = "Timed Class"
            dgC.DefaultCellStyle.BackColor = f_CelCol
            dgC = Nothing

            dgC = .Columns("ClassEnded")
            dgC.Width = 45
            dgC.HeaderText = "Class Ended"
            dgC.ReadOnly = True
            dgC.DefaultCellStyle.BackColor = f_BdrCol
            dgC = Nothing
        End With
    End Sub

    Private Sub UpdateClasses()

        Dim CBuild1 As OleDbCommandBuilder

        f_UpdateFailed = False
        If pShowDS.HasChanges = True Then       '    only update db if needed
            ' When Update gets a whole DataSet, it writes the source table named "Table". This
            ' mapping points that name at "Grid_CDatSet", and the Contains check stops a repeated
            ' save from adding the same mapping twice, which would throw.
            If Not pTmp_da.TableMappings.Contains("Table") Then pTmp_da.TableMappings.Add("Table", "Grid_CDatSet")
            ' The command builder derives INSERT, UPDATE and DELETE commands from pTmp_da's SELECT
            ' on Class_tbl, which needs a primary key for updates and deletes.
            CBuild1 = New OleDbCommandBuilder(pTmp_da)
            Try
                pTmp_da.Update(pShowDS)
            Catch ex As Exception
                MsgBox("Update Classes dataset failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                f_UpdateFailed = True
            End Try
            CBuild1.Dispose()
            ' Runs whether or not the update succeeded, and reads timing flags from the database,
            ' so it sees only what was saved.
            ClrTimFlds()      '  zero timed class fields for classes where timing was disabled
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Works from database queries, not from the grid. It loads the open untimed classes, then for
    ''' each one loads its Entries_tbl rows, sets every EvntTime to DBNull and writes the rows back.
    ''' </summary>
    Public Sub ClrTimFlds()
        ' Reset timed classes for open classes where timing was disabled
        Dim xxcmd As String
        Dim f_tmp_da As OleDbDataAdapter
        Dim f_tmp_Rs As DataTableReader
        Dim f_CBuild As OleDbCommandBuilder
        Dim i, j, m, n, f_ClassNumber As Integer
        Cursor.Current = Cursors.WaitCursor
        ' Ended classes are left out, so their entries keep their times even when timing is off.
        xxcmd = "SELECT ClassNo, ClassIsTimed FROM Class_tbl WHERE ClassIsTimed = False AND ClassEnded = False"
        f_tmp_da = New OleDbDataAdapter(xxcmd, pShowConn)
        f_tmp_da.Fill(pShowDS, "NonTimCls")
        f_tmp_da.Dispose()
        n = pShowDS.Tables("NonTimCls").Rows.Count    ' num rows in query table
        For i = 0 To n - 1
            f_ClassNumber = pShowDS.Tables("NonTimCls").Rows(i).Item("ClassNo")
            xxcmd = "SELECT * FROM Entries_tbl WHERE ClassNo = " & f_ClassNumber
            f_tmp_da = New OleDbDataAdapter(xxcmd, pShowConn)
            f_tmp_da.Fill(pShowDS, "Ridrs2")
            m = pShowDS.Tables("Ridrs2").Rows.Count    ' num rows in query table
            j = 1
            If m > 0 Then
                For j = 0 To m - 1
                    pShowDS.Tables("Ridrs2").Rows(j).Item("EvntTime") = DBNull.Value
                Next
                ' Each class gets a new adapter, so this mapping is added only once per adapter.
                f_tmp_da.TableMappings.Add("Table", "Ridrs2")
                f_CBuild = New OleDbCommandBuilder(f_tmp_da)
                f_tmp_da.Update(pShowDS)
                f_CBuild.Dispose()
                f_tmp_da.Dispose()
                ' Removing the table keeps the next class's Fill from adding to these rows. When a
                ' class has no entries, the table is empty and simply stays for the next Fill.
                pShowDS.Tables.Remove("Ridrs2")
            End If
        Next
        pShowDS.Tables.Remove("NonTimCls")
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Changes only the in-memory grid table; nothing reaches the database until OK runs
    ''' UpdateClasses, and Cancel discards it.
    ''' </summary>
    Private Sub ClearAllBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllBut.Click
        Dim ans As Integer
        Dim dt As DataTable
        Dim i As Integer

        ans = MsgBox("Erase all Class Data from  " & pCurShowName & "   ", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Horse Show Assistant")
        ' 6 is the Yes result of MsgBox, and the erase goes ahead only after two Yes answers.
        If ans = 6 Then
            ans = MsgBox("All data in open classes will be lost;  Are you sure -> " & pCurShowName & "   ", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Horse Show Assistant")
            If ans = 6 Then
                dt = pShowDS.Tables("Grid_CDatSet")
                For i = 0 To dt.Rows.Count - 1
                    dt.Rows(i).Item("ClassName") = "Blank"
                    dt.Rows(i).Item("ClassDiv") = 1
                    ' Ended classes keep their fee, timing and multipliers, but still get the name
                    ' "Blank" and division 1.
                    If dt.Rows(i).Item("ClassEnded") = False Then
                        dt.Rows(i).Item("ClassIsTimed") = 0
                        dt.Rows(i).Item("ClassFee") = 0
                        dt.Rows(i).Item("ClassMulti") = 1
                        dt.Rows(i).Item("ClassPayMulti") = 1
                    End If
                Next
                dt = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both CellValidating and DataError; e is late-bound, and both event argument types
    ''' carry ColumnIndex and RowIndex. It acts only while the cell is being edited, and it rewrites
    ''' the editor text instead of cancelling, so the cell is left holding either a corrected value
    ''' or the old one.
    ''' </summary>
    Private Sub Grid_C_CellValidating(ByVal sender As Object, ByVal e As Object) Handles Grid_C.CellValidating, Grid_C.DataError
        Dim dg As DataGridViewCell = Grid_C(e.ColumnIndex, e.RowIndex)
        Dim vSS As Double
        If dg.IsInEditMode Then
            Dim edittedControl As Windows.Forms.Control = Grid_C.EditingControl
            Dim ColName As String = Grid_C.Columns(e.ColumnIndex).Name

            Select Case ColName
                Case "ClassName"
                    If Len(edittedControl.Text) > 100 Then
                        ' An error set on the DataRow shows an error icon in the grid;
                        ' Grid_C_CellEnter clears it the next time a cell in that row is entered.
                        pShowDS.Tables("Grid_CDatSet").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, "Class name too long; old value was retained")
                        edittedControl.Text = f_HoldCellVal_1
                    End If
                    ' An empty name becomes "Blank", the same placeholder that Clear All uses.
                    If IsDBNull(edittedControl.Text) Or edittedControl.Text = "" Then
                        edittedControl.Text = "Blank"
                    End If

                Case "ClassFee", "ClassMulti", "ClassPayMulti"
                    If IsNumeric(edittedControl.Text) Then
                        vSS = CDbl(edittedControl.Text)
                        ' The sign is dropped and the value is rounded to two places, so "-3.456"
                        ' is stored as "3.46".
                        edittedControl.Text = CStr(Math.Round(Math.Abs(vSS), 2))
                    Else
                        pShowDS.Tables("Grid_CDatSet").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, "Bad data entered; old value was retained")
                        edittedControl.Text = f_HoldCellVal_1
                    End If

                Case "ClassDiv"
                    ' AndAlso evaluates left to right: IsNumeric runs first so CDbl cannot throw,
                    ' and the size check runs before CInt so CInt cannot overflow. CInt rounds, so
                    ' "30.4" passes as 30.
                    If IsNumeric(edittedControl.Text) AndAlso Math.Abs(CDbl(edittedControl.Text)) < Integer.MaxValue AndAlso CInt(edittedControl.Text) < 31 Then
                        If pMemConn IsNot Nothing AndAlso pMemConn.State = ConnectionState.Open Then pMemConn.Close()
                        edittedControl.Text = ChkInt(edittedControl.Text)
                    Else
                        pShowDS.Tables("Grid_CDatSet").Rows(e.RowIndex).SetColumnError(e.ColumnIndex, "Bad data entered; old value was retained")
                        edittedControl.Text = f_HoldCellVal_1
                    End If
            End Select
            P_KeepChecked(Grid_C, e)
        End If
    End Sub

    Private Sub Grid_C_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid_C.CellEnter
        ' Captured on every cell entry so a rejected edit can be restored to exactly this text.
        f_HoldCellVal_1 = CStr(Grid_C.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        pShowDS.Tables("Grid_CDatSet").Rows(e.RowIndex).ClearErrors()
    End Sub

    ''' <summary>
    ''' Shows ImportClass modally, then, after a confirmation, overwrites the first 150 Class_tbl
    ''' rows in ClassNo order with that dialog's list items and reloads the grid.
    ''' </summary>
    Private Sub ImportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBut.Click
        ImportClass.ShowDialog()
        Dim ans As Long
        Dim obj As Object
        Dim xxcmd As String
        Dim i As Integer
        ' pICancel is read after the ImportClass dialog has closed.
        If pICancel = False Then

            ans = MsgBox("Replace all Class data in open classes for this Show (" & pCurShowName & ") ?  Data will be saved!   ", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Horse Show Assistant")
            If ans = 6 Then
                xxcmd = "SELECT * FROM Class_tbl ORDER BY ClassNo"
                ' pTmp_da is replaced here, and SetData at the end replaces it again, so later
                ' saves use the grid's adapter.
                pTmp_da = New OleDbDataAdapter(xxcmd, pShowConn)
                pTmp_da.Fill(pShowDS, "ImptClsRS")
                Dim CBuild1 As OleDbCommandBuilder
                CBuild1 = New OleDbCommandBuilder(pTmp_da)
                ' Needs at least 150 rows in Class_tbl and 150 items in each ImportClass list;
                ' list item i goes to row i by position.
                For i = 0 To 149
                    With pShowDS.Tables("ImptClsRS").Rows(i)
                        ' Mid keeps the first 100 characters, the same limit that grid validation
                        ' applies to class names.
                        obj = Mid(ImportClass.ClsDescLst.Items.Item(i), 1, 100)
                        .Item("ClassName") = obj
                        obj = ImportClass.ClsDivLst.Items.Item(i)
                        ' A non-numeric division or one outside 1 to 30 becomes 1, so an imported
                        ' "45" is stored as 1.
                        If Not IsNumeric(obj) Or Val(obj) < 1 Or IsDBNull(obj) Or Val(obj) > 30 Then obj = 1
                        .Item("ClassDiv") = obj
                        ' Ended classes get only a new name and division; their fee, multipliers
                        ' and timing stay as they are.
                        If .Item("ClassEnded") = False Then
                            obj = ImportClass.ClsFeeLst.Items.Item(i)
                            If Not IsNumeric(obj) Or Val(obj) < 0 Or IsDBNull(obj) Then obj = 0
                            .Item("ClassFee") = P_Wround(CDbl(obj), 2)
                            obj = ImportClass.ClsMultiLst.Items.Item(i)
                            ' Multipliers below 0.01 become 1, while a negative fee above becomes
                            ' 0; each value is passed through P_Wround with 2.
                            If Not IsNumeric(obj) Or Val(obj) < 0.01 Or IsDBNull(obj) Then obj = 1
                            .Item("ClassMulti") = P_Wround(CDbl(obj), 2)
                            obj = ImportClass.ClsPayLst.Items.Item(i)
                            If Not IsNumeric(obj) Or Val(obj) < 0.01 Or IsDBNull(obj) Then obj = 1
                            .Item("ClassPayMulti") = P_Wround(CDbl(obj), 2)
                            obj = ImportClass.ClsTimLst.Items.Item(i)
                            .Item("ClassIsTimed") = obj
                        End If
                    End With
                Next
                Try
                    ' Passing the table name means no table mapping is needed; this writes
                    ' straight to the database and bypasses the grid table.
                    pTmp_da.Update(pShowDS, "ImptClsRS")
                    pShowDS.Tables.Remove("ImptClsRS")
                Catch ex As Exception
                    MsgBox("Import Classes failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                End Try
                CBuild1.Dispose()
                ClrTimFlds()    '  zero timed flds for classes where timing disabled
                ' ClrTimFlds runs before the reload, so timing that the import switched off also
                ' blanks entry times; SetData then shows the imported rows.
                SetData()
                ' Clear All stays disabled for the rest of the time this form is open.
                ClearAllBut.Enabled = False
            End If
        End If
        ImportClass.Close()
    End Sub

    Private Sub ExportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportBut.Click
        Dim SN2 As Integer, rowcntr As Integer, TstR As Integer
        Dim newtbl2, f_isTim As String
        ' An empty string means the user cancelled or the dialog threw, and in that case nothing
        ' is exported.
        f_Fname2 = GetXLOutName()           '   = disp string or = ""
        Randomize()
        SN2 = Int((10000 * Rnd()) + 1)   'random number  10000
        ' Str puts a leading space before a positive number, which Replace removes, giving a name
        ' such as Class_Desc_<date>_42, with the date written without separators.
        newtbl2 = "Class_Desc_" & Format(Today, "Mdyyyy") & "_" & Str(SN2)   ' Excel file name
        newtbl2 = Replace(newtbl2, " ", "")
        If f_Fname2 <> "" Then
            ' As its own comment says, -1 means the sheet names were read; pxlSheetNames is then
            ' read from index 1 to pxlSheetcount.
            TstR = P_GetXLsheetNames(f_Fname2)   '   = -1 or = 0             gets names from file
            If TstR = -1 Then
                For rowcntr = 1 To pxlSheetcount
                    If pxlSheetNames(rowcntr) = newtbl2 Then
                        MsgBox("The sheet name '" & newtbl2 & "' already exsists in that workbook.  Try Another workbook. ", MsgBoxStyle.Exclamation, "Horse Show Assistant")
                        Exit Sub
                    End If
                Next rowcntr
            Else
                MsgBox("Can't detect sheet names in file selected", MsgBoxStyle.Exclamation, "Horse Show Assistant")
                Exit Sub
            End If
            TstR = MsgBox("Add a new Sheet to this workbook ?   " & f_Fname2 & "    ", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Horse Show Assistant")
            If TstR = 6 Then
                Try
                    ' Jet treats the workbook as a database. The CREATE TABLE below adds a
                    ' worksheet named newtbl2, and HDR=YES makes its column names the header row.
                    f_cnExcel2 = New ADODB.Connection()
                    ' -new file sheet, will be overwritten
                    f_cnExcel2.Open("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & f_Fname2 & ";Extended Properties=""Excel 8.0;HDR=YES;""")

                    'create a new table in Excel
                    f_cnExcel2.Execute("create table " & newtbl2 & " (Class char(100), Fee int, PointX int, PayX int, Div int, Timed char(1))")

                    'open the recordset
                    f_rsExcel2.Open("SELECT * from " & newtbl2 & "", f_cnExcel2, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)

                    '  loop thru datset and insert a row at a time
                    For rowcntr = 0 To 149
                        ' Exports the first 150 grid-table rows in ClassNo order, ended classes
                        ' included; the table needs at least that many rows.
                        Dim xrow As DataRow = pShowDS.Tables("Grid_CDatSet").Rows(rowcntr)
                        f_rsExcel2.AddNew()
                        f_rsExcel2.Fields(0).Value = xrow.Item("ClassName")
                        f_rsExcel2.Fields(1).Value = xrow.Item("ClassFee")
                        f_rsExcel2.Fields(2).Value = xrow.Item("ClassMulti")
                        f_rsExcel2.Fields(3).Value = xrow.Item("ClassPayMulti")
                        f_rsExcel2.Fields(4).Value = xrow.Item("ClassDiv")
                        f_isTim = ""
                        ' Timed is written as "Y" for timed classes and as an empty string
                        ' otherwise.
                        If xrow.Item("ClassIsTimed") = True Then f_isTim = "Y"
                        f_rsExcel2.Fields(5).Value = f_isTim
                        ' Update writes each row to the sheet before the next AddNew.
                        f_rsExcel2.Update()
                        xrow = Nothing
                    Next rowcntr
                Catch exc As Exception
                    MsgBox("Export classes to Excel failed;    " & exc.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                Finally
                    ' - clean up
                    f_cnExcel2.Close()
                End Try
            End If
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Returns the chosen .xls path, or an empty string when the dialog is cancelled or throws.
    ''' </summary>
    Private Function GetXLOutName()      '   === prompt for an Excel file name and return it
        Dim FileToOpen As String = ""
        Try
            With OpenFileDialog3
                .FileName = "*.xls"
                .Filter = "Excel files (*.xls)|*.xls"
                If .ShowDialog() = DialogResult.OK Then    '  user picked an input file
                    FileToOpen = .FileName
                End If
            End With
        Catch exc2 As Exception
            MsgBox("Excel class export filename error  " & exc2.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        Return FileToOpen
    End Function

    ''' <summary>
    ''' Int rounds toward negative infinity, then Abs removes the sign, and any result outside 1 to
    ''' 99 becomes 99. So "-5.5" gives -6 and then "6", and "0" gives "99".
    ''' </summary>
    Private Function ChkInt(ByVal var As String) As String
        '  check numeric fields
        Dim vvar As Integer
        vvar = Int(var)
        vvar = Math.Abs(vvar)
        If vvar > 99 Or vvar < 1 Then vvar = 99
        Return vvar.ToString
    End Function

    ''' <summary>
    ''' The per-cell ReadOnly and colour settings override the column settings from ScaleGrid_C, and
    ''' rebinding creates new rows, so this must run after every SetData. ClassName and ClassDiv
    ''' stay editable.
    ''' </summary>
    Private Sub DisabTimIfEnded()
        Dim i As Integer
        For i = 0 To Grid_C.RowCount - 1
            With Grid_C.Rows(i)
                If .Cells("ClassEnded").Value = True Then
                    'disable all but className
                    .Cells("ClassFee").ReadOnly = True
                    .Cells("ClassFee").Style.BackColor = f_BdrCol
                    .Cells("ClassMulti").ReadOnly = True
                    .Cells("ClassMulti").Style.BackColor = f_BdrCol
                    .Cells("ClassPayMulti").ReadOnly = True
                    .Cells("ClassPayMulti").Style.BackColor = f_BdrCol
                    .Cells("ClassIsTimed").ReadOnly = True
                    .Cells("ClassIsTimed").Style.BackColor = f_BdrCol
                End If
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Label2 appears on hover; leaving the button starts Label2Timer, and its first tick hides the
    ''' label and stops the timer, so the label lingers for one timer interval.
    ''' </summary>
    Private Sub ImportBut_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportBut.MouseHover
        Label2.Visible = True
    End Sub

    Private Sub Label2Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2Timer.Tick
        Label2.Visible = False
        Label2Timer.Enabled = False
    End Sub

    Private Sub ImportBut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportBut.MouseLeave
        Label2Timer.Enabled = True
    End Sub
End Class
