''' <summary>
''' Numbers and optionally shades detail rows, shows each row's exhibit count, and prints a "Page n
''' of total" footer. The row number and shading flag advance on each detail initialize, while the
''' page counter resets at report start and advances once per footer.
''' </summary>
Public Class RptDivPts

    Private PlcCnt As Integer = 1
    Private Sub Detail_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        ' The number is shown before incrementing, so the first row reads 1.
        DVS0_L.Text = PlcCnt
        PlcCnt = PlcCnt + 1
        If pShadeRows = False Then Exit Sub
        ' altRow starts False, so with shading on, rows go transparent, gray, transparent, and so
        ' on.
        If altRow = True Then
            Detail.BackColor = pHSAgray
            altRow = False
        Else
            Detail.BackColor = Color.Transparent
            altRow = True
        End If

    End Sub
    Private altRow As Boolean

    Private Sub DivGroup_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        Dim ExhCnt As Object = GetCurrentDBValue("CountOfShowExhNo")
        ' A null count becomes 0 first, since Convert.ToDecimal fails on DBNull.
        If IsDBNull(ExhCnt) Then ExhCnt = 0
        ExhCnt = Convert.ToDecimal(ExhCnt)
        DivCnt.Value = Format(ExhCnt, "#,###")
    End Sub

    Private Sub FeeGroupFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs)

        PlcCnt = 1
    End Sub
    Dim pageno As Int32
    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        pageno = 1
        RptLogo.Visible = pUseLogo
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' Uses pageno before incrementing, so the first footer reads "Page 1".
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        pageno = pageno + 1
    End Sub
End Class
