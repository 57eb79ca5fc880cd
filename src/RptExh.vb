''' <summary>
''' Report whose logo visibility follows pUseLogo and whose page footers read Page n of MaxPages,
''' with n counting up from 1 each time the report starts.
''' </summary>
Public Class RptExh

    Private pageno As Integer

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Initialize page number
        pageno = 1

        ' show or hide logo depending on User's preference
        RptLogo.Visible = pUseLogo

    End Sub


    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' The text is built before the increment, so the first footer reads Page 1 and the next
        ' reads Page 2.
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        pageno += 1
    End Sub

End Class
