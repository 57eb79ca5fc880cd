''' <summary>
''' Asks the age span for the Member High Points report (pMinAge to pMaxAge, both included).
''' </summary>
Public Class AgeDlg

    Private Sub AgeDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts from the span used last.
        Text1.Text = pMinAge
        Text2.Text = pMaxAge
        Text1.Select()
    End Sub

    Private Sub OkBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBut.Click
        ' Both ages must be numbers, since they go into the report's SQL text as they are.
        If Not (IsNumeric(Text1.Text) AndAlso IsNumeric(Text2.Text) AndAlso Math.Abs(CDbl(Text1.Text)) < Integer.MaxValue AndAlso Math.Abs(CDbl(Text2.Text)) < Integer.MaxValue) Then
            MsgBox("Enter the age span as two numbers", MsgBoxStyle.Information, "Horse Show Assistant")
            Exit Sub
        End If
        pMinAge = CInt(Math.Abs(Val(Text1.Text)))
        pMaxAge = CInt(Math.Abs(Val(Text2.Text)))
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanBut.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
