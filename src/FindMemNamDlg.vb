Public Class FindMemNamDlg

    Private f_FMrecCnt As Integer '<------- store the count of records completed after query is run
    Private f_DoindReload3 As Boolean
    Private f_LoadIsDone4 As Boolean
    Private f_SkipMemRSEmpty3 As Boolean
    Private f_CurFMName As String
    Private f_FM_RS_da As System.Data.OleDb.OleDbDataAdapter
    Private f_FM_RS_dv As System.Data.DataView
    Private f_HeaderHit3 As Integer
    Private f_Iqut5 As Boolean
    Private f_FndMemNamInpt As String
    Private f_IopenedMemConn As Boolean

    Private Sub FindMemNamDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Close only a connection this dialog opened itself, so a shared pMemConn stays open for
        ' its owner.
        If pMemConn Is Nothing Then
            pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)
            f_IopenedMemConn = True
        End If
        f_Iqut5 = False
        OKBut.Enabled = False
        FindNamBx.Text = ""
        ' Cleared on load so Cancel hands back an empty result.
        pFndMemNamReslt = ""

    End Sub

    Private Sub FindMemNamDlg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        FindNamBx.Focus()

    End Sub

    ''' <summary>
    ''' Copy the search text first, because ReLoadMemNamRS reads f_FndMemNamInpt and not the box.
    ''' </summary>
    Private Sub FndBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FndBut.Click


        f_FndMemNamInpt = FindNamBx.Text

        f_CurFMName = "" 'In case user searches and name doesn't return empty Grid_FM
        f_SkipMemRSEmpty3 = False
        f_LoadIsDone4 = False 'Hold on setting var_LoadIsDone = true until after initial load
        ReLoadMemNamRS() 'Get initial query ready to attach to. 

        ' Rows(0) only exists when the filter matched at least one member.
        If f_FMrecCnt > 0 Then '5-29-07 prevents exception caused when "when disposing first time grid cell havent been setup yet, so not selection
            Grid_FM.Rows(0).Cells(0).Selected = False 'Must deselect the initial cell. It's selected in load
        End If
        f_LoadIsDone4 = True


    End Sub

    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanBut.Click


        ' Set before Close so any SelectionChanged raised while the form closes is ignored.
        f_Iqut5 = True
        Me.Close()

    End Sub

    Private Sub OKBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBut.Click

        pFndMemNamReslt = f_CurFMName 'Put found member in global var
        f_Iqut5 = True
        Me.Close()

    End Sub

    Private Sub Grid_FM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_FM.DoubleClick

        OKBut.PerformClick()

    End Sub

    Private Sub ScaleGrid_FM()

        Dim i As Integer
        With Grid_FM
            .EnableHeadersVisualStyles = False

            .Height = 207
            .Width = 233

            .ColumnHeadersHeight = 35
            ' Columns total 650 pixels against a 233 pixel grid, so the grid scrolls sideways.
            .Columns(0).Width = 150
            .Columns(1).Width = 200
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            For i = 0 To 4
                .Columns(i).ReadOnly = True
            Next i
            .Columns(0).HeaderText = "Name"
            .Columns(1).HeaderText = "Address"
            .Columns(2).HeaderText = "City"
            .Columns(3).HeaderText = "State"
            .Columns(4).HeaderText = "Member #"

        End With

    End Sub

    Private Sub ReLoadMemNamRS()
        ' Must stay True until the DataSource rebind below is finished.
        f_DoindReload3 = True '<---- Need this to trap for the grid select event fires when DataView is reloaded
        ' Filling into a table left by the last search would add the rows onto it.
        If Not pShowDS.Tables("FMGriData") Is Nothing Then 'By removing table you avoid a condition where table exists and Add() crashes
            pShowDS.Tables.Remove("FMGriData") 'Get rid of data (we encoutered an exception when earlier searches left behind old data
        End If


        f_FM_RS_da = New OleDb.OleDbDataAdapter("SELECT MemNam, MemAdd_1, MemCity, MemState, MemNum FROM Members_tbl ORDER BY MemNam", pMemConn)
        f_FM_RS_da.Fill(pShowDS, "FMGriData")
        f_FM_RS_dv = New DataView(pShowDS.Tables("FMGriData"))
        ' Doubling quotes keeps a name like O'Neil from ending the string. An empty search matches
        ' every member.
        f_FM_RS_dv.RowFilter = "MemNam LIKE '*" & Replace(f_FndMemNamInpt, "'", "''") & "*'" 'Do Jet like filter
        Grid_FM.DataSource = f_FM_RS_dv


        f_FMrecCnt = f_FM_RS_dv.Count
        ScaleGrid_FM()
        If f_FMrecCnt < 1 Then
            OKBut.Enabled = False
        End If

        f_DoindReload3 = False

    End Sub

    Private Sub Grid_FM_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_FM.SelectionChanged

        ' Any other selection turns OK off until a real row is confirmed below.
        If (f_DoindReload3 = True) Or (f_Iqut5 = True) Then 'Trap events caused by refilling grid and clicking Cancel button
            Exit Sub
        Else '<------- Accept click events
            OKBut.Enabled = False
            If f_LoadIsDone4 = True Then '<--------Can't dissable OK but and get Grid_Fm ID until after grid is filled on Load event. Lets SelRowEvnt fire first
                ' RowIndex is -1 when the mouse is over the column headers, so a header click
                ' never picks a member.
                If f_HeaderHit3 > -1 Then
                    ' Cell 4 is MemNum from the SELECT order, so the member number is what gets
                    ' handed back.
                    f_CurFMName = CStr(Grid_FM.SelectedRows(0).Cells(4).Value)
                    OKBut.Enabled = True
                End If
            End If
        End If

    End Sub

    Private Sub Grid_FM_MouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_FM.CellMouseEnter

        f_HeaderHit3 = e.RowIndex

    End Sub

    Private Sub FindMemNamDlg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not pShowDS.Tables("FMGriData") Is Nothing Then 'By removing table you avoid a condition where table exists and Add() crashes

            ''You now must dismantle the source and grid table DV to avoid Grid_FM_MouseEnter event sender error
            pShowDS.Tables.Remove("FMGriData") 'Get rid of data

            f_FM_RS_dv.Dispose()
            f_FM_RS_da.Dispose()

        End If

        ' Close only a connection this dialog opened itself, so a shared pMemConn stays open for
        ' its owner.
        If f_IopenedMemConn Then
            pMemConn.Close() 'Close it
            f_IopenedMemConn = False
        End If

    End Sub

    Private Sub FindNamBx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FindNamBx.KeyPress

        'Must veto the Cr    
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            FndBut.PerformClick()
            e.Handled = True
        End If

    End Sub

End Class
