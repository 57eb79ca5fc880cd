''' <summary>
''' Fills two labels when the form loads, one with fixed title and version text and one with
''' Module1's registered name; the link label opens a web page and the exit button closes the form.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CurHSAverLbl.Text = "Horse Show Assistant    v." & CStr(4.2) & "    b" & CStr(0)

        RegToVal.Text = Module1.pRegNam
    End Sub

    Private Sub URLlabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLlabel.Click
        Process.Start("http://www.obtelio.com")
    End Sub

    Private Sub Xit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xit.Click
        Me.Close()
    End Sub
End Class
