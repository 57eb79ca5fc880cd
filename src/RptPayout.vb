' Payout report that numbers pages in its footer, can shade alternate detail rows, and records the
' printed payout at each page header.
Option Strict Off
Option Explicit On
Public Class RptPayOut
    Inherits dbAutoTrack.DataReports.Design.dbATReport
    Dim pageno As Integer
    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Reset on each run so the footer count starts again at page 1.
        pageno = 1
    End Sub
    Dim altRow As Boolean
    Private Sub Detail_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        If pShadeRows = False Then
            Exit Sub
        End If
        ' altRow starts False, so the first row is transparent, the second gray, and so on.
        If altRow = True Then
            Detail.BackColor = pHSAgray
            altRow = False
        Else
            Detail.BackColor = System.Drawing.Color.Transparent
            altRow = True
        End If
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        ' Incremented after the text is built, so the first footer reads page 1.
        pageno = pageno + 1
    End Sub

    Private Sub PageHeader_OnPrint(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.OnPrint
        pLstPayPrtd = pPayout2Print
    End Sub
End Class
