''' <summary>
''' Resets membership data in the shared MemDetail table according to three check boxes, then saves
''' it through pMemDetail_da. Loading clears every box, and changing any box disables OK until Alt
''' is pressed with at least one box checked. Check2 and Check3 cannot both be checked. Cancel
''' closes with a Cancel result.
''' </summary>
Public Class ResetFrm

    Private Sub ResetFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Check1.Checked = False
        Check2.Checked = False
        Check3.Checked = False

    End Sub

    Private Sub CanCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanCom.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OKcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKcom.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim nDx As Integer
        Dim dTot As Double
        ' The builder gives pMemDetail_da update commands for the Update call below, and is
        ' disposed once that call has finished.
        Dim obldr As New OleDb.OleDbCommandBuilder(pMemDetail_da)
        ' The loop count comes from pTmp_dv, but rows are taken from MemDetail by position, so the
        ' first that many table rows are changed.
        For nDx = 0 To pTmp_dv.Count - 1
            With pShowDS.Tables("MemDetail").Rows(nDx)
                If Check1.Checked Then .Item("MemPoints") = 0
                ' Example with a fee of 25 and a balance of 40: Check3 gives 65, Check2 gives 25,
                ' and neither leaves the balance at 40.
                If Check2.Checked Then dTot = 0 Else dTot = .Item("MemFeeBal")
                If Check3.Checked Or Check2.Checked Then .Item("MemFeeBal") = dTot + pOrgMemFee
            End With
        Next
        Try
            pMemDetail_da.Update(pShowDS, "MemDetail")
        Catch ex As Exception
            ' On failure the error is shown and the form still closes.
            MsgBox("Reset Membership data failed;    " & ex.Message, MsgBoxStyle.Critical, "Horse Show Assistant")
        End Try
        obldr.Dispose()
        Windows.Forms.Cursor.Current = Cursors.Default
        Me.Close()
    End Sub

    Private Sub OKcom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Menu Then 'if  ALT  key is pressed
            OKcom.Enabled = Check1.Checked Or Check2.Checked Or Check3.Checked
        End If
    End Sub

    Private Sub CheckAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged, Check2.CheckedChanged, Check3.CheckedChanged
        Dim ckb As CheckBox = CType(sender, CheckBox)
        ' OK stays disabled after any change until the Alt handler enables it again.
        OKcom.Enabled = False
        Select Case ckb.Name
            Case "Check2"
                If ckb.Checked Then Check3.Checked = False
            Case "Check3"
                If ckb.Checked Then Check2.Checked = False
        End Select

    End Sub
End Class
