' Fills a report's running labels. Each detail row is numbered from the LN counter, and each page
' footer shows its page number against MaxPages. Each page header shows one picture chosen by
' pJD(1) and copies pClass2Print into pLstClsPrtd.
Option Strict Off
Option Explicit On

Imports dbAutoTrack.DataReports.Design

Public Class RptScorShtMOS
    Inherits dbATReport
    ''' <summary>
    ''' LN is set to 1 only when the object is built, so ReportStart does not restart row numbering.
    ''' </summary>
    Dim LN As Integer = 1
	Public Sub New(ByVal Container As System.ComponentModel.IContainer)
		MyClass.New()
		'Required for Windows.Forms
		Container.Add(Me)
	End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


#Region "MAIN REPORT ROUTINES"
#Region "Page Scratch"
    Private pageno As Integer
#End Region
#Region "Actual Code"

    Private Sub This_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.pageno = 1
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        Me.lblPageNo.Text = "Page " & Me.pageno.ToString & " of " & Me.MaxPages.ToString
        ' The counter advances after the label is set, so the third footer reads "Page 3 of"
        ' followed by MaxPages.
        Me.pageno = Me.pageno + 1
    End Sub

    Private Sub PageHeader_OnPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.OnPrint
        '### Records that class has been printed
        pLstClsPrtd = pClass2Print
    End Sub

    Private Sub Detail_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Initialize
        ' The first detail row shows "1" and the second shows "2".
        Me.LabMos1.Text = CStr(LN)
        LN = LN + 1
    End Sub

    Private Sub PageHeader_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Initialize
        Dim pzJudge As String = pJD(1)
        ' Any other value leaves all three pictures unchanged, and none is ever hidden here.
        Select Case pzJudge
            Case "A"
                Pic1.Visible = True
            Case "B"
                Pic2.Visible = True
            Case "C"
                Pic3.Visible = True
        End Select
    End Sub

#End Region
#End Region

End Class
