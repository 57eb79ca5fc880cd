' The Main form loads a saved scheme file into the shared org data file, builds a division table
' with owner details, prints score sheets, and recolours menus and tool buttons on hover. Loading
' a scheme copies four settings from the chosen file's OrgData_tbl into the org file's
' OrgData_tbl. It then replaces the org file's PaySch_tbl and Points_tbl with the scheme's rows
' and writes the scheme name to the ini file. The methods share module-level state: pShowDS holds
' temporary tables that each method removes on its normal path, and pTmp_da and pMemConn are
' reused from step to step. Menu hover colours depend on f_DropDwnOpen, which the drop-down open
' and close handlers keep up to date.
Imports System.Data.OleDb

Partial Public Class Main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs in a fixed order: pick a .hsas file, confirm the overwrite, read the settings row from
    ''' the scheme, and check its Version against pOrgVer. Only then does it write the settings into
    ''' the org file and copy the payout and points tables across. Cancelling the dialog or
    ''' answering No leaves every file untouched.
    ''' </summary>
    Private Sub LoadSchemeMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSchemeMenuItem.Click
        Dim shoPth As String = ""
        Dim isPrcnt As Boolean
        Dim cutOff As Integer
        Dim minMulti As Double
        Dim ver As Double
        Dim msg As MsgBoxResult

        ' Setting FileName to the wildcard pre-fills the name box. On Cancel, shoPth stays empty
        ' and the rest of the method is skipped.
        With OpenFileDialog1
            .Title = "Load Scheme File"
            .FileName = "*.hsas"
            .Filter = "BELTADOR scheme files (*.hsas)|*.hsas"
            If .ShowDialog = DialogResult.OK Then
                shoPth = .FileName
            End If
        End With
        If shoPth <> "" Then
            msg = MsgBox("This will overwrite the current scheme data;  Are you sure ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Horse Show Assistant")
            If msg = MsgBoxResult.Yes Then
                If shoPth <> "" Then

                    '-----------------------------------------------------------------------
                    ' read dataset scheme from file into dataset variable
                    '-----------------------------------------------------------------------
                    Try
                        ' The scheme file is opened with the same P_GetOleDBConn helper and M
                        ' argument used for the org file below. The data goes into a table named
                        ' SchemDatSet, which must be removed before the org file is read into the
                        ' same name, because Fill adds to an existing table rather than making a
                        ' fresh one.
                        pMemConn = P_GetOleDBConn(shoPth, M)
                        pTmp_da = New OleDbDataAdapter("SELECT * FROM OrgData_tbl", pMemConn)
                        pTmp_da.Fill(pShowDS, "SchemDatSet")
                    Catch ex As Exception
                        MsgBox("Payout dataset read query failed, files may be corrupt;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                        If pMemConn IsNot Nothing Then pMemConn.Close()
                        Exit Sub
                    End Try
                    ' transfer to local variable
                    With pShowDS.Tables("SchemDatSet").Rows(0)
                        ' Only the first row is read, and each field is converted implicitly to
                        ' the local variable's type. If the table has no rows, Rows(0) raises an
                        ' exception that is not caught inside this method.
                        cutOff = .Item("CutOff")
                        minMulti = .Item("MinMultiP")
                        isPrcnt = .Item("IsPrcnt")
                        ver = .Item("Version")
                    End With
                    ' Removing the table here lets the org file's Fill below start from an empty
                    ' SchemDatSet, so its Rows(0) is the org row.
                    pShowDS.Tables.Remove("SchemDatSet")
                    pTmp_da.Dispose()
                    pMemConn.Close()

                    ' The Double values are compared exactly. Any mismatch only shows the version
                    ' message, and nothing is written.
                    If ver = pOrgVer Then

                        '-----------------------------------------------------------------------
                        ' write dataset scheme to org file
                        '-----------------------------------------------------------------------
                        Try
                            ' Reopens the org data file and loads its OrgData_tbl, whose first row
                            ' is then overwritten with the four scheme values.
                            pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
                            pTmp_da = New OleDbDataAdapter("SELECT * FROM OrgData_tbl", pMemConn)
                            pTmp_da.Fill(pShowDS, "SchemDatSet")
                        Catch ex As Exception
                            MsgBox("Payout dataset write query failed, files may be corrupt;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                            If pMemConn IsNot Nothing Then pMemConn.Close()
                            Exit Sub
                        End Try

                        ' create table mapping of exhibitor table
                        pTmp_da.TableMappings.Add("Table", "SchemDatSet")
                        ' create a command builder to generate sql update, delete, insert commands 
                        Dim cmdbldr As New OleDbCommandBuilder(pTmp_da)

                        ' transfer to prev dataset - then write from prev dataset to file
                        With pShowDS.Tables("SchemDatSet").Rows(0)
                            ' Only the first row is edited, so Update sends a single UPDATE. The
                            ' "Table" mapping makes Update(pShowDS) write SchemDatSet, and the
                            ' command builder supplies the command from the SELECT.
                            .Item("CutOff") = cutOff
                            .Item("MinMultiP") = minMulti
                            .Item("IsPrcnt") = isPrcnt
                            .Item("Version") = ver
                        End With

                        ' The flag lets the table removal, disposals and connection close below
                        ' run even when the update fails, and only then ends the method.
                        Dim updFailed As Boolean = False
                        Try
                            ' A failed update is reported and the table copy below is skipped.
                            pTmp_da.Update(pShowDS)
                        Catch ex As Exception
                            MsgBox("Update Payout dataset failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                            updFailed = True
                        End Try

                        ' The table is dropped so later loads that reuse the SchemDatSet name
                        ' start empty.
                        pShowDS.Tables.Remove("SchemDatSet")
                        cmdbldr.Dispose()
                        pTmp_da.Dispose()
                        pMemConn.Close()
                        If updFailed Then Exit Sub

                        '-----------------------------------------------------------------------


                        Try
                            ' The current scheme name is cleared first. It is set again only after
                            ' both tables have been copied, so a failed copy leaves no scheme name
                            ' recorded in memory.
                            pCurScmName = Nothing
                            ' A second connection to the org file runs the deletes and inserts.
                            ' These are separate statements with no transaction, so a failure part
                            ' way keeps whatever was already deleted or copied.
                            f_TmpConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
                            Dim f_TmpCmd = New OleDbCommand("", f_TmpConn)
                            '-----------------------------------------------------------------------
                            ' delete all data from the shows points and awards tables in BELTADOR ns.org
                            '-----------------------------------------------------------------------
                            f_TmpCmd.CommandText = "DELETE * FROM PaySch_tbl"
                            ' Both org tables are emptied before copying, so the scheme's rows
                            ' replace them rather than adding to them.
                            f_TmpCmd.ExecuteNonQuery()

                            f_TmpCmd.CommandText = "DELETE * FROM Points_tbl"
                            f_TmpCmd.ExecuteNonQuery()

                            '-----------------------------------------------------------------------
                            ' copy all data from the current scheme to the org data file
                            '-----------------------------------------------------------------------
                            f_TmpCmd.CommandText = "INSERT INTO PaySch_tbl SELECT * FROM " & _
                                                   "[MS Access;DATABASE=" & shoPth & ";PWD=" & M & "].PaySch_tbl"
                            ' The bracketed prefix names the scheme file inline, so one statement
                            ' on the org connection reads from the scheme file. INSERT with SELECT
                            ' * and no column list matches columns by position, so both PaySch_tbl
                            ' layouts must line up.
                            f_TmpCmd.ExecuteNonQuery()

                            ' Same cross-file copy for Points_tbl, with the same positional column
                            ' rule.
                            f_TmpCmd.CommandText = "INSERT INTO Points_tbl SELECT * FROM " & _
                                                   "[MS Access;DATABASE=" & shoPth & ";PWD=" & M & "].Points_tbl"
                            f_TmpCmd.ExecuteNonQuery()

                            f_TmpCmd.Dispose()

                            ' The value P_GetJstFnameNoExt returns for the chosen path becomes the
                            ' current scheme name. It is saved under Settings/CurSchemeName in the
                            ' ini file so it persists.
                            pCurScmName = P_GetJstFnameNoExt(shoPth)
                            INIWrite(pBELTADORPath & "BELTADOR.ini", "Settings", "CurSchemeName", pCurScmName)

                        Catch ex As Exception
                            MsgBox("Load scheme failed, files may be corrupt;  " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Horse Show Assistant")
                            f_TmpConn.Close()
                            Exit Sub

                        Finally
                            ' Finally also runs after the Catch exits; closing an already closed
                            ' connection again is allowed.
                            f_TmpConn.Close()

                        End Try
                    Else
                        MsgBox("Scheme file is incorrect version", MsgBoxStyle.Critical, "Horse Show Assistant")
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hands the exhibitor number to AddExhFees through the shared pFeeExhNum before showing that
    ''' form modally, then closes it.
    ''' </summary>
    Private Sub GndsFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GndsFees.Click
        pFeeExhNum = Txt1.Text
        AddExhFees.ShowDialog()
        AddExhFees.Close()
    End Sub

    ''' <summary>
    ''' Empties DivRwNumb_tbl, then adds one row for each distinct row of DivRptPre_Q. Each row
    ''' carries the division fields plus the owner name and member number taken from Entries_tbl for
    ''' the same ShowExhNo. Rows are saved one at a time.
    ''' </summary>
    Private Sub CreateDivPntsTable()
        '-----------------------------------------------------------------------
        ' create "division number" table - used to solve mosley two teir 
        '   order by problem 
        '-----------------------------------------------------------------------
        Dim f_exhDA As OleDbDataAdapter = Nothing
        Dim f_backupDV As DataView = Nothing
        P_DelTbleRecs("DivRwNumb_tbl", pShowConn)
        Try
            f_exhDA = New OleDbDataAdapter("SELECT ShowExhNo, OwnerName, MemberNumber FROM Entries_tbl", pShowConn)
            f_exhDA.Fill(pShowDS, "DivOwnRS")
            ' The DataView over the entries copy serves as the lookup. Its RowFilter is reset for
            ' every source row.
            f_backupDV = New DataView(pShowDS.Tables("DivOwnRS"))
        Catch ex As Exception
            MsgBox("Could not open Exh table for Owner names;    " & ex.Message, vbOKOnly + vbInformation, "Horse Show Assistant")
            Exit Sub
        End Try

        ' These fills run outside any Try, so a query failure here propagates to the caller.
        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT * FROM DivRptPre_Q", pShowConn)
        pTmp_da.Fill(pShowDS, "DivSrceRS")

        Dim srcRowCount As Integer = pShowDS.Tables("DivSrceRS").Rows.Count

        pTmp_da = New OleDbDataAdapter("SELECT * FROM DivRwNumb_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "DivRowsRS")

        ' The command builder derives the INSERT that Update uses from the SELECT * on
        ' DivRwNumb_tbl.
        Dim cmdbldr As New OleDbCommandBuilder(pTmp_da)
        Dim nRow As DataRow

        For i As Integer = 0 To srcRowCount - 1
            nRow = pShowDS.Tables("DivRowsRS").NewRow
            With pShowDS.Tables("DivSrceRS").Rows(i)
                ' The exhibitor number is quoted as text, so ShowExhNo 12 gives the filter
                ' "ShowExhNo = '12'". When several entries share the number, the first row in the
                ' view supplies the owner. When none match, f_backupDV(0) raises an exception.
                f_backupDV.RowFilter = "ShowExhNo = '" & .Item("ShowExhNo") & "'"
                nRow("DivID_A") = .Item("DivID")
                nRow("ShowExhNo_A") = .Item("ShowExhNo")
                nRow("SumOfShowPoints_A") = .Item("SumOfShowPoints")
                nRow("DivNam_A") = .Item("DivNam")
                nRow("ShowOwnNam_A") = f_backupDV(0)("OwnerName")
                nRow("DivMemNo_A") = f_backupDV(0)("MemberNumber")
            End With

            Try
                pShowDS.Tables("DivRowsRS").Rows.Add(nRow)
                ' Each Update sends only the rows still marked Added, which is normally just the
                ' new one. A failure is reported and the loop moves on, and the failed row stays
                ' Added, so the next Update tries it again.
                pTmp_da.Update(pShowDS, "DivRowsRS")
            Catch ex As Exception
                MsgBox("Adding division rows failed;    " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Horse Show Assistant")
            End Try
        Next i

        ' All three working tables are removed so later fills that reuse these names start empty.
        With pShowDS
            .Tables.Remove("DivSrceRS")
            .Tables.Remove("DivRowsRS")
            .Tables.Remove("DivOwnRS")
        End With

        cmdbldr.Dispose()
        If Not f_backupDV Is Nothing Then f_backupDV.Dispose()
        If Not f_exhDA Is Nothing Then f_exhDA.Dispose()
        pTmp_da.Dispose()

    End Sub

    ''' <summary>
    ''' Shows MOS modally and closes it when the dialog returns.
    ''' </summary>
    Private Sub MOSButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOSButt.Click
        MOS.ShowDialog()
        MOS.Close()
    End Sub

    ''' <summary>
    ''' Sets layout, behaviour and the four cell styles on the grid passed in, renames it Grid_S,
    ''' and shows it in front of other controls. The styles come from the fields that
    ''' SetSrchDVGStyles fills.
    ''' </summary>
    Private Sub SetSrchGrid(ByVal DGV As DataGridView)

        With DGV
            .Name = "Grid_S"
            .AccessibleRole = AccessibleRole.TitleBar
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AlternatingRowsDefaultCellStyle = f_DGVStyle21
            .BackgroundColor = Color.Gray
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Sunken
            .ColumnHeadersDefaultCellStyle = f_DGVStyle22
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .DefaultCellStyle = f_DGVStyle23
            .ImeMode = System.Windows.Forms.ImeMode.Alpha
            .Location = New System.Drawing.Point(6, 45)
            .MultiSelect = False
            .ReadOnly = True
            .RowHeadersDefaultCellStyle = f_DGVStyle24
            .RowHeadersVisible = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .ShowEditingIcon = False
            .Size = New System.Drawing.Size(452, 365)
            .TabIndex = 9
            .BringToFront()
            .Show()

        End With

        ' Ends the grid's initialization batch through ISupportInitialize once every property has
        ' been set.
        CType(DGV, System.ComponentModel.ISupportInitialize).EndInit()

        ' AddHandler adds to any handlers already attached, so calling this twice on the same grid
        ' would run each handler twice per event.
        AddHandler DGV.CellClick, AddressOf Grid_S_CellClick
        AddHandler DGV.MouseDown, AddressOf Grid_S_MouseDown
        AddHandler DGV.SelectionChanged, AddressOf Grid_S_SelectionChanged

    End Sub

    ''' <summary>
    ''' Fills the four shared style objects used by SetSrchGrid: alternating rows, column headers,
    ''' default cells and row headers. All use the same 8.25 point font, and only the column and row
    ''' headers wrap text.
    ''' </summary>
    Private Sub SetSrchDVGStyles()
        With f_DGVStyle21
            .BackColor = System.Drawing.Color.AliceBlue
            .ForeColor = System.Drawing.Color.Black
            .SelectionBackColor = System.Drawing.Color.PowderBlue
            .SelectionForeColor = System.Drawing.Color.Black
        End With

        With f_DGVStyle22
            .Alignment = DataGridViewContentAlignment.MiddleLeft
            .BackColor = System.Drawing.Color.Silver
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = System.Drawing.SystemColors.WindowText
            .SelectionBackColor = System.Drawing.SystemColors.Highlight
            .SelectionForeColor = System.Drawing.SystemColors.HighlightText
            .WrapMode = DataGridViewTriState.[True]
        End With

        With f_DGVStyle23
            .Alignment = DataGridViewContentAlignment.MiddleLeft
            .BackColor = Color.AliceBlue
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = Color.Black
            .SelectionBackColor = Color.PowderBlue
            .SelectionForeColor = Color.Black
            .WrapMode = DataGridViewTriState.[False]
        End With

        With f_DGVStyle24
            .Alignment = DataGridViewContentAlignment.MiddleLeft
            .BackColor = System.Drawing.SystemColors.Control
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ForeColor = System.Drawing.SystemColors.WindowText
            .SelectionBackColor = System.Drawing.SystemColors.Highlight
            .SelectionForeColor = System.Drawing.SystemColors.HighlightText
            .WrapMode = DataGridViewTriState.[True]
        End With

    End Sub

    '-----------------------------------------------------------------------------
    ' Use dataset to write data to score sheet prior to printing
    '-----------------------------------------------------------------------------
    Private Sub SetMosScoreSheetReport()
        ' Fills the score-sheet report from ScrSht2Prnt_Q, sets its header labels, then either
        ' prints the set number of copies or opens a preview. The Finally block always clears the
        ' dataset and restores the cursor.
        Dim f_Ds As New DataSet

        Try
            Cursor.Current = Cursors.WaitCursor

            ' Prefixing STR of the length makes shorter numbers sort first: "9" becomes " 19" and
            ' "10" becomes " 210", so numeric strings sort in numeric order.
            Dim f_Str As String
            Dim f_Report As New RptScorShtMOS
            ' sorting score sheet in this manner seems to be most reliable
            f_Str = "SELECT * FROM ScrSht2Prnt_Q ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo"

            ' load the dataset with the score sheet sql 
            Dim myTmpDA As New OleDbDataAdapter(f_Str, pShowConn)
            myTmpDA.Fill(f_Ds)
            myTmpDA.Dispose()

            ' For example, 1234 rows give "1,234". Zero rows give an empty string, and Rows(0)
            ' below then raises an exception that passes out through the Finally.
            pPrnTotalRec = Format(f_Ds.Tables(0).Rows.Count, "##,###")

            With f_Report
                '--------------------------------------------------------------------
                ' set margins
                '--------------------------------------------------------------------
                .DataSource = f_Ds
                ' The margins are fractions computed as Doubles: 0.125, 0.25, 0.5 and 0.5.
                .MarginLeft = 1 / 8
                .MarginRight = 1 / 4
                .MarginTop = 1 / 2
                .MarginBottom = 1 / 2

                '--------------------------------------------------------------------
                'Write data to the report from dataset
                '--------------------------------------------------------------------
                .L31.Text = pClass2Print
                .L33.Text = CStr(f_Ds.Tables(0).Rows(0)("ClassName"))
                .Fnote.Text = "Registered to:  " & pRegNam
                .L40.Text = pShoName
                .L41.Text = pShoCity
                .L42.Text = pShoState
                .L28.Text = pPrnTotalRec
                ' The format gives the full month name, the day without padding and a four-digit
                ' year.
                .L27.Text = Format(pDateOfEvent, "MMMM d, yyyy")

                ' The token field is bound before Generate, which must run after all labels are
                ' set so the built document includes them.
                .MosTok.DataField = "ShowExhNo"
                .Generate()

                '--------------------------------------------------------------------
                ' bypass preview if setup directs so
                '--------------------------------------------------------------------
                Dim PrintPreview As New Rpt_Viewer
                ' The viewer shares the report's generated document, so either branch below prints
                ' the same pages.
                PrintPreview.PrintViewer1.Document = .Document

                ' pScorSkipPP selects printing directly, repeated pNumScrCopes times, instead of
                ' the preview dialog.
                If pScorSkipPP Then
                    Dim i As Integer
                    ' Prints pNumScrCopes copies without preview; zero or less prints nothing, and
                    ' a failed copy is reported and ends the printing.
                    For i = 1 To pNumScrCopes
                        Try
                            PrintPreview.PrintViewer1.Document.Print()
                        Catch ex As Exception
                            MsgBox("Printing score sheets failed;    " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Horse Show Assistant")
                            Exit For
                        End Try
                    Next i
                Else
                    '--------------------------------------------------------------------
                    ' print report
                    '--------------------------------------------------------------------
                    Try
                        PrintPreview.ShowDialog()
                    Catch ex As Exception
                    End Try
                    PrintPreview.Close()
                End If
                ' The viewer is disposed in both branches once printing or preview ends.
                PrintPreview.Dispose()

            End With
        Finally
            f_Ds.Clear()
            f_Ds.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Turns a top-level menu item black on hover. Because sender is typed Object, ForeColor is set
    ''' through late binding.
    ''' </summary>
    Private Sub MenuItemsMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        FileMenuItem.MouseEnter, _
        EditMenuItem.MouseEnter, _
        AboutMenuItem.MouseEnter, _
        ToolsMenuItem.MouseEnter, _
        OrgMenuItem.MouseEnter

        sender.ForeColor = Color.Black
    End Sub

    Private Sub MenuItemsMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        FileMenuItem.MouseLeave, _
        EditMenuItem.MouseLeave, _
        AboutMenuItem.MouseLeave, _
        ToolsMenuItem.MouseLeave, _
        OrgMenuItem.MouseLeave

        ' While a drop-down is open the item stays black, so moving the pointer from the item into
        ' its open list does not switch it back to the green colour.
        If Not f_DropDwnOpen Then
            sender.ForeColor = pHSAgrn
        End If
    End Sub

    Private Sub MenuItems_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        FileMenuItem.DropDownOpened, _
        EditMenuItem.DropDownOpened, _
        AboutMenuItem.DropDownOpened, _
        ToolsMenuItem.DropDownOpened, _
        OrgMenuItem.DropDownOpened

        ' Marks a drop-down as open so the MouseLeave handler leaves the colour alone until the
        ' list closes.
        sender.ForeColor = Color.Black
        f_DropDwnOpen = True
    End Sub

    Private Sub MenuItems_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        FileMenuItem.DropDownClosed, _
        EditMenuItem.DropDownClosed, _
        AboutMenuItem.DropDownClosed, _
        ToolsMenuItem.DropDownClosed, _
        OrgMenuItem.DropDownClosed

        ' Restores the pHSAgrn colour and clears the flag, so hover colouring works normally
        ' again.
        sender.ForeColor = pHSAgrn
        f_DropDwnOpen = False
    End Sub

    Private Sub ToolButt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        SearchButt.MouseEnter, _
        AddButt.MouseEnter, _
        ReportsButt.MouseEnter, _
        CheckoutButt.MouseEnter, _
        DeleteButt.MouseEnter, _
        ClassesButt.MouseEnter, _
        MembersButt.MouseEnter, _
        ScoreButt.MouseEnter, _
        MOSButt.MouseEnter, _
        WinnersButt.MouseEnter

        ' Tool buttons turn yellow on hover. Unlike menu items, they have no drop-down state to
        ' track.
        sender.ForeColor = Color.Yellow
    End Sub

    Private Sub ToolButt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        SearchButt.MouseLeave, _
        AddButt.MouseLeave, _
        ReportsButt.MouseLeave, _
        CheckoutButt.MouseLeave, _
        DeleteButt.MouseLeave, _
        ClassesButt.MouseLeave, _
        MembersButt.MouseLeave, _
        ScoreButt.MouseLeave, _
        MOSButt.MouseLeave, _
        WinnersButt.MouseLeave

        ' Every listed button returns to pHSAgrn as soon as the pointer leaves it.
        sender.ForeColor = pHSAgrn

    End Sub

End Class

''' <summary>
''' A renderer whose only change is to skip the tool strip border. All other drawing uses the
''' ToolStripRenderer defaults.
''' </summary>
Friend Class CustomRenderer
    Inherits ToolStripRenderer

    ''' <summary>
    ''' The empty body draws no border and does not call the base method, so the
    ''' RenderToolStripBorder event is not raised either.
    ''' </summary>
    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
    End Sub

End Class
