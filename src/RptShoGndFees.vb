' Fills in fee totals and page numbers for a report. On ReportStart the page counter is reset to 1
' and the logo's visibility is set from pUseLogo. Each time the fee group initializes, it reads
' the current SumOfExtended and Sheettot values, treats a database null as zero, and shows each
' with thousands separators and two decimals. Each page footer prints the counter against MaxPages
' and then advances the counter.
Option Strict Off
Option Explicit On
Public Class RptShoGndFees
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    Dim pageno As Integer

    Private Sub FeeGroup_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeeGroup.Initialize
        Dim data As System.Object
        data = GetCurrentDBValue("SumOfExtended")

        ' A DBNull value would make Convert.ToDecimal throw, so it is replaced with zero, which
        ' displays as 0.00.
        If IsDBNull(data) Then data = 0

        data = System.Convert.ToDecimal(data)
        ' For example, 1234.5 is shown as "1,234.50".
        GFGrpSub.Value = System.Convert.ToString(Format(data, "#,##0.00"))

        data = GetCurrentDBValue("Sheettot")

        If IsDBNull(data) Then data = 0

        data = System.Convert.ToDecimal(data)
        GFeeTot.Text = System.Convert.ToString(Format(data, "#,##0.00"))
    End Sub

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Data Report Designer.
        InitializeComponent()

    End Sub

    Private Sub FeeGroupFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeeGroupFooter.Initialize

    End Sub

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The page footer handler reads and then increments this counter, so it must start at 1
        ' before the first page.
        pageno = 1

        RptLogo.Visible = pUseLogo
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        ' The counter is incremented after the label is written, so the first footer reads "Page 1
        ' of" followed by MaxPages.
        pageno = pageno + 1
    End Sub
End Class
