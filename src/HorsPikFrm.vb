''' <summary>
''' Pops up a horse list that fades in when activated, then fades out and hides once an item is
''' picked or the form loses focus. f_FadeIn tells the Timerfade tick which way to step Opacity, and
''' pHorsDlgOpn stays True from activation until the fade-out ends.
''' </summary>
Public Class HorsPikFrm

    Private f_FadeIn As Boolean

    Private Sub HorsPikFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With Me
            .Left = 181 '<----Shows the Frm below and to the middle of the formview
            .Top = 100
        End With

    End Sub

    Private Sub HorsPikFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' Clearing the selection can raise SelectedIndexChanged and start a fade-out, so f_FadeIn
        ' is set True afterwards to make it a fade-in.
        PopUpHors_list.SelectedIndex = -1 '<--- Dis-select the selected index in the list
        f_FadeIn = True
        Timerfade.Enabled = True
        pHorsDlgOpn = True

    End Sub

    Private Sub PopUpHors_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopUpHors_list.SelectedIndexChanged

        DoFrmFade()

    End Sub

    Private Sub Timerfade_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerfade.Tick

        If f_FadeIn = True Then
            ' Each tick steps Opacity by 0.1, so fading from 0 to 1 takes about ten ticks.
            Opacity = Opacity + 0.1
            If Opacity >= 1 Then Timerfade.Enabled = False
        Else
            Opacity = Opacity - 0.1
            If Opacity <= 0 Then
                f_FadeIn = True '<------ for next fade in set f_FadeIn=true
                Timerfade.Enabled = False
                Me.Hide()
                pHorsDlgOpn = False

            End If
        End If

    End Sub

    Private Sub DoFrmFade()

        f_FadeIn = False
        Timerfade.Enabled = True

    End Sub

    Private Sub PopUpHors_list_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate

        DoFrmFade() 'Fade frm

    End Sub


End Class
