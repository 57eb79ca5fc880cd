''' <summary>
''' Class list report for one show. The cover is the report header, and its page break makes the
''' list start on a fresh page.
''' </summary>
Public Class RptShoClassList
#Region " dbAutoTrack Report Designer generated code "
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Required by the dbAutoTrack Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the dbAutoTrack Report Designer
    'It can be modified using the dbAutoTrack Report Designer.  
    'Do not modify it using the code editor.
    'Can be modified using the dbAutoTrack Report Designer.

    'NOTE: Do not delete this procedure
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so the layout is built
        ' before the report joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Every instance, with or without a container, gets its sections and controls here, so code
    ''' added after InitializeComponent can rely on every WithEvents field being assigned.
    ''' </summary>
    Public Sub New()
        ' The base report is constructed before InitializeComponent, which then adds the seven
        ' sections to its Sections collection and sets its ReportWidth to 744.
        MyBase.New()

        'This call is required by the dbAutoTrack Report Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Required by the dbAutoTrack Report Designer
    'Do not delete, you may add additional code to it using the dbAutoTrack Report Designer
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose. The base class is disposed
        ' in both cases.
        If disposing Then
            ' The Nothing check covers a report whose designer never created a components
            ' container.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Right-aligned gray footer label whose text is replaced on every page footer with "Page n of
    ''' MaxPages".
    ''' </summary>
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel

    ''' <summary>
    ''' Org1 to Org6 start with empty text, and nothing in this class fills them. They sit right of
    ''' the logo, which ends at 210: Org1 is a tall bold title at 18, Org2 and Org3 share the row at
    ''' 84, Org4 spans the row at 102, and Org5 and Org6 share the row at 120.
    ''' </summary>
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' The 192 by 144 logo is stretched into its box, and ReportStart sets its visibility from
    ''' pUseLogo on each run.
    ''' </summary>
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents DbATLine7 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    ''' <summary>
    ''' Empty value label placed on the cover just right of "Total classes on this report:", at the
    ''' same top of 516.
    ''' </summary>
    Friend WithEvents TRecs As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label8 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' ShoNam and ShoCtyNsta span the 738 width centered, so the cover's show name and place stay
    ''' centered whatever their length.
    ''' </summary>
    Friend WithEvents ShoNam As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShoCtyNsta As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShowDate2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptTypN2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RepDateT As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' The break sits at 552 inside the 566-high report header, below the count line that ends at
    ''' 534, so the list always starts on the page after the cover.
    ''' </summary>
    Friend WithEvents DbATPageBreak1 As dbAutoTrack.DataReports.dbATPageBreak
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    ''' <summary>
    ''' RptTypN and RepDate repeat in every GroupHeader1, while RptTypN2 and RepDateT show the same
    ''' kind of values once on the cover.
    ''' </summary>
    Friend WithEvents RptTypN As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label17 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label16 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label18 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine4 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ShowDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShowName As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
#End Region

    ''' <summary>
    ''' PageHeader has height 0 and no controls, so it prints nothing.
    ''' </summary>
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    ''' <summary>
    ''' Detail prints one 39-high row per record and keeps it on one page. CL3, CL4 and CL5 line up
    ''' under the Class, Class Description and Exhibitors headings, and a dotted rule at 36
    ''' separates the rows.
    ''' </summary>
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ReportHeader As dbAutoTrack.DataReports.ReportHeader
    ''' <summary>
    ''' ReportFooter and GroupFooter1 both have height 0, so neither adds space.
    ''' </summary>
    Friend WithEvents ReportFooter As dbAutoTrack.DataReports.ReportFooter
    Friend WithEvents CL5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents CL3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents CL4 As dbAutoTrack.DataReports.dbATTextBox
    ''' <summary>
    ''' GroupHeader1 is 87 high and kept together. It holds the show name and date, the report line
    ''' and the column headings.
    ''' </summary>
    Friend WithEvents GroupHeader1 As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents GroupFooter1 As dbAutoTrack.DataReports.GroupFooter
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
    'Please do not use the Visual Basic Report Editor.  It will corrupt this report!

    'DO NOT MODIFY WITH CODE EDITOR!!!!!!
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader()
        Me.Detail = New dbAutoTrack.DataReports.Detail()
        Me.CL3 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.CL4 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.CL5 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine()
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter()
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel()
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel()
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader()
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel()
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture()
        Me.DbATLine7 = New dbAutoTrack.DataReports.dbATLine()
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine()
        Me.TRecs = New dbAutoTrack.DataReports.dbATLabel()
        Me.Label8 = New dbAutoTrack.DataReports.dbATLabel()
        Me.ShoNam = New dbAutoTrack.DataReports.dbATLabel()
        Me.ShoCtyNsta = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine()
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine()
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel()
        Me.ShowDate2 = New dbAutoTrack.DataReports.dbATLabel()
        Me.RptTypN2 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel()
        Me.RepDateT = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATPageBreak1 = New dbAutoTrack.DataReports.dbATPageBreak()
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter()
        Me.GroupHeader1 = New dbAutoTrack.DataReports.GroupHeader()
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine()
        Me.RptTypN = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel()
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel()
        Me.Label17 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Label16 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Label18 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLine4 = New dbAutoTrack.DataReports.dbATLine()
        Me.ShowDate = New dbAutoTrack.DataReports.dbATLabel()
        Me.ShowName = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel()
        Me.GroupFooter1 = New dbAutoTrack.DataReports.GroupFooter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.CL3, Me.CL4, Me.CL5, Me.DbATLine5})
        Me.Detail.Height = 39.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'CL3
        '
        Me.CL3.CanShrink = True
        Me.CL3.Height = 18.0!
        Me.CL3.Left = 48.0!
        Me.CL3.Name = "CL3"
        Me.CL3.Parent = Me.Detail
        Me.CL3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL3.Top = 6.0!
        Me.CL3.Width = 54.0!
        Me.CL3.WordWrap = False
        '
        'CL4
        '
        Me.CL4.CanShrink = True
        Me.CL4.Height = 30.0!
        Me.CL4.Left = 132.0!
        Me.CL4.Name = "CL4"
        Me.CL4.Parent = Me.Detail
        Me.CL4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL4.Top = 0.0!
        Me.CL4.Width = 486.0!
        '
        'CL5
        '
        Me.CL5.CanShrink = True
        Me.CL5.Height = 18.0!
        Me.CL5.Left = 648.0!
        Me.CL5.Name = "CL5"
        Me.CL5.Parent = Me.Detail
        Me.CL5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL5.Top = 0.0!
        Me.CL5.Width = 42.0!
        Me.CL5.WordWrap = False
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineStyle = dbAutoTrack.DataReports.LineStyle.Dotted
        Me.DbATLine5.LineWeight = 1.0!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = Me.Detail
        Me.DbATLine5.X1 = 0.0!
        Me.DbATLine5.X2 = 744.0!
        Me.DbATLine5.Y1 = 36.0!
        Me.DbATLine5.Y2 = 36.0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 24.0!
        Me.PageFooter.IsDirty = False
        Me.PageFooter.Name = "PageFooter"
        '
        'Fnote
        '
        Me.Fnote.ForeColor = System.Drawing.Color.Gray
        Me.Fnote.Height = 18.0!
        Me.Fnote.Left = 36.0!
        Me.Fnote.Name = "Fnote"
        Me.Fnote.Parent = Me.PageFooter
        Me.Fnote.Top = 0.0!
        Me.Fnote.Width = 468.0!
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 18.0!
        Me.lblPageNo.Left = 582.0!
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPageNo.Top = 0.0!
        Me.lblPageNo.Width = 138.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Org2, Me.Org3, Me.Org6, Me.Org5, Me.Org4, Me.Org1, Me.RptLogo, Me.DbATLine7, Me.DbATLine6, Me.TRecs, Me.Label8, Me.ShoNam, Me.ShoCtyNsta, Me.DbATLine1, Me.DbATLine2, Me.DbATLabel6, Me.ShowDate2, Me.RptTypN2, Me.DbATLabel4, Me.RepDateT, Me.DbATPageBreak1})
        Me.ReportHeader.Height = 566.0!
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Org2
        '
        Me.Org2.ForeColor = System.Drawing.Color.Gray
        Me.Org2.Height = 18.0!
        Me.Org2.Left = 240.0!
        Me.Org2.Name = "Org2"
        Me.Org2.Parent = Me.ReportHeader
        Me.Org2.Text = ""
        Me.Org2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org2.Top = 84.0!
        Me.Org2.Width = 264.048!
        Me.Org2.WordWrap = False
        '
        'Org3
        '
        Me.Org3.ForeColor = System.Drawing.Color.Gray
        Me.Org3.Height = 18.0!
        Me.Org3.Left = 516.0!
        Me.Org3.Name = "Org3"
        Me.Org3.Parent = Me.ReportHeader
        Me.Org3.Text = ""
        Me.Org3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org3.Top = 84.0!
        Me.Org3.Width = 198.048!
        Me.Org3.WordWrap = False
        '
        'Org6
        '
        Me.Org6.ForeColor = System.Drawing.Color.Gray
        Me.Org6.Height = 18.0!
        Me.Org6.Left = 432.0!
        Me.Org6.Name = "Org6"
        Me.Org6.Parent = Me.ReportHeader
        Me.Org6.Text = ""
        Me.Org6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org6.Top = 120.0!
        Me.Org6.Width = 282.048!
        Me.Org6.WordWrap = False
        '
        'Org5
        '
        Me.Org5.ForeColor = System.Drawing.Color.Gray
        Me.Org5.Height = 18.0!
        Me.Org5.Left = 240.0!
        Me.Org5.Name = "Org5"
        Me.Org5.Parent = Me.ReportHeader
        Me.Org5.Text = ""
        Me.Org5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org5.Top = 120.0!
        Me.Org5.Width = 180.048!
        Me.Org5.WordWrap = False
        '
        'Org4
        '
        Me.Org4.ForeColor = System.Drawing.Color.Gray
        Me.Org4.Height = 18.0!
        Me.Org4.Left = 240.0!
        Me.Org4.Name = "Org4"
        Me.Org4.Parent = Me.ReportHeader
        Me.Org4.Text = ""
        Me.Org4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org4.Top = 102.0!
        Me.Org4.Width = 474.048!
        Me.Org4.WordWrap = False
        '
        'Org1
        '
        Me.Org1.ForeColor = System.Drawing.Color.Gray
        Me.Org1.Height = 66.0!
        Me.Org1.Left = 240.0!
        Me.Org1.Name = "Org1"
        Me.Org1.Parent = Me.ReportHeader
        Me.Org1.Text = ""
        Me.Org1.TextFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org1.Top = 18.0!
        Me.Org1.Width = 474.0!
        '
        'RptLogo
        '
        Me.RptLogo.Height = 144.0!
        Me.RptLogo.Left = 18.0!
        Me.RptLogo.Name = "RptLogo"
        Me.RptLogo.Parent = Me.ReportHeader
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.TopRight
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.Stretch
        Me.RptLogo.Top = 18.0!
        Me.RptLogo.Width = 192.0!
        '
        'DbATLine7
        '
        Me.DbATLine7.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine7.LineWeight = 1.5!
        Me.DbATLine7.Name = "DbATLine7"
        Me.DbATLine7.Parent = Me.ReportHeader
        Me.DbATLine7.X1 = 0.0!
        Me.DbATLine7.X2 = 744.0!
        Me.DbATLine7.Y1 = 462.0!
        Me.DbATLine7.Y2 = 462.0!
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2.0!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.ReportHeader
        Me.DbATLine6.X1 = 0.0!
        Me.DbATLine6.X2 = 744.0!
        Me.DbATLine6.Y1 = 456.0!
        Me.DbATLine6.Y2 = 456.0!
        '
        'TRecs
        '
        Me.TRecs.ForeColor = System.Drawing.Color.Black
        Me.TRecs.Height = 18.0!
        Me.TRecs.Left = 186.0!
        Me.TRecs.Name = "TRecs"
        Me.TRecs.Parent = Me.ReportHeader
        Me.TRecs.Text = ""
        Me.TRecs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TRecs.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRecs.Top = 516.0!
        Me.TRecs.Width = 72.0!
        Me.TRecs.WordWrap = False
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Height = 18.0!
        Me.Label8.Left = 24.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Parent = Me.ReportHeader
        Me.Label8.Text = "Total classes on this report:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Top = 516.0!
        Me.Label8.Width = 162.0!
        '
        'ShoNam
        '
        Me.ShoNam.ForeColor = System.Drawing.Color.Black
        Me.ShoNam.Height = 36.0!
        Me.ShoNam.Left = 0.0!
        Me.ShoNam.Name = "ShoNam"
        Me.ShoNam.Parent = Me.ReportHeader
        Me.ShoNam.Text = ""
        Me.ShoNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShoNam.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoNam.Top = 234.0!
        Me.ShoNam.Width = 738.0!
        Me.ShoNam.WordWrap = False
        '
        'ShoCtyNsta
        '
        Me.ShoCtyNsta.ForeColor = System.Drawing.Color.Black
        Me.ShoCtyNsta.Height = 18.0!
        Me.ShoCtyNsta.Left = 0.0!
        Me.ShoCtyNsta.Name = "ShoCtyNsta"
        Me.ShoCtyNsta.Parent = Me.ReportHeader
        Me.ShoCtyNsta.Text = ""
        Me.ShoCtyNsta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShoCtyNsta.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoCtyNsta.Top = 270.0!
        Me.ShoCtyNsta.Width = 738.0!
        Me.ShoCtyNsta.WordWrap = False
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineWeight = 1.5!
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.ReportHeader
        Me.DbATLine1.X1 = 0.0!
        Me.DbATLine1.X2 = 744.0!
        Me.DbATLine1.Y1 = 366.0!
        Me.DbATLine1.Y2 = 366.0!
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineWeight = 1.5!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.ReportHeader
        Me.DbATLine2.X1 = 0.0!
        Me.DbATLine2.X2 = 744.0!
        Me.DbATLine2.Y1 = 216.0!
        Me.DbATLine2.Y2 = 216.0!
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 0.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.ReportHeader
        Me.DbATLabel6.Text = "Date of Event"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 306.0!
        Me.DbATLabel6.Width = 738.0!
        Me.DbATLabel6.WordWrap = False
        '
        'ShowDate2
        '
        Me.ShowDate2.ForeColor = System.Drawing.Color.Black
        Me.ShowDate2.Height = 24.0!
        Me.ShowDate2.Left = 0.0!
        Me.ShowDate2.Name = "ShowDate2"
        Me.ShowDate2.Parent = Me.ReportHeader
        Me.ShowDate2.Text = ""
        Me.ShowDate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowDate2.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate2.Top = 324.0!
        Me.ShowDate2.Width = 738.0!
        '
        'RptTypN2
        '
        Me.RptTypN2.ForeColor = System.Drawing.Color.Black
        Me.RptTypN2.Height = 18.0!
        Me.RptTypN2.Left = 24.0!
        Me.RptTypN2.Name = "RptTypN2"
        Me.RptTypN2.Parent = Me.ReportHeader
        Me.RptTypN2.Text = ""
        Me.RptTypN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN2.Top = 420.0!
        Me.RptTypN2.Width = 198.0!
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 450.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.ReportHeader
        Me.DbATLabel4.Text = "Report Date:"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 426.0!
        Me.DbATLabel4.Width = 96.0!
        '
        'RepDateT
        '
        Me.RepDateT.ForeColor = System.Drawing.Color.Black
        Me.RepDateT.Height = 18.0!
        Me.RepDateT.Left = 546.0!
        Me.RepDateT.Name = "RepDateT"
        Me.RepDateT.Parent = Me.ReportHeader
        Me.RepDateT.Text = ""
        Me.RepDateT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDateT.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDateT.Top = 426.0!
        Me.RepDateT.Width = 174.0!
        Me.RepDateT.WordWrap = False
        '
        'DbATPageBreak1
        '
        Me.DbATPageBreak1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.Name = "DbATPageBreak1"
        Me.DbATPageBreak1.Parent = Me.ReportHeader
        Me.DbATPageBreak1.Top = 552.0!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine3, Me.RptTypN, Me.DbATLabel2, Me.RepDate, Me.Label17, Me.Label16, Me.Label18, Me.DbATLine4, Me.ShowDate, Me.ShowName, Me.DbATLabel1})
        Me.GroupHeader1.Height = 87.0!
        Me.GroupHeader1.Index = 2
        Me.GroupHeader1.IsDirty = False
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 2.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.GroupHeader1
        Me.DbATLine3.X1 = 0.0!
        Me.DbATLine3.X2 = 744.0!
        Me.DbATLine3.Y1 = 84.0!
        Me.DbATLine3.Y2 = 84.0!
        '
        'RptTypN
        '
        Me.RptTypN.ForeColor = System.Drawing.Color.Black
        Me.RptTypN.Height = 18.0!
        Me.RptTypN.Left = 30.0!
        Me.RptTypN.Name = "RptTypN"
        Me.RptTypN.Parent = Me.GroupHeader1
        Me.RptTypN.Text = ""
        Me.RptTypN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN.Top = 30.0!
        Me.RptTypN.Width = 264.0!
        Me.RptTypN.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 528.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.GroupHeader1
        Me.DbATLabel2.Text = "Show Date:"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 0.0!
        Me.DbATLabel2.Width = 90.0!
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Black
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 522.0!
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.GroupHeader1
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 30.0!
        Me.RepDate.Width = 174.0!
        Me.RepDate.WordWrap = False
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Height = 18.0!
        Me.Label17.Left = 636.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Parent = Me.GroupHeader1
        Me.Label17.Text = "Exhibitors"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Top = 60.0!
        Me.Label17.Width = 78.0!
        Me.Label17.WordWrap = False
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Height = 18.0!
        Me.Label16.Left = 48.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Parent = Me.GroupHeader1
        Me.Label16.Text = "Class"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Top = 60.0!
        Me.Label16.Width = 48.0!
        Me.Label16.WordWrap = False
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Height = 18.0!
        Me.Label18.Left = 132.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Parent = Me.GroupHeader1
        Me.Label18.Text = "Class Description"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Top = 60.0!
        Me.Label18.Width = 138.0!
        Me.Label18.WordWrap = False
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 1.5!
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.GroupHeader1
        Me.DbATLine4.X1 = 0.0!
        Me.DbATLine4.X2 = 744.0!
        Me.DbATLine4.Y1 = 54.0!
        Me.DbATLine4.Y2 = 54.0!
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Gray
        Me.ShowDate.Height = 18.0!
        Me.ShowDate.Left = 594.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.GroupHeader1
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 0.0!
        Me.ShowDate.Width = 138.0!
        Me.ShowDate.WordWrap = False
        '
        'ShowName
        '
        Me.ShowName.ForeColor = System.Drawing.Color.Gray
        Me.ShowName.Height = 18.0!
        Me.ShowName.Left = 12.0!
        Me.ShowName.Name = "ShowName"
        Me.ShowName.Parent = Me.GroupHeader1
        Me.ShowName.Text = ""
        Me.ShowName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowName.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowName.Top = 0.0!
        Me.ShowName.Width = 480.0!
        Me.ShowName.WordWrap = False
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 426.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.GroupHeader1
        Me.DbATLabel1.Text = "Report Date:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 30.0!
        Me.DbATLabel1.Width = 96.0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'RptShoClassList
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Page counter for the footer text. It is advanced only in PageFooter_Initialize.
    ''' </summary>
    Dim pageno As Integer

    Private Sub This_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Reset on every run, because the counter is a field and would otherwise carry on from an
        ' earlier run of the same instance.
        pageno = 1
        ' Logo visibility is set once per run, before any section is laid out.
        RptLogo.Visible = pUseLogo
    End Sub


    ''' <summary>
    ''' Runs once for each page footer. Page numbering depends on that, since nothing else advances
    ''' the counter.
    ''' </summary>
    Private Sub PageFooter_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' The count is read before it is increased, so the first footer shows page 1.
        lblPageNo.Text = "Page " + pageno.ToString + " of " + MaxPages.ToString
        ' Advanced after use, so with MaxPages of 3 the footers read "Page 1 of 3", "Page 2 of 3"
        ' and "Page 3 of 3".
        pageno += 1
    End Sub


End Class
