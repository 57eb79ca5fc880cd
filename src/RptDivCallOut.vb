' Report code that shows a formatted count on each detail row, can shade alternate detail rows,
' and writes "Page x of y" in the footer, using a page counter that is reset when the report
' starts and advanced after each footer.
Imports System.ComponentModel

Public Class RptDivCallOut
    Dim pageno As Integer
    Dim altRow As Boolean
    Private Sub ClassGroup_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        Dim dblCnt
        dblCnt = GetCurrentDBValue("CountOfShowExhNo")
        ' A null count becomes 0, and "#,###" turns 0 into an empty string, while 1234 becomes
        ' "1,234".
        If IsDBNull(dblCnt) Then dblCnt = 0
        dblCnt = Convert.ToDecimal(dblCnt)
        DivCnt.Value = Format(dblCnt, "#,###")
    End Sub
    Public Sub New(ByVal Container As IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub
    Public Sub New()
        MyBase.New()

        'NOTE
        '(DO NOT REMOVE): This call is needed for the Windows Forms designer
        InitializeComponent()

        'NOTE
        '(DO NOT REMOVE): Add initialization code after this line
    End Sub

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        pageno = 1
    End Sub
    Private Sub Detail_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize

        If pShadeRows = False Then Exit Sub
        ' altRow starts False, so the first row stays transparent and the second turns gray.
        If altRow = True Then
            Detail.BackColor = pHSAgray
            altRow = False
        Else
            Detail.BackColor = Color.Transparent
            altRow = True
        End If
    End Sub
    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' The text is built before the increment, so the first footer reads "Page 1 of …".
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        pageno = pageno + 1


    End Sub
End Class
