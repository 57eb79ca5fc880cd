' Handles report events: fills PerClsExhCnt from the ClasExhCnt field in each class group footer,
' optionally alternates detail row shading, shows the logo when pUseLogo is set, and numbers pages
' in the page footer.
Partial Class RptShowEnd
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    Private Sub ClassGroupFooter_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassGroupFooter.Initialize
        Dim x As Object = GetCurrentDBValue("ClasExhCnt")
        ' A null ClasExhCnt is shown as 0, since Convert.ToDecimal cannot convert DBNull.
        If IsDBNull(x) Then x = 0
        x = Convert.ToDecimal(x)
        PerClsExhCnt.Value = x
    End Sub

    Private Sub Detail_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        If Not pShadeRows Then Exit Sub
        ' altRow flips on every detail, so rows alternate between pHSAgray and transparent.
        If altRow Then
            Detail.BackColor = pHSAgray
            altRow = False
        Else
            Detail.BackColor = Color.Transparent
            altRow = True
        End If
    End Sub

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resetting to 1 at report start keeps the footer's count from carrying over from a
        ' previous run.
        pageno = 1
        RptLogo.Visible = pUseLogo
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' Each footer prints the current number and then advances it, so the first footer reads
        ' "Page 1 of 3" and leaves pageno at 2.
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        pageno = pageno + 1
    End Sub
End Class
