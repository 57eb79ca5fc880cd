''' <summary>
''' Lets the user pick one finished class whose results are to be printed, and stores that choice in
''' MosRslt2Prnt_tbl. Loading the form builds a grid of 150 numbered labels. It grays out numbers
''' above pTotClassUsed and makes classes marked ClassEnded turquoise and clickable. Clicking a
''' label marks it lime and records its number, and hovering shows the class name. OK replaces the
''' table's contents with a single row holding that number and also copies it to pMosRslt2Print.
''' </summary>
Public Class MosRsltDlg
    ''' <summary>
    ''' Labels in creation order, so index k holds label k+1; selection and setup both rely on that.
    ''' </summary>
    Private LblAray4 As New ArrayList
    ''' <summary>
    ''' Class number of the lime label; 0 means nothing has been chosen yet.
    ''' </summary>
    Private f_ClsSeltd3 As Int32 = 0
    Private f_ClsNamArayM() As String

    Private Sub PayOutSht_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pPrnType = 14
        pMosRslt2Print = 0
        SetStage4()
    End Sub

    Private Sub OKbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKbut.Click
        ' The table is loaded first so the adapter and command builder know its columns; any
        ' existing rows are then deleted so only the new choice remains.
        pTmp_da = New OleDb.OleDbDataAdapter("SELECT * FROM MosRslt2Prnt_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "MosRslt")

        If pShowDS.Tables("MosRslt").Rows.Count > 0 Then P_DelTbleRecs("MosRslt2Prnt_tbl", pShowConn)

        Dim newRow As DataRow
        Dim cb As New OleDb.OleDbCommandBuilder(pTmp_da)
        newRow = pShowDS.Tables("MosRslt").NewRow

        newRow.Item("PrintClassM") = f_ClsSeltd3
        pMosRslt2Print = f_ClsSeltd3

        Try
            pShowDS.Tables("MosRslt").Rows.Add(newRow)
            pTmp_da.Update(pShowDS, "MosRslt")
        Catch pEx As Exception
            MsgBox("Update table with new MOS " & _
                        "Results choice failed;    " & pEx.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        cb.Dispose()
        ' Dropping the table lets the next fill start from an empty DataTable.
        pShowDS.Tables.Remove("MosRslt")
        pTmp_da.Dispose()

        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBut.Click
        XitStuf2()
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Public Sub LabelClickEventProc2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sendr As Label = CType(sender, Label)

        ' Teal marks a class that has not ended, so it cannot be chosen.
        If sendr.BackColor = Color.Teal Then Exit Sub
        If f_ClsSeltd3 > 0 Then
            ' Turns the previous pick back to the ended-class colour.
            LblAray4(f_ClsSeltd3 - 1).BackColor = Color.Turquoise
        End If
        f_ClsSeltd3 = Val(sendr.Name)
        sendr.BackColor = Color.Lime
        OKbut.Enabled = True
    End Sub

    Private Sub SetStage4()
        Dim ClassNumInt, Indxct, StartOfRihtCol As Int32
        Dim newlabl As Label
        Dim lbLocAct, XSpacer, YSpacer, m As Integer
        Dim NewName4 As Label

        XSpacer = 0
        YSpacer = 16
        StartOfRihtCol = 45
        lbLocAct = 1

        ReDim f_ClsNamArayM(pTotClassUsed)
        For m = 1 To 15

            For j = 1 To 10

                newlabl = New Label()
                With newlabl
                    ' X steps 32 per column and Y steps 25 per row, so label 23 (column 3, row 3)
                    ' lands at (80, 95).
                    .Location = New System.Drawing.Point(YSpacer, StartOfRihtCol + XSpacer)
                    .Size = New System.Drawing.Size(27, 17)
                    .Name = lbLocAct.ToString
                    .Text = lbLocAct.ToString
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .BackColor = Color.Teal
                    AddHandler newlabl.Click, AddressOf LabelClickEventProc2
                    AddHandler newlabl.MouseHover, AddressOf LabelHoverEventProcP
                    lbLocAct += 1
                End With
                Me.Controls.Add(newlabl)
                LblAray4.Add(newlabl)
                XSpacer += 25

            Next j
            XSpacer = 0
            StartOfRihtCol = 45
            YSpacer += 32
        Next m

        P_FillArayWithClasNam(f_ClsNamArayM)
        ' Index pTotClassUsed is label pTotClassUsed+1, so only labels 1 to pTotClassUsed stay
        ' enabled.
        For Indxct = pTotClassUsed To (LblAray4.Count - 1)
            NewName4 = LblAray4(Indxct)
            NewName4.Enabled = False
            NewName4.BackColor = Color.LightGray
        Next
        pTmp_da = New OleDb.OleDbDataAdapter("SELECT ClassNo, ClassEnded FROM Class_tbl WHERE ClassEnded = True", pShowConn)
        pTmp_da.Fill(pShowDS, "MosRprn")
        pTmp_dv = New DataView(pShowDS.Tables("MosRprn"))

        For ClassNumInt = 0 To (pTmp_dv.Count - 1)
            ' ClassNo is 1-based while the label list is 0-based.
            Indxct = CInt(pShowDS.Tables("MosRprn").Rows(ClassNumInt).Item("ClassNo") - 1)
            NewName4 = LblAray4(Indxct)
            NewName4.BackColor = Color.Turquoise
            NewName4.Enabled = True
        Next
        pShowDS.Tables.Remove("MosRprn")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
    End Sub

    Private Sub XitStuf2()
        LblAray4.Clear()
    End Sub

    Private Sub LabelHoverEventProcP(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sendr As Label, ClaDesc As String
        sendr = CType(sender, Label)
        ClaDesc = ""
        ' Numbers past the name array's bound get no name; doubling & keeps the label from
        ' treating it as an access-key marker.
        If Val(sendr.Text) <= UBound(f_ClsNamArayM) Then ClaDesc = Replace(f_ClsNamArayM(Val(sendr.Text)), "&", "&&")
        LabDesc.Text = "Class " & sendr.Text & "," & vbNewLine & ClaDesc
    End Sub

    Private Sub MultiClass_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        ' Pointing at the form itself, not at a label, clears the description.
        LabDesc.Text = ""
    End Sub

End Class
