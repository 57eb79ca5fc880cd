' Fades the form in when it is activated and out when a list item is picked or the form loses
' focus, using one timer whose direction comes from f_FadeIn; the fade-out ends by hiding the form
' and clearing pClnDlgOpn.
Imports Microsoft.VisualBasic
Imports System
Public Class ClonePikFrm

    Private Sub ClonePikFrm_Load(sender As Object, e As System.EventArgs) _
                                   Handles MyBase.Load

        With Me
            .Left = 181
            .Top = 100
        End With
    End Sub

    Private Sub ClonePikFrm_Activated(sender As Object, e As System.EventArgs) _
                                     Handles MyBase.Activated
        PopUpNam_list.SelectedIndex = -1
        ' Set after the clear above, because if that clear raises SelectedIndexChanged, DoFrmFade
        ' would leave the flag set to fade out.
        f_FadeIn = True
        Timerfade.Enabled = True
        pClnDlgOpn = True
    End Sub
    Private Sub PopUpNam_list_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles _
PopUpNam_list.SelectedIndexChanged
        DoFrmFade()
    End Sub

    Private Sub Timerfade_Tick(sender As Object, e As EventArgs) Handles Timerfade.Tick

        If f_FadeIn Then
            Me.Opacity += 0.1
            ' Steps of 0.1 reach full opacity from zero in ten ticks.
            If Me.Opacity >= 1.0 Then
                Timerfade.Enabled = False
            End If
        Else
            Me.Opacity -= 0.1
            If Me.Opacity <= 0.0 Then
                ' Reset so the next timer start fades in unless DoFrmFade runs first.
                f_FadeIn = True
                Timerfade.Enabled = False
                Me.Hide()
                pClnDlgOpn = False
            End If
        End If
    End Sub

    Private f_FadeIn As Boolean

    ' Fade frm

    Private Sub DoFrmFade()

        f_FadeIn = False
        Timerfade.Enabled = True
    End Sub

    Private Sub ClonePikFrm_Deactivate(sender As Object, e As EventArgs) Handles _
     MyBase.Deactivate
        DoFrmFade()
    End Sub

End Class
