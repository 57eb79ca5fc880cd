''' <summary>
''' A confirmation dialog for a delete, with a choice between two scopes. Option1 shows details
''' copied from the Main form. Option2 shows the Alllbl labels and sets the shared flag
''' pDelAllCurExh. OK starts disabled and is enabled only by pressing the Alt key (Keys.Menu) while
''' the form has the key event, so the user must give a second, deliberate action before confirming.
''' The two check boxes write straight back to the shared settings pCanSkipPP and pDelExhReprt. The
''' caller reads DialogResult once the dialog closes.
''' </summary>
Public Class DelExh
    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles MyBase.Load
        Option1.Select()
        OKcom.Enabled = False
        pDelAllCurExh = False
        ' Any nonzero numeric value of pCanSkipPP ticks the box.
        SkpCanPP.Checked = Val(pCanSkipPP) <> 0
        ReprtChk.Checked = pDelExhReprt
        Label5.Text = Main.Txt1.Text
        Label6.Text = Main.Txt3.Text
        ' Val keeps only the leading number, so "12abc" shows 12 and non-numeric text shows 0.
        Label7.Text = Val(Main.Txt5.Text)

    End Sub

    Private Sub DelExh_FormClosing(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        pDelExhReprt = ReprtChk.Checked
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles OKcom.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles CanCom.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
      Handles Option1.CheckedChanged
        Label6.Visible = True
        Label7.Visible = True
        Alllbl1.Visible = False
        Alllbl2.Visible = False
        pDelAllCurExh = False
        ' Switching options disables OK again, so the Alt confirmation must be repeated for the
        ' newly chosen scope.
        OKcom.Enabled = False
    End Sub

    Private Sub Option2_CheckedChanged(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
    Handles Option2.CheckedChanged
        Label6.Visible = False
        Label7.Visible = False
        Alllbl1.Visible = True
        Alllbl2.Visible = True
        pDelAllCurExh = True
        OKcom.Enabled = False

    End Sub

    Private Sub DelExh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles MyBase.KeyDown
        ' Alt is the only key that enables OK.
        If e.KeyCode = Keys.Menu Then
            OKcom.Enabled = True
            e.Handled = True
        End If


    End Sub

    Private Sub SkpCanPP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkpCanPP.CheckedChanged
        pCanSkipPP = SkpCanPP.Checked
    End Sub

    Private Sub ReprtChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReprtChk.CheckedChanged
        pDelExhReprt = ReprtChk.Checked
    End Sub
End Class
