''' <summary>
''' Lets the user pick one class number from a grid of 150 labels and prints a score sheet for it.
''' SetStage2 builds the grid and enables only classes that have rows in Entries_tbl. Clicking a
''' label stores its number in f_ClsSeltd and enables OK, which passes that number to PrnScrShet.
''' Hovering shows the class name from f_ClsNamArayS. Load copies the shared print settings into the
''' controls, and the checkbox handlers and XitStuf write them back.
''' </summary>
Public Class ScoreSht
    Private LblAray2 As New System.Collections.ArrayList
    Private f_ClsSeltd As Integer = 0
    Private f_ClsNamArayS() As String
    Private Sub ScoreSht_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pPrnType = 0
        pClass2Print = 0
        Me.SkpPP.Checked = CBool(Val(pScorSkipPP))
        Me.CopBox.Enabled = pScorSkipPP
        Me.CopBox.Text = pNumScrCopes
        Me.LstClsLbl.Text = "---"
        Me.HidNamCB.Checked = pHideNamScorDht
        If pLstClsPrtd > 0 Then Me.LstClsLbl.Text = pLstClsPrtd
        SetStage2()
    End Sub
    Private Sub OKbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKbut.Click
        PrnScrShet(f_ClsSeltd)
        XitStuf()
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub CanBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoneBut.Click
        XitStuf()
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Public Sub LabelClickEventProc(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Lab2Chg As Label = sender
        ' Labels sit in LblAray2 in creation order, so class n is at index n-1. Disabled labels
        ' raise no Click, so only enabled classes can be selected.
        If f_ClsSeltd > 0 Then LblAray2(f_ClsSeltd - 1).BackColor = Color.LightBlue
        ' The label's Name holds its class number as text.
        f_ClsSeltd = CInt(Val(Lab2Chg.Name))
        Lab2Chg.BackColor = Color.MediumSpringGreen
        Me.OKbut.Enabled = True
    End Sub
    Private Sub SetStage2()
        Dim x, y, i, k, m As Integer
        Dim C0, PREVC As Integer
        C0 = 0
        PREVC = 16
        Dim starty As Integer = 45
        Dim Dislbl As Label
        i = 1
        ' The array is indexed by class number, which is what the hover handler looks up.
        ReDim f_ClsNamArayS(pTotClassUsed)
        For y = 1 To 15
            For x = 1 To 10
                Dislbl = New Label
                With Dislbl
                    .Location = New Point(PREVC, starty + C0)
                    .Size = New Size(27, 17)
                    .Name = i.ToString
                    .Text = i.ToString()
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .BackColor = Color.SlateBlue
                    .Enabled = False
                    AddHandler .Click, AddressOf LabelClickEventProc
                    AddHandler .MouseHover, AddressOf LabelHoverEventProcP
                End With
                i += 1
                Me.Controls.Add(Dislbl)
                LblAray2.Add(Dislbl)
                ' Each column holds 10 labels, 25 pixels apart, and each new column moves 32
                ' pixels right. For example, label 23 lands in the third column, third row, at
                ' (80, 95).
                C0 += 25
            Next
            C0 = 0
            starty = 45
            PREVC += 32
        Next
        Call P_FillArayWithClasNam(f_ClsNamArayS)
        ' This greys out the numbers beyond the classes in use. The loop below runs afterwards, so
        ' it still enables any of these numbers that has entries.
        For k = pTotClassUsed To LblAray2.Count - 1
            Dislbl = LblAray2(k)
            Dislbl.Enabled = False
            Dislbl.BackColor = Color.LightGray
        Next k
        pTmp_da = New OleDb.OleDbDataAdapter("SELECT DISTINCT ClassNo FROM Entries_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "ScorPrn1")
        pTmp_dv = New DataView(pShowDS.Tables("ScorPrn1"))
        For m = 0 To pTmp_dv.Count - 1
            i = (pShowDS.Tables("ScorPrn1").Rows(m).Item("ClassNo")) - 1
            Dislbl = LblAray2(i)
            Dislbl.BackColor = Color.LightBlue
            Dislbl.Enabled = True
        Next m
        ' The table is removed so that a later load fills a fresh "ScorPrn1" table.
        pShowDS.Tables.Remove("ScorPrn1")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
    End Sub
    Private Sub SkpPP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkpPP.CheckedChanged
        pScorSkipPP = SkpPP.Checked
        Me.CopBox.Enabled = pScorSkipPP
    End Sub
    Private Sub XitStuf()
        Call LblAray2.Clear()
        ' The copy count is stored only if the text is numeric. A negative count is made positive,
        ' so "-3" becomes 3; otherwise the old value is kept.
        If IsNumeric(Me.CopBox.Text) AndAlso Math.Abs(CDbl(Me.CopBox.Text)) < Integer.MaxValue Then pNumScrCopes = CInt(Math.Abs(Val(Me.CopBox.Text)))
    End Sub
    Private Sub LabelHoverEventProcP(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Lab2Chg As Label = sender
        Dim i As Integer
        Dim Cleaned As String
        i = Val(Lab2Chg.Text)
        ' The ampersand is doubled so the label shows it literally rather than treating it as a
        ' mnemonic.
        Cleaned = Replace(f_ClsNamArayS(i), "&", "&&")
        Me.LabDesc.Text = "Class " & Lab2Chg.Text & "," & vbCrLf & Cleaned
    End Sub
    Private Sub MultiClass_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.LabDesc.Text = ""
    End Sub
    Private Sub HidNamCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HidNamCB.CheckedChanged
        pHideNamScorDht = Me.HidNamCB.Checked
    End Sub
End Class
