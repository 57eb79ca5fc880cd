''' <summary>
''' Shows two values held in Module1 as a confirmation dialog, keeps OK disabled until Alt is
''' pressed, and reports OK or Cancel through DialogResult.
''' </summary>
Public Class DelMem

    Private Sub DelMem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label5.Text = Module1.pHldMemN_um
        Label6.Text = Module1.pHldMemN_am
        ' OK starts disabled, so Cancel is the only way out until Alt is pressed.
        OKcom.Enabled = False
    End Sub

    Private Sub OKcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKcom.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CanCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanCom.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    Private Sub OKcom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Keys.Menu is the Alt key. This handler is wired to the form's KeyDown event, not the
        ' button's.
        If e.KeyCode = Keys.Menu Then
            OKcom.Enabled = True
            e.Handled = True
        End If
    End Sub
End Class
