''' <summary>
''' Lets the user pick a print option and stores the choice in shared globals, which the caller
''' reads after the dialog closes with OK. Each option button click goes through OptBut_Click, which
''' takes the digits after the first three characters of the control's name and passes them to
''' ParseOptBut. ParseOptBut resets the controls, sets them up for that option and stores the option
''' in pPrnType. For options 3 and 5, picking a number in SelNumBox fills SelNam with the matching
''' names and sets pNumToPrnt; OkBut_Click then writes that number into a one-row table for the
''' print step. f_Mode records which of these two lists is active and decides which column
''' FillSelNumBox and FillSelNam read.
''' </summary>
Public Class PrnOp
    Dim f_Mode As Int32

    ''' <summary>
    ''' When pOnlyMemProf or pOnlyMemAge is set, the form is locked to option 5 or 6 by disabling
    ''' Panel1. Otherwise pPrnType is reset to 69 and no list mode is active until an option is
    ''' clicked.
    ''' </summary>
    Private Sub PrnOp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' pMemConn must be set before ParseOptBut(5) below, because option 5 fills the number list
        ' through this connection.
        pMemConn = P_GetOleDBConn(pBELTADORPath & "BELTADOR ns.org", M)

        ' Cleared so that a number chosen during an earlier showing of the form is not carried
        ' into this one.
        pNumToPrnt = ""
        pMemOnlyRostr = False
        If pOnlyMemProf = True Then
            Label1.Text = "Member Profile Option Only"
            Opt5.Checked = True
            ParseOptBut(5)
            Panel1.Enabled = False
            Label1.Visible = True
        ElseIf pOnlyMemAge = True Then
            Label1.Text = "Age Group Option Only"
            Opt6.Checked = True
            ParseOptBut(6)
            Panel1.Enabled = False
            Label1.Visible = True
        Else
            pPrnType = 69
            pClass2Print = 0
            f_Mode = 0
        End If
        TitShet.Checked = pPrtTtlSht
        ' TitShet stays disabled until option 2 or 4 enables it in ParseOptBut, but its checked
        ' state still mirrors pPrtTtlSht.
        TitShet.Enabled = False

        ShadRows.Checked = pShadeRows

        pMinAge = 1
        pMaxAge = 100
        Text1.Text = pMinAge
        Text2.Text = pMaxAge
        ChkMem.Checked = False
    End Sub

    Private Sub PrnOp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ListsEnabl(False, Color.DarkGray)
        ' The member connection is closed only when it exists and is open.
        If Not pMemConn Is Nothing AndAlso pMemConn.State = ConnectionState.Open Then pMemConn.Close()
    End Sub

    ''' <summary>
    ''' For options 3 and 5, the selected number goes into a hand-off table. The table is loaded,
    ''' P_DelTbleRecs is called on it when it has rows, and a new row is then added and written
    ''' back.
    ''' </summary>
    Private Sub OkBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkBut.Click
        Dim ExRow, MemRow As DataRow
        Dim ExCB, MemCB As OleDb.OleDbCommandBuilder
        Dim ExUpdFail As Boolean = False

        If pPrnType = 3 Then
            pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM Exh2Prnt_tbl", pShowConn)
            pTmp_da.Fill(pShowDS, "Exh2Prnt")
            ' Rows already loaded stay Unchanged in the DataTable, so Update inserts only the new
            ' Added row below.
            If pShowDS.Tables("Exh2Prnt").Rows.Count > 0 Then P_DelTbleRecs("Exh2Prnt_tbl", pShowConn)
            ' The command builder derives the INSERT from the SELECT so that Update can write the
            ' added row.
            ExCB = New OleDb.OleDbCommandBuilder(pTmp_da)
            ExRow = pShowDS.Tables("Exh2Prnt").NewRow()
            ExRow!S_ExhNo = pNumToPrnt
            ExRow!S_ExhNam = SelNam.SelectedItem.ToString
            Try
                pShowDS.Tables("Exh2Prnt").Rows.Add(ExRow)
                pTmp_da.Update(pShowDS, "Exh2Prnt")
            Catch ex As Exception
                MsgBox("Update table with new Exh-to-Print failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                ExUpdFail = True
            End Try
            ExCB.Dispose()
            ' The temporary table is removed from the shared pShowDS so that the next Fill under
            ' the same name starts empty.
            pShowDS.Tables.Remove("Exh2Prnt")
            pTmp_da.Dispose()
            ' If the write failed, the dialog stays open and DialogResult is not set to OK.
            If ExUpdFail Then Exit Sub
        End If
        If pPrnType = 5 Then
            pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM MemPro2Prn_tbl", pMemConn)
            pTmp_da.Fill(pShowDS, "Mem2Prnt")
            ' Same steps as the exhibitor path above, run against the member database.
            If pShowDS.Tables("Mem2Prnt").Rows.Count > 0 Then P_DelTbleRecs("MemPro2Prn_tbl", pMemConn)
            MemCB = New OleDb.OleDbCommandBuilder(pTmp_da)
            MemRow = pShowDS.Tables("Mem2Prnt").NewRow()
            MemRow!MemNumPrn = pNumToPrnt
            Try
                pShowDS.Tables("Mem2Prnt").Rows.Add(MemRow)
                pTmp_da.Update(pShowDS, "Mem2Prnt")
            Catch ex As Exception
                MsgBox("Update table with new MemPro-to-Print failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
                ExUpdFail = True
            End Try
            MemCB.Dispose()
            pShowDS.Tables.Remove("Mem2Prnt")
            pTmp_da.Dispose()
            If ExUpdFail Then Exit Sub
        End If

        If pPrnType = 6 Or pPrnType = 17 Then
            ' Age bounds are copied only when both boxes hold numbers whose magnitude is below
            ' Integer.MaxValue. For example, "12" and "abc" leave both bounds at 1 and 100 from
            ' load, with no message.
            If IsNumeric(Text1.Text) AndAlso IsNumeric(Text2.Text) AndAlso Math.Abs(CDbl(Text1.Text)) < Integer.MaxValue AndAlso Math.Abs(CDbl(Text2.Text)) < Integer.MaxValue Then
                pMinAge = Text1.Text
                pMaxAge = Text2.Text
            End If
        End If
        ' Options 9 and 13 both clear pDelExhNum before returning OK.
        If pPrnType = 9 Then pDelExhNum = ""

        If pPrnType = 13 Then pDelExhNum = ""

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CanBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CanBut.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' First returns every control to a neutral state, then enables only what the chosen option
    ''' needs. pPrnType is assigned last, so it matches the option just parsed, including options
    ''' that need no extra setup.
    ''' </summary>
    Private Sub ParseOptBut(ByVal WhchOpt As Integer)

        OkBut.Enabled = True
        Label2.Visible = False
        Label5.Text = ""
        ListsEnabl(False, Color.DarkGray)
        ChkMem.Enabled = False
        SelNam.Visible = True
        Label3.Visible = False
        Text1.Visible = False
        Text2.Visible = False
        TitShet.Enabled = False

        Select Case WhchOpt
            Case 1
                ' Label2 is shown when AllClosed returns False, which happens when some class has
                ' not ended or when the query failed.
                Label2.Visible = Not AllClosed()
            Case 2
                TitShet.Enabled = True
            Case 3
                Label5.Text = "Exhibitor Name"
                ListsEnabl(True, Color.OldLace)
                ' f_Mode is set before FillSelNumBox runs, because that method reads it to choose
                ' the column.
                f_Mode = 1
                If pExhNumSort = True Then
                    ' Sorting on STR(LEN(x)) + x orders numbers by length first. For example, "9"
                    ' keys as " 19" and "10" as " 210", so "9" sorts first.
                    FillSelNumBox(pShowConn, "SELECT * FROM DistcntEntries_Q ORDER BY STR(LEN(ShowExhNo)) + ShowExhNo")
                Else
                    FillSelNumBox(pShowConn, "SELECT DISTINCT ShowExhNo FROM Entries_tbl")
                End If
                SelNumBox.Text = ""
                SelNumBox.Focus()
                ' OK stays disabled until SelNumBox_SelectedIndexChanged enables it after a number
                ' is picked.
                OkBut.Enabled = False
            Case 4
                TitShet.Enabled = True
            Case 5
                Label5.Text = "Member Name"
                ListsEnabl(True, Color.OldLace)
                f_Mode = 2
                If pExhNumSort = True Then
                    FillSelNumBox(pMemConn, "SELECT MemNum FROM Members_tbl ORDER BY STR(LEN(MemNum)) + MemNum")
                Else
                    FillSelNumBox(pMemConn, "SELECT MemNum FROM Members_tbl ORDER BY MemNum")
                End If
                SelNumBox.Text = ""
                SelNumBox.Focus()
                OkBut.Enabled = False
            Case 6
                SelNam.Visible = False
                Label5.Text = "Enter Age Span"
                Label3.Visible = True
                Text1.Visible = True
                Text2.Visible = True
            Case 7
                ChkMem.Enabled = True
            Case 8
            Case 9
            Case 10
            Case 11
            Case 12
            Case 13
            Case 14
            Case 15
            Case 16
            Case 17

        End Select
        pPrnType = WhchOpt
    End Sub

    Private Sub SelNumBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelNumBox.SelectedIndexChanged
        ' The index is -1 when the list was cleared or when the typed text matches no item.
        If SelNumBox.SelectedIndex < 0 Then Exit Sub
        Select Case f_Mode
            Case 1
                pNumToPrnt = SelNumBox.SelectedItem.ToString
                ' Quotes in the number are doubled so the value stays inside the SQL string
                ' literal; for example, O'N becomes O''N.
                FillSelNam(pShowConn, "SELECT DISTINCT ShowExhNam FROM Entries_tbl WHERE ShowExhNo = '" & Replace(pNumToPrnt, "'", "''") & "'")
            Case 2
                pNumToPrnt = SelNumBox.SelectedItem.ToString
                FillSelNam(pMemConn, "SELECT MemNam FROM Members_tbl WHERE MemNum = '" & Replace(pNumToPrnt, "'", "''") & "'")
        End Select
        OkBut.Enabled = True
    End Sub

    Private Sub SelNumBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelNumBox.TextChanged
        ' Typing in the combo box invalidates the previous pick, so OK and the name list are reset
        ' until an item is selected again.
        OkBut.Enabled = False
        SelNam.Items.Clear()
    End Sub

    ''' <summary>
    ''' Fills a temporary DataSet from the query and copies one column per row into SelNumBox. The
    ''' column is ShowExhNo when f_Mode is 1 and MemNum otherwise, so the SQL must return that
    ''' column.
    ''' </summary>
    Private Sub FillSelNumBox(ByVal ConnStr As OleDb.OleDbConnection, ByVal ListSql As String)

        Dim NumDS = New DataSet
        SelNumBox.Items.Clear()
        Try
            Dim Num_da = New OleDb.OleDbDataAdapter(ListSql, ConnStr)
            Num_da.Fill(NumDS)
            Num_da.Dispose()
            Dim i As Int32
            Dim Rws As Int32 = NumDS.Tables(0).Rows.Count
            If Rws > 0 Then
                With NumDS
                    For i = 0 To Rws - 1
                        If f_Mode = 1 Then
                            SelNumBox.Items.Add(.Tables(0).Rows(i)("ShowExhNo"))
                        Else
                            SelNumBox.Items.Add(.Tables(0).Rows(i)("MemNum"))
                        End If
                    Next
                End With
            End If
        Catch ex As Exception
            ' f_Mode is included in the message because it decides which query and column were in
            ' use.
            MsgBox("Fill Selected Number failed (f_Mode =" & f_Mode & ") " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        Finally
            NumDS.Clear()
            NumDS.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Works like FillSelNumBox but fills SelNam from ShowExhNam or MemNam.
    ''' </summary>
    Private Sub FillSelNam(ByVal ConnStr As OleDb.OleDbConnection, ByVal ListSql As String)

        Dim NamDS = New DataSet
        SelNam.Items.Clear()
        Try
            Dim Nam_da = New OleDb.OleDbDataAdapter(ListSql, ConnStr)
            Nam_da.Fill(NamDS)
            Nam_da.Dispose()
            Dim i As Int32
            Dim Rws As Int32 = NamDS.Tables(0).Rows.Count
            If Rws > 0 Then
                With NamDS
                    For i = 0 To Rws - 1
                        If f_Mode = 1 Then
                            SelNam.Items.Add(.Tables(0).Rows(i)("ShowExhNam"))
                        Else
                            SelNam.Items.Add(.Tables(0).Rows(i)("MemNam"))
                        End If
                    Next
                End With
            End If
        Catch ex As Exception
            MsgBox("Fill Selected Name failed (f_Mode =" & f_Mode & ") " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        Finally
            NamDS.Clear()
            NamDS.Dispose()
            ' The finally block re-enables SelNam even after a failure.
            SelNam.Enabled = True
            ' The first name is preselected so that OkBut_Click can read SelNam.SelectedItem for
            ' option 3 without another click.
            If SelNam.Items.Count > 0 Then SelNam.SelectedIndex = 0
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when no class numbered up to pTotClassUsed has ClassEnded false. For
    ''' example, with pTotClassUsed at 12 the filter is ClassNo &lt; 13. A failed query shows a
    ''' message and returns False.
    ''' </summary>
    Private Function AllClosed() As Boolean
        Dim Rws As Int32
        AllClosed = False
        Dim TestDS = New DataSet
        ' SelNam is emptied as a side effect of this check.
        SelNam.Items.Clear()
        Try
            Dim Test_da = New OleDb.OleDbDataAdapter("SELECT ClassEnded, ClassNo FROM Class_tbl WHERE ClassEnded = FALSE AND ClassNo < " & pTotClassUsed + 1, pShowConn)
            Test_da.Fill(TestDS)
            Test_da.Dispose()
            Rws = TestDS.Tables(0).Rows.Count
            If Rws = 0 Then AllClosed = True
        Catch ex As Exception
            MsgBox("Testing for class Ended failed;  " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        Finally
            TestDS.Clear()
            TestDS.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Sets both lists together: their items are cleared and they share one enabled state and one
    ''' background colour.
    ''' </summary>
    Private Sub ListsEnabl(ByVal Val As Boolean, ByVal BGC As Color)
        With SelNumBox
            .Items.Clear()
            .Enabled = Val
            .BackColor = BGC
        End With
        With SelNam
            .Items.Clear()
            .Enabled = Val
            .BackColor = BGC
        End With
    End Sub

    Private Sub TitShet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitShet.Click
        pPrtTtlSht = TitShet.Checked
    End Sub

    Private Sub ShadRows_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShadRows.Click
        pShadeRows = ShadRows.Checked
    End Sub

    Private Sub ChkMem_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkMem.CheckedChanged
        ' pMemOnlyRostr follows the check box and is reset to False on each load.
        pMemOnlyRostr = ChkMem.Checked
    End Sub

    Private Sub OptBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt1.Click, Opt2.Click, Opt3.Click, Opt4.Click, Opt5.Click, Opt6.Click, Opt7.Click, Opt8.Click, Opt9.Click, Opt11.Click, Opt12.Click, Opt13.Click, Opt14.Click, Opt16.Click, Opt17.Click
        ' The digits after "Opt" give the option number. For a sender named "Opt12", Mid starts at
        ' position 4 and takes 2 characters, giving "12".
        Dim OptTxt As String = Mid(sender.name, 4, Len(sender.name) - 3)
        Dim ButTxt As Int32 = CInt(OptTxt)
        ParseOptBut(ButTxt)
    End Sub


End Class
