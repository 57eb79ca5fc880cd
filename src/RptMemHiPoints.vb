''' <summary>
''' Numbers report pages with a counter that is reset when the report starts and advanced each time
''' the page footer initializes.
''' </summary>
Public Class RptMemHiPoints

    Public Sub New()
        MyBase.New()

        'This call is required by the DataReports Designer.
        InitializeComponent()

    End Sub

    Private pageno As Integer
    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        pageno = 1
    End Sub
    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' The text is set before the counter increments, so the first footer reads "Page 1".
        lblPageNo.Text = "Page " + pageno.ToString + " of " + MaxPages.ToString
        pageno = pageno + 1
    End Sub
End Class
