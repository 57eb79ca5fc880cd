' Lets the user list, add and delete the horses of the member currently shown on MemForm, using a
' grid bound to the shared dataset table HrsGriData. Each add and delete goes to the database and
' is followed by ReLoadHorsRS, which rebuilds the table, the view and the grid. The current horse
' is kept in f_CurHrsName and is set either by a reload or by a user selection in the grid. The
' flags f_DoingAdd, f_DoindReload2, f_Iqut4 and f_LoadIsDone3 stop selection events from changing
' that horse while the form loads, reloads, adds or closes.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient

Public Class EditHorses

    Private f_Fname As String               ' form name 
    Private f_LastCOL As Long               ' last column  selected in DATAGRID
    Private f_LastROW As Long               ' last row  selected in DATAGRID
    Private f_CurMemNbr As String
    Private f_CurMemNam As String
    Private f_CurHrsName As String
    Private f_rsMT As Boolean               ' is recordset empty?

    Private f_HrecCnt As Integer            'Current number of records
    Private f_Hrs_RS_da As OleDbDataAdapter ' for DB Database Refresh
    Private f_Hrs_RS_dv As DataView         ' dataview

    ''' <summary>
    ''' Set True by Activated; grid selection events are ignored until the form has been shown.
    ''' </summary>
    Private f_LoadIsDone3 As Boolean
    ''' <summary>
    ''' Row index of the last grid cell the mouse entered; -1 means the column header row.
    ''' </summary>
    Private f_HeaderHit2 As Integer
    Private f_DoingAdd As Boolean
    Private f_Udtpending2 As Boolean
    Private f_DoindReload2 As Boolean
    Private f_Iqut4 As Boolean
    ''' <summary>
    ''' Stays True after the Delete button has been enabled, so it is enabled only once until the
    ''' list becomes empty again.
    ''' </summary>
    Private f_SkipMemRSEmpty2 As Boolean

    Private Sub EditHorses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        f_CurHrsName = ""
        '
        f_Iqut4 = False
        f_SkipMemRSEmpty2 = False
        f_LoadIsDone3 = False
        '
        f_CurMemNbr = MemForm.Tm.Text
        f_CurMemNam = MemForm.Tn.Text
        '
        Mnum.Text = f_CurMemNbr
        Mname.Text = f_CurMemNam
        '
        ReLoadHorsRS()
        '
    End Sub

    Private Sub EditHorsesForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        f_LoadIsDone3 = True
    End Sub

    Private Sub DonButt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonButt.Click
        ' Setting this first makes the selection events raised while the form closes leave
        ' f_CurHrsName alone.
        f_Iqut4 = True
        Me.Close()
    End Sub

    Private Sub ScaleGrid_H()

        With Grid_H
            .EnableHeadersVisualStyles = False
            .Height = 147
            .Width = 233
            .ColumnHeadersHeight = 35

            .Columns(0).Visible = False
            ' With 6 or more horses the name column is made 16 pixels narrower; with fewer it is
            ' 230 wide.
            If f_HrecCnt < 6 Then
                .Columns(1).Width = 230
            Else
                .Columns(1).Width = 214
            End If

            ' Column 1 holds the horse name that the selection code reads into f_CurHrsName.
            .Columns(1).ReadOnly = True
            .Columns(1).HeaderText = "Horse Name"
            .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

        End With

    End Sub

    Private Sub AddNew3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNew3.Click
        f_DoingAdd = True
        Dim NewHorsename As String
        NewHorsename = InputBox("Enter new horse name  (30 Chars)", "Horse Show Assistant")
        ' An empty entry, including a cancelled InputBox, adds nothing but still clears the filter
        ' below.
        If NewHorsename = "" Then
        Else
            NewHorsename = P_RemQuots(NewHorsename)
            ' Keeps at most the first 30 characters, so a 35-character name is stored as its first
            ' 30.
            NewHorsename = Mid(NewHorsename, 1, 30)
            'look through listing to be sure of no duplicates
            With f_Hrs_RS_dv
                ' The filter narrows the view to this member's rows with the same name; a Count of
                ' 0 means no duplicate.
                .RowFilter = "MemNumH = '" & f_CurMemNbr & "' And " & _
                    "MemHNam = '" & NewHorsename & "'"
            End With
            '
            If f_Hrs_RS_dv.Count = 0 Then
                'OK add it
                Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(f_Hrs_RS_da)

                ' The builder, tied to the adapter's SELECT, supplies the insert command that
                ' Update uses to send the new row.
                Dim newHr3row As DataRow
                newHr3row = pShowDS.Tables("HrsGriData").NewRow
                With newHr3row
                    .Item("MemNumH") = f_CurMemNbr
                    .Item("MemHNam") = NewHorsename
                End With
                '
                Try
                    pShowDS.Tables("HrsGriData").Rows.Add(newHr3row)
                    f_Hrs_RS_da.Update(pShowDS, "HrsGriData")
                Catch excepHD As Exception
                    MsgBox("Update database with new Horse failed;  " & excepHD.Message, _
                     vbCritical, "Horse Show Assistant")
                End Try
                '
                builder.Dispose()
                '
                ReLoadHorsRS()
                '
            Else
                MsgBox("Duplicate horse name... aborting  ", vbExclamation, "Horse Show Assistant")
                '
            End If

        End If
        ' The filter is cleared on every path, so the bound grid shows all the member's horses
        ' again.
        f_Hrs_RS_dv.RowFilter = ""
        f_DoingAdd = False
    End Sub

    Private Sub Delete3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete3.Click
        Dim response As Integer

        ' Deletes whichever horse was last held in f_CurHrsName, whether it came from a reload or
        ' a grid click.
        response = MsgBox("Delete horse named " & f_CurHrsName & " from member no. " & f_CurMemNbr & " ? ", vbQuestion + vbYesNo + vbCritical, "Horse Show Assistant")
        If response = vbYes Then    ' User chose Yes.
            Dim udelHorSQLstmt As String
            udelHorSQLstmt = "DELETE FROM Horses_tbl WHERE MemNumH=? AND MemHNam=?"
            Dim deletecommand As OleDbCommand = New OleDbCommand(udelHorSQLstmt, pMemConn)
            ' OleDb binds "?" parameters by position, so the member number must be added before
            ' the horse name.
            deletecommand.Parameters.AddWithValue("?", f_CurMemNbr)
            deletecommand.Parameters.AddWithValue("?", f_CurHrsName)
            f_Hrs_RS_da.DeleteCommand = deletecommand
            '
            Try
                deletecommand.ExecuteNonQuery()
            Catch excepHL As Exception
                MsgBox("Delete Horse failed;  " & excepHL.Message, vbCritical, "Horse Show Assistant")
            End Try
        End If
        '
        ReLoadHorsRS()
        '
    End Sub

    Private Sub ReLoadHorsRS()
        'this is a complete reload of the dataset and grid
        'the adapter only selects the current member's horses
        '
        f_DoindReload2 = True
        '
        If Not (pShowDS.Tables("HrsGriData")) Is Nothing Then
            ' The old table is removed so that Fill builds a fresh one instead of adding rows to
            ' the existing table.
            pShowDS.Tables.Remove("HrsGriData")
        End If
        '
        f_Hrs_RS_da = New OleDbDataAdapter("SELECT * FROM Horses_tbl " & _
            "WHERE MemNumH = ?", _
            pMemConn)
        f_Hrs_RS_da.SelectCommand.Parameters.AddWithValue("?", f_CurMemNbr)
        '
        ' fill DS with DA data
        f_Hrs_RS_da.Fill(pShowDS, "HrsGriData")
        '
        'Create  new dataview 
        f_Hrs_RS_dv = New DataView(pShowDS.Tables("HrsGriData"))
        Grid_H.DataSource = f_Hrs_RS_dv
        f_HrecCnt = (f_Hrs_RS_dv.Count)
        Hcnt.Text = CStr(f_HrecCnt)
        '
        Call ScaleGrid_H()
        '
        If f_HrecCnt < 1 Then
            ' Resetting the flag lets HorRSEmpty_YN enable Delete again on the next reload that
            ' finds horses.
            f_SkipMemRSEmpty2 = False
            'this disables the delete button
            HorRSEmpty_YN(True)
        Else
            HorRSEmpty_YN(False)
            ' With no current horse the first row is selected; otherwise the grid's existing
            ' selection is read below.
            If f_CurHrsName = "" Then
                Grid_H.Rows(0).Selected = True
            End If
            '
            'Force pickup of selected line  ( first pass ) 
            f_CurHrsName = Grid_H.SelectedRows(0).Cells(1).Value

            ' The reload flag is cleared here, after the current horse has been read, so the
            ' selection events raised during the rebuild are ignored.
            f_DoindReload2 = False
        End If
        '
    End Sub

    Private Sub Grid_H_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid_H.SelectionChanged
        ' Selection changes caused by code rather than by the user, during an add, a reload or
        ' closing, are ignored.
        If f_DoingAdd Or f_DoindReload2 Or f_Iqut4 Then
        Else
            If f_LoadIsDone3 Then
                ' f_HeaderHit2 holds the row index of the last cell the mouse entered. A value of
                ' -1 is the column header row, so clicking a header does not change the current
                ' horse. Mono also raises this while no row is selected.
                If f_HeaderHit2 > -1 AndAlso Grid_H.SelectedRows.Count > 0 Then
                    f_CurHrsName = Grid_H.SelectedRows(0).Cells(1).Value
                End If

            End If
        End If

    End Sub

    Private Sub Grid_H_MouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_H.CellMouseEnter
        ' Lets SelectionChanged tell a click on the header row from a click on a data row.
        f_HeaderHit2 = e.RowIndex
    End Sub

    Private Sub HorRSEmpty_YN(ByVal Val As Boolean)
        'So if Val/param is true we are trying to set the empty state
        '
        Select Case Val
            Case True
                'we are now empty
                Delete3.Enabled = False

            ' Delete is enabled only on the first non-empty call after an empty one. For example,
            ' load with horses enables it, an empty list disables it, and the next non-empty
            ' reload enables it again.
            Case False
                'not empty 
                If f_SkipMemRSEmpty2 = False Then
                    Delete3.Enabled = True
                    f_SkipMemRSEmpty2 = True
                End If

        End Select

    End Sub

End Class
