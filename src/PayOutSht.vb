' Lets the user pick the one class whose payout sheet should print, from a 15-by-10 grid of
' numbered labels built at load. Load copies print settings from shared globals, builds the grid,
' greys labels past the number of classes used, then colours and enables those whose numbers
' appear in PayOut_tbl. Clicking a label records its number and enables OK. OK replaces the
' contents of Cls2PayOut_tbl with that number and sets pPayout2Print. Both exit buttons save the
' copy count and clear the label list.
Imports System.Data
Imports System.Data.OleDb
Imports System
Public Class PayOutSht
    Private LblAray3 As New ArrayList
    ''' <summary>
    ''' Selected class number, where 0 means none yet; its label sits at LblAray3 index number minus
    ''' one.
    ''' </summary>
    Private f_ClsSeltd2 As Integer = 0
    ''' <summary>
    ''' Class names indexed by class number, sized 0 to pTotClassUsed, read by the hover handler.
    ''' </summary>
    Private f_ClsNamArayP() As String
    Private Sub PayOutSht_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pPrnType = 9
        pPayout2Print = 0
        SkpPP2.Checked = Val(pPaySkipPP)
        CopBox2.Enabled = pPaySkipPP
        CopBox2.Text = pNumPayCopes
        LstPayLbl.Text = "---"
        ' Shows the last printed payout only when it is positive, otherwise keeps "---".
        If pLstPayPrtd > 0 Then
            LstPayLbl.Text = pLstPayPrtd
        End If
        SetStage3()
    End Sub

    Private Sub OKbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKbut.Click
        Dim f_cb As OleDbCommandBuilder
        Dim f_dRow As DataRow
        pTmp_da = New OleDbDataAdapter("SELECT * FROM Cls2PayOut_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "PayPrn")
        ' The database table is emptied so only the new selection remains; the filled rows stay
        ' unchanged in the DataSet, so Update inserts just the added row.
        If pShowDS.Tables("PayPrn").Rows.Count > 0 Then
            P_DelTbleRecs("Cls2PayOut_tbl", pShowConn)
        End If
        ' Generates the INSERT command from the SELECT so Update can write the new row.
        f_cb = New OleDbCommandBuilder(pTmp_da)
        f_dRow = pShowDS.Tables("PayPrn").NewRow
        f_dRow.Item("PrintClassPY") = f_ClsSeltd2
        pPayout2Print = f_ClsSeltd2
        Try
            pShowDS.Tables("PayPrn").Rows.Add(f_dRow)
            pTmp_da.Update(pShowDS, "PayPrn")
        Catch excpt As Exception
            MsgBox("Update table with new payout sheet failed;    " & excpt.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Horse Show Assistant")
        End Try
        f_cb.Dispose()
        ' Dropping the table lets the next OK refill "PayPrn" from scratch.
        pShowDS.Tables.Remove("PayPrn")
        pTmp_da.Dispose()

        XitStuf2()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBut.Click
        XitStuf2()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Sub LabelClickEventProc2(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f_ClkdLbl As Label = CType(sender, Label)
        ' Restores the previous selection to plum; for example, class 12 is LblAray3(11).
        If f_ClsSeltd2 > 0 Then
            LblAray3(f_ClsSeltd2 - 1).BackColor = Color.Plum
        End If
        ' Each label's Name holds its number as text.
        f_ClsSeltd2 = Val(f_ClkdLbl.Name)
        f_ClkdLbl.BackColor = Color.MediumSpringGreen
        OKbut.Enabled = True
    End Sub
    Private Sub SetStage3()
        Dim f_Lop1 As Integer
        Dim f_Lop2 As Integer
        Dim f_DtSetT As Integer
        Dim f_Rows As Integer
        Dim f_Cols As Integer
        Dim f_Gapper As Integer = 0
        Dim f_Margin As Integer = 16
        Dim f_Toppy As Integer = 45
        Dim f_NewCtrl As Label
        Dim f_Lbl As Label
        f_DtSetT = 1
        ReDim f_ClsNamArayP(pTotClassUsed)
        ' Column-major layout: numbers run down each column of 10 at 25px steps, and columns sit
        ' 32px apart, so label 11 starts column two at x=48, y=45.
        For f_Cols = 1 To 15
            For f_Rows = 1 To 10
                f_NewCtrl = New Label
                With f_NewCtrl
                    .Location = New System.Drawing.Point(f_Margin, f_Toppy + f_Gapper)
                    .Size = New System.Drawing.Size(27, 17)
                    .Name = f_DtSetT.ToString
                    .Text = f_DtSetT.ToString
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .BackColor = Color.DarkMagenta
                    .Enabled = False
                    AddHandler .Click, AddressOf LabelClickEventProc2
                    AddHandler .MouseHover, AddressOf LabelHoverEventProcP
                    f_DtSetT = f_DtSetT + 1
                End With
                Me.Controls.Add(f_NewCtrl)
                LblAray3.Add(f_NewCtrl)
                f_Gapper = f_Gapper + 25

            Next
            f_Gapper = 0
            f_Toppy = 45
            f_Margin = f_Margin + 32
        Next
        P_FillArayWithClasNam(f_ClsNamArayP)
        ' Indices from pTotClassUsed onward are numbers above the classes used; with 40 classes,
        ' labels 41 to 150 turn grey.
        For f_Lop2 = pTotClassUsed To LblAray3.Count - 1
            f_Lbl = CType(LblAray3.Item(f_Lop2), Label)
            f_Lbl.Enabled = False
            f_Lbl.BackColor = Color.LightGray
        Next
        pTmp_da = New OleDbDataAdapter("SELECT DISTINCT PYClassNo FROM PayOut_tbl", pShowConn)
        pTmp_da.Fill(pShowDS, "PayPrn1")
        pTmp_dv = New DataView(pShowDS.Tables("PayPrn1"))
        For f_Lop1 = 0 To pTmp_dv.Count - 1

            ' Assumes each PYClassNo lies between 1 and 150, since it is turned into a list index.
            f_DtSetT = pShowDS.Tables("PayPrn1").Rows(f_Lop1).Item("PYClassNo") - 1
            f_Lbl = CType(LblAray3.Item(f_DtSetT), Label)
            f_Lbl.BackColor = Color.Plum
            f_Lbl.Enabled = True
        Next
        pShowDS.Tables.Remove("PayPrn1")
        pTmp_dv.Dispose()
        pTmp_da.Dispose()
    End Sub

    Private Sub SkpPP2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkpPP2.CheckedChanged
        pPaySkipPP = SkpPP2.Checked
        CopBox2.Enabled = pPaySkipPP
    End Sub
    Private Sub XitStuf2()
        LblAray3.Clear()
        ' Only numeric text below Integer.MaxValue in size replaces the copy count, stored as its
        ' absolute value; other text keeps the previous count.
        If IsNumeric(CopBox2.Text) AndAlso Math.Abs(CDbl(CopBox2.Text)) < Integer.MaxValue Then
            pNumPayCopes = Math.Abs(Val(CopBox2.Text))
        End If

    End Sub
    Private Sub LabelHoverEventProcP(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f_ClkdLbl As Label = CType(sender, Label)
        Dim f_Descript As String
        f_Descript = ""
        ' Numbers beyond the name array show no description; "&" is doubled so the label displays
        ' it instead of treating it as a mnemonic marker.
        If Val(f_ClkdLbl.Text) <= UBound(f_ClsNamArayP) Then
            f_Descript = Replace(f_ClsNamArayP(Val(f_ClkdLbl.Text)), "&", "&&")
        End If
        LabDesc.Text = "Class " & f_ClkdLbl.Text & "," & vbNewLine & f_Descript
    End Sub
    ''' <summary>
    ''' Hovering the bare form clears the class description.
    ''' </summary>
    Private Sub MultiClass_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        LabDesc.Text = ""
    End Sub

End Class
