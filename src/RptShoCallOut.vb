' Defines a report layout whose header, detail, group and footer sections hold labels, text boxes
' and lines declared below, and adds two pieces of run-time behaviour. When pShadeRows is set, the
' Detail section's background alternates between pHSAgray and transparent, driven by the altRow
' flag that persists between Detail.Initialize events. The page footer prints a running page
' number from pageno, which ReportStart resets to 1 before any footer is built.
#Region " Imports Statements "
Imports dbAutoTrack.DataReports.Chart
Imports System.ComponentModel
'Type in the Imports statements for any other custom classes that you're using.  



#End Region 'Imports Statements

Public Class RptShoCallOut
    Inherits dbAutoTrack.DataReports.Design.dbATReport


    ''' <summary>
    ''' Chains to the parameterless constructor first, so InitializeComponent has built the sections
    ''' before the report is registered with the container.
    ''' </summary>
    Sub New(Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required by the Report Designer
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'Required by the Report Designer
        InitializeComponent()
    End Sub
    'Required by the report designer
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptTypN As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine4 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ShowDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShowName As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RecCnt As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents SC1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SC5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SC4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SC6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SC8 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SC2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SC3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents ClassGroup As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents GroupFooter1 As dbAutoTrack.DataReports.GroupFooter
    Friend WithEvents ClassGroupDeclare As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ClassCnt As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel11 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents SC7 As dbAutoTrack.DataReports.dbATTextBox
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
    ''' <summary>
    ''' Number of the next page footer to be written; reset in This_ReportStart and advanced by
    ''' PageFooter_Initialize.
    ''' </summary>
    Dim pageno As Integer
    ''' <summary>
    ''' Shading toggle; False means the next Detail.Initialize paints transparent, True means it
    ''' paints pHSAgray.
    ''' </summary>
    Dim altRow As Boolean

    ''' <summary>
    ''' With shading on and altRow starting False, the first call paints transparent and sets True,
    ''' the second paints gray and sets False, giving alternating bands. With shading off, the
    ''' colour and altRow are left unchanged.
    ''' </summary>
    Private Sub Detail_Initialize(sender As Object, e As EventArgs) Handles Detail.Initialize
        If pShadeRows = False Then
            Exit Sub
        Else
            If altRow = True Then
                Detail.BackColor = pHSAgray
                altRow = False
            Else
                Detail.BackColor = Color.Transparent
                altRow = True
            End If
        End If
    End Sub

    
    ''' <summary>
    ''' Resetting here makes a re-run of the same report instance start numbering at 1 again.
    ''' </summary>
    Private Sub This_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        pageno = 1
    End Sub

    ''' <summary>
    ''' Writes the text before incrementing, so with pageno = 1 and MaxPages = 3 the first footer
    ''' reads "Page 1 of 3" and pageno becomes 2 for the next footer.
    ''' </summary>
    Private Sub PageFooter_Initialize(sender As Object, e As EventArgs) Handles PageFooter.Initialize
        lblPageNo.Text = "Page " & pageno.ToString & " of " & Me.MaxPages.ToString
        pageno = pageno + 1
    End Sub
End Class
