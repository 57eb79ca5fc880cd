''' <summary>
''' One member's profile sheet. The letterhead, title, date and member fields all sit in
''' GroupHeader1, and Detail prints one HR1 line per data row beneath them.
''' </summary>
Public Class RptMemPro
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Adding the report to the supplied container lets that container dispose the report together
    ''' with its other components.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass makes sure this class's own parameterless constructor runs, so
        ' InitializeComponent has built the sections before the report joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' InitializeComponent builds every section and control, then registers the sections in print
    ''' order: report header, page header, GroupHeader1, Detail, group footer, page footer and
    ''' report footer. The headers, report footer and group footer all have height 0, so only
    ''' GroupHeader1, Detail and the page footer take up space.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Do not modify the procedure below. It is required by the Report Designer.
    'NOTE: Create and delete sections through the Section Tabs.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' When Disposing is False the call comes from the finalizer, so the managed components are
        ' left alone.
        If Disposing Then
            ' The check keeps Dispose from failing when no component container was ever created.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Base cleanup runs whichever way Disposing is set.
        MyBase.Dispose(Disposing)
    End Sub

    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' HR1 is the only control in Detail, so it repeats once for each row, below the "Horse
    ''' Name(s)" heading.
    ''' </summary>
    Friend WithEvents HR1 As dbAutoTrack.DataReports.dbATTextBox
    ''' <summary>
    ''' Fnote gets no text here. It spans x 36 to 504, to the left of lblPageNo (570 to 708), on the
    ''' same top row of the 24-high footer.
    ''' </summary>
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ReportHeader As dbAutoTrack.DataReports.ReportHeader
    Friend WithEvents ReportFooter As dbAutoTrack.DataReports.ReportFooter
    ''' <summary>
    ''' GroupHeader1 is 578 high. The logo and letterhead fill 0 to 144, and the title and date row
    ''' sits at 234. Two rules follow at 264 and 270, then the field grid from 282 to 504, and the
    ''' "Horse Name(s)" heading at 546.
    ''' </summary>
    Friend WithEvents GroupHeader1 As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' LineStyle is Transparent, so this line at y 570 draws nothing visible.
    ''' </summary>
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents GroupFooter1 As dbAutoTrack.DataReports.GroupFooter
    ''' <summary>
    ''' The MH labels are black value cells, each at the same Top as a gray caption. Left-column
    ''' captions sit at x 24 with their values at 120. Right-column captions sit at 312 with their
    ''' values at 408. For example, MH1 (282) sits beside "Member Name", and MH10 (282) sits beside
    ''' "Phone".
    ''' </summary>
    Friend WithEvents MH8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH16 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH15 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' MH11 is 312 wide rather than 144, so it runs from 408 to 720, just inside the 744 report
    ''' width.
    ''' </summary>
    Friend WithEvents MH11 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH17 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel19 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel18 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel17 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MH7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel11 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel14 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' DbATLine4 (weight 2, y 264) and DbATLine3 (weight 1.5, y 270) span the full 744 width and
    ''' form a double rule under the title row.
    ''' </summary>
    Friend WithEvents DbATLine4 As dbAutoTrack.DataReports.dbATLine
    ''' <summary>
    ''' RepDate starts empty and prints in bold just right of the "Report Date:" caption, which ends
    ''' at x 552.
    ''' </summary>
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptTypN2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel16 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' The Org and MH labels have empty text in the designer, so they print blank unless their text
    ''' is set before rendering.
    ''' </summary>
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' RptLogo occupies 192 by 144 at the top left, and CenterImage centres the picture in that box
    ''' without scaling it.
    ''' </summary>
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.HR1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter
        Me.GroupHeader1 = New dbAutoTrack.DataReports.GroupHeader
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture
        Me.MH8 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH16 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH15 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH11 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH10 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH12 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH2 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH1 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH3 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH17 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH13 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH14 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH9 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH5 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH4 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel19 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel18 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel17 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.MH7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel11 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel13 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine4 = New dbAutoTrack.DataReports.dbATLine
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel
        Me.RptTypN2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel16 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.GroupFooter1 = New dbAutoTrack.DataReports.GroupFooter
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.HR1})
        Me.Detail.Height = 23
        Me.Detail.IsDirty = False
        Me.Detail.Name = "Detail"
        '
        'HR1
        '
        Me.HR1.CanShrink = True
        Me.HR1.Height = 18
        Me.HR1.Left = 78
        Me.HR1.Name = "HR1"
        Me.HR1.Parent = Me.Detail
        Me.HR1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HR1.Top = 0
        Me.HR1.Width = 222
        Me.HR1.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 24
        Me.PageFooter.IsDirty = False
        Me.PageFooter.Name = "PageFooter"
        '
        'Fnote
        '
        Me.Fnote.ForeColor = System.Drawing.Color.Gray
        Me.Fnote.Height = 18
        Me.Fnote.Left = 36
        Me.Fnote.Name = "Fnote"
        Me.Fnote.Parent = Me.PageFooter
        Me.Fnote.Top = 0
        Me.Fnote.Width = 468
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 18
        Me.lblPageNo.Left = 570
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPageNo.Top = 0
        Me.lblPageNo.Width = 138
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.MH8, Me.MH16, Me.MH15, Me.MH11, Me.MH10, Me.MH12, Me.MH2, Me.MH1, Me.MH3, Me.MH17, Me.MH13, Me.MH14, Me.MH9, Me.MH5, Me.MH4, Me.MH6, Me.DbATLabel1, Me.DbATLabel19, Me.DbATLabel18, Me.DbATLabel17, Me.DbATLabel3, Me.MH7, Me.DbATLabel4, Me.DbATLabel6, Me.DbATLabel7, Me.DbATLabel8, Me.DbATLabel9, Me.DbATLabel10, Me.DbATLabel11, Me.DbATLabel12, Me.DbATLabel2, Me.DbATLabel13, Me.DbATLabel14, Me.DbATLine4, Me.RepDate, Me.RptTypN2, Me.DbATLine3, Me.DbATLabel16, Me.DbATLabel5, Me.DbATLine1})
        Me.GroupHeader1.Height = 578
        Me.GroupHeader1.Index = 2
        Me.GroupHeader1.IsDirty = False
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Org4
        '
        Me.Org4.ForeColor = System.Drawing.Color.Gray
        Me.Org4.Height = 18
        Me.Org4.Left = 240
        Me.Org4.Name = "Org4"
        Me.Org4.Parent = Me.GroupHeader1
        Me.Org4.Text = ""
        Me.Org4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org4.Top = 84
        Me.Org4.Width = 474.048
        Me.Org4.WordWrap = False
        '
        'Org5
        '
        Me.Org5.ForeColor = System.Drawing.Color.Gray
        Me.Org5.Height = 18
        Me.Org5.Left = 240
        Me.Org5.Name = "Org5"
        Me.Org5.Parent = Me.GroupHeader1
        Me.Org5.Text = ""
        Me.Org5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org5.Top = 102
        Me.Org5.Width = 180.048
        Me.Org5.WordWrap = False
        '
        'Org6
        '
        Me.Org6.ForeColor = System.Drawing.Color.Gray
        Me.Org6.Height = 18
        Me.Org6.Left = 432
        Me.Org6.Name = "Org6"
        Me.Org6.Parent = Me.GroupHeader1
        Me.Org6.Text = ""
        Me.Org6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org6.Top = 102
        Me.Org6.Width = 282.048
        Me.Org6.WordWrap = False
        '
        'Org3
        '
        Me.Org3.ForeColor = System.Drawing.Color.Gray
        Me.Org3.Height = 18
        Me.Org3.Left = 516
        Me.Org3.Name = "Org3"
        Me.Org3.Parent = Me.GroupHeader1
        Me.Org3.Text = ""
        Me.Org3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org3.Top = 66
        Me.Org3.Width = 198.048
        Me.Org3.WordWrap = False
        '
        'Org2
        '
        Me.Org2.ForeColor = System.Drawing.Color.Gray
        Me.Org2.Height = 18
        Me.Org2.Left = 240
        Me.Org2.Name = "Org2"
        Me.Org2.Parent = Me.GroupHeader1
        Me.Org2.Text = ""
        Me.Org2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org2.Top = 66
        Me.Org2.Width = 264.048
        Me.Org2.WordWrap = False
        '
        'Org1
        '
        Me.Org1.ForeColor = System.Drawing.Color.Gray
        Me.Org1.Height = 66
        Me.Org1.Left = 240
        Me.Org1.Name = "Org1"
        Me.Org1.Parent = Me.GroupHeader1
        Me.Org1.Text = ""
        Me.Org1.TextFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org1.Top = 0
        Me.Org1.Width = 474
        '
        'RptLogo
        '
        Me.RptLogo.Height = 144
        Me.RptLogo.Left = 18
        Me.RptLogo.Name = "RptLogo"
        Me.RptLogo.Parent = Me.GroupHeader1
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.CenterTop
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.CenterImage
        Me.RptLogo.Top = 0
        Me.RptLogo.Width = 192
        '
        'MH8
        '
        Me.MH8.ForeColor = System.Drawing.Color.Black
        Me.MH8.Height = 18
        Me.MH8.Left = 120
        Me.MH8.Name = "MH8"
        Me.MH8.Parent = Me.GroupHeader1
        Me.MH8.Text = ""
        Me.MH8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH8.Top = 462
        Me.MH8.Width = 144
        '
        'MH16
        '
        Me.MH16.ForeColor = System.Drawing.Color.Black
        Me.MH16.Height = 18
        Me.MH16.Left = 408
        Me.MH16.Name = "MH16"
        Me.MH16.Parent = Me.GroupHeader1
        Me.MH16.Text = ""
        Me.MH16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH16.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH16.Top = 426
        Me.MH16.Width = 144
        '
        'MH15
        '
        Me.MH15.ForeColor = System.Drawing.Color.Black
        Me.MH15.Height = 18
        Me.MH15.Left = 408
        Me.MH15.Name = "MH15"
        Me.MH15.Parent = Me.GroupHeader1
        Me.MH15.Text = ""
        Me.MH15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH15.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH15.Top = 402
        Me.MH15.Width = 144
        '
        'MH11
        '
        Me.MH11.ForeColor = System.Drawing.Color.Black
        Me.MH11.Height = 18
        Me.MH11.Left = 408
        Me.MH11.Name = "MH11"
        Me.MH11.Parent = Me.GroupHeader1
        Me.MH11.Text = ""
        Me.MH11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH11.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH11.Top = 306
        Me.MH11.Width = 312
        '
        'MH10
        '
        Me.MH10.ForeColor = System.Drawing.Color.Black
        Me.MH10.Height = 18
        Me.MH10.Left = 408
        Me.MH10.Name = "MH10"
        Me.MH10.Parent = Me.GroupHeader1
        Me.MH10.Text = ""
        Me.MH10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH10.Top = 282
        Me.MH10.Width = 144
        '
        'MH12
        '
        Me.MH12.ForeColor = System.Drawing.Color.Black
        Me.MH12.Height = 18
        Me.MH12.Left = 408
        Me.MH12.Name = "MH12"
        Me.MH12.Parent = Me.GroupHeader1
        Me.MH12.Text = ""
        Me.MH12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH12.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH12.Top = 330
        Me.MH12.Width = 144
        '
        'MH2
        '
        Me.MH2.ForeColor = System.Drawing.Color.Black
        Me.MH2.Height = 18
        Me.MH2.Left = 120
        Me.MH2.Name = "MH2"
        Me.MH2.Parent = Me.GroupHeader1
        Me.MH2.Text = ""
        Me.MH2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH2.Top = 306
        Me.MH2.Width = 144
        '
        'MH1
        '
        Me.MH1.ForeColor = System.Drawing.Color.Black
        Me.MH1.Height = 18
        Me.MH1.Left = 120
        Me.MH1.Name = "MH1"
        Me.MH1.Parent = Me.GroupHeader1
        Me.MH1.Text = ""
        Me.MH1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH1.Top = 282
        Me.MH1.Width = 144
        '
        'MH3
        '
        Me.MH3.ForeColor = System.Drawing.Color.Black
        Me.MH3.Height = 18
        Me.MH3.Left = 120
        Me.MH3.Name = "MH3"
        Me.MH3.Parent = Me.GroupHeader1
        Me.MH3.Text = ""
        Me.MH3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH3.Top = 330
        Me.MH3.Width = 144
        '
        'MH17
        '
        Me.MH17.ForeColor = System.Drawing.Color.Black
        Me.MH17.Height = 18
        Me.MH17.Left = 408
        Me.MH17.Name = "MH17"
        Me.MH17.Parent = Me.GroupHeader1
        Me.MH17.Text = ""
        Me.MH17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH17.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH17.Top = 462
        Me.MH17.Width = 144
        '
        'MH13
        '
        Me.MH13.ForeColor = System.Drawing.Color.Black
        Me.MH13.Height = 18
        Me.MH13.Left = 408
        Me.MH13.Name = "MH13"
        Me.MH13.Parent = Me.GroupHeader1
        Me.MH13.Text = ""
        Me.MH13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH13.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH13.Top = 354
        Me.MH13.Width = 144
        '
        'MH14
        '
        Me.MH14.ForeColor = System.Drawing.Color.Black
        Me.MH14.Height = 18
        Me.MH14.Left = 408
        Me.MH14.Name = "MH14"
        Me.MH14.Parent = Me.GroupHeader1
        Me.MH14.Text = ""
        Me.MH14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH14.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH14.Top = 378
        Me.MH14.Width = 144
        '
        'MH9
        '
        Me.MH9.ForeColor = System.Drawing.Color.Black
        Me.MH9.Height = 18
        Me.MH9.Left = 120
        Me.MH9.Name = "MH9"
        Me.MH9.Parent = Me.GroupHeader1
        Me.MH9.Text = ""
        Me.MH9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH9.Top = 486
        Me.MH9.Width = 144
        '
        'MH5
        '
        Me.MH5.ForeColor = System.Drawing.Color.Black
        Me.MH5.Height = 18
        Me.MH5.Left = 120
        Me.MH5.Name = "MH5"
        Me.MH5.Parent = Me.GroupHeader1
        Me.MH5.Text = ""
        Me.MH5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH5.Top = 378
        Me.MH5.Width = 144
        '
        'MH4
        '
        Me.MH4.ForeColor = System.Drawing.Color.Black
        Me.MH4.Height = 18
        Me.MH4.Left = 120
        Me.MH4.Name = "MH4"
        Me.MH4.Parent = Me.GroupHeader1
        Me.MH4.Text = ""
        Me.MH4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH4.Top = 354
        Me.MH4.Width = 144
        '
        'MH6
        '
        Me.MH6.ForeColor = System.Drawing.Color.Black
        Me.MH6.Height = 18
        Me.MH6.Left = 120
        Me.MH6.Name = "MH6"
        Me.MH6.Parent = Me.GroupHeader1
        Me.MH6.Text = ""
        Me.MH6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH6.Top = 402
        Me.MH6.Width = 144
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18
        Me.DbATLabel1.Left = 24
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.GroupHeader1
        Me.DbATLabel1.Text = "Member Name"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 282
        Me.DbATLabel1.Width = 84
        '
        'DbATLabel19
        '
        Me.DbATLabel19.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel19.Height = 18
        Me.DbATLabel19.Left = 312
        Me.DbATLabel19.Name = "DbATLabel19"
        Me.DbATLabel19.Parent = Me.GroupHeader1
        Me.DbATLabel19.Text = "Start Date"
        Me.DbATLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel19.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel19.Top = 426
        Me.DbATLabel19.Width = 90.048
        '
        'DbATLabel18
        '
        Me.DbATLabel18.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel18.Height = 18
        Me.DbATLabel18.Left = 312
        Me.DbATLabel18.Name = "DbATLabel18"
        Me.DbATLabel18.Parent = Me.GroupHeader1
        Me.DbATLabel18.Text = "Reg. No."
        Me.DbATLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel18.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel18.Top = 330
        Me.DbATLabel18.Width = 90.048
        '
        'DbATLabel17
        '
        Me.DbATLabel17.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel17.Height = 18
        Me.DbATLabel17.Left = 312
        Me.DbATLabel17.Name = "DbATLabel17"
        Me.DbATLabel17.Parent = Me.GroupHeader1
        Me.DbATLabel17.Text = "Member Points"
        Me.DbATLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel17.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel17.Top = 402
        Me.DbATLabel17.Width = 90.048
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel3.Height = 18
        Me.DbATLabel3.Left = 312
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.GroupHeader1
        Me.DbATLabel3.Text = "Email"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 306
        Me.DbATLabel3.Width = 90.048
        '
        'MH7
        '
        Me.MH7.ForeColor = System.Drawing.Color.Black
        Me.MH7.Height = 18
        Me.MH7.Left = 120
        Me.MH7.Name = "MH7"
        Me.MH7.Parent = Me.GroupHeader1
        Me.MH7.Text = ""
        Me.MH7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MH7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MH7.Top = 426
        Me.MH7.Width = 144
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel4.Height = 18
        Me.DbATLabel4.Left = 24
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.GroupHeader1
        Me.DbATLabel4.Text = "Birth Date"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 462
        Me.DbATLabel4.Width = 60
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel6.Height = 18
        Me.DbATLabel6.Left = 312
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.GroupHeader1
        Me.DbATLabel6.Text = "Amateur No."
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 354
        Me.DbATLabel6.Width = 90.048
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel7.Height = 18
        Me.DbATLabel7.Left = 24
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.GroupHeader1
        Me.DbATLabel7.Text = "Mem. No."
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 306
        Me.DbATLabel7.Width = 84
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel8.Height = 18
        Me.DbATLabel8.Left = 24
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.GroupHeader1
        Me.DbATLabel8.Text = "Address"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 330
        Me.DbATLabel8.Width = 84
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel9.Height = 18
        Me.DbATLabel9.Left = 312
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.GroupHeader1
        Me.DbATLabel9.Text = "Misc. ID"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 378
        Me.DbATLabel9.Width = 90.048
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel10.Height = 18
        Me.DbATLabel10.Left = 24
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.GroupHeader1
        Me.DbATLabel10.Text = "State"
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 402
        Me.DbATLabel10.Width = 54
        '
        'DbATLabel11
        '
        Me.DbATLabel11.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel11.Height = 18
        Me.DbATLabel11.Left = 24
        Me.DbATLabel11.Name = "DbATLabel11"
        Me.DbATLabel11.Parent = Me.GroupHeader1
        Me.DbATLabel11.Text = "City"
        Me.DbATLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel11.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel11.Top = 378
        Me.DbATLabel11.Width = 54
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel12.Height = 18
        Me.DbATLabel12.Left = 24
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.GroupHeader1
        Me.DbATLabel12.Text = "Age"
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 486
        Me.DbATLabel12.Width = 54
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel2.Height = 18
        Me.DbATLabel2.Left = 24
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.GroupHeader1
        Me.DbATLabel2.Text = "Zip"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 426
        Me.DbATLabel2.Width = 54
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel13.Height = 18
        Me.DbATLabel13.Left = 312
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.GroupHeader1
        Me.DbATLabel13.Text = "Balance Due"
        Me.DbATLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 462
        Me.DbATLabel13.Width = 90.048
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18
        Me.DbATLabel14.Left = 312
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.GroupHeader1
        Me.DbATLabel14.Text = "Phone"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 282
        Me.DbATLabel14.Width = 90.048
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 2
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.GroupHeader1
        Me.DbATLine4.X1 = 0
        Me.DbATLine4.X2 = 744
        Me.DbATLine4.Y1 = 264
        Me.DbATLine4.Y2 = 264
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18
        Me.RepDate.Left = 552
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.GroupHeader1
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 234
        Me.RepDate.Width = 180
        Me.RepDate.WordWrap = False
        '
        'RptTypN2
        '
        Me.RptTypN2.ForeColor = System.Drawing.Color.Black
        Me.RptTypN2.Height = 18
        Me.RptTypN2.Left = 30
        Me.RptTypN2.Name = "RptTypN2"
        Me.RptTypN2.Parent = Me.GroupHeader1
        Me.RptTypN2.Text = ""
        Me.RptTypN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN2.Top = 234
        Me.RptTypN2.Width = 264
        Me.RptTypN2.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 1.5
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.GroupHeader1
        Me.DbATLine3.X1 = 0
        Me.DbATLine3.X2 = 744
        Me.DbATLine3.Y1 = 270
        Me.DbATLine3.Y2 = 270
        '
        'DbATLabel16
        '
        Me.DbATLabel16.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel16.Height = 18
        Me.DbATLabel16.Left = 474
        Me.DbATLabel16.Name = "DbATLabel16"
        Me.DbATLabel16.Parent = Me.GroupHeader1
        Me.DbATLabel16.Text = "Report Date:"
        Me.DbATLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel16.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel16.Top = 234
        Me.DbATLabel16.Width = 78
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel5.Height = 18
        Me.DbATLabel5.Left = 36
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.GroupHeader1
        Me.DbATLabel5.Text = "Horse Name(s)"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 546
        Me.DbATLabel5.Width = 108
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineStyle = dbAutoTrack.DataReports.LineStyle.Transparent
        Me.DbATLine1.LineWeight = 1
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.GroupHeader1
        Me.DbATLine1.X1 = 24
        Me.DbATLine1.X2 = 666
        Me.DbATLine1.Y1 = 570
        Me.DbATLine1.Y2 = 570
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'RptMemPro
        '
        Me.ReportWidth = 744
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' This counter is shared by every page of one run and is valid only while a single run is in
    ''' progress.
    ''' </summary>
    Private pageno As Integer

    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resetting here makes a re-run of the same instance start again at page 1.
        pageno = 1
        ' The logo prints only when pUseLogo is True at the moment the run starts.
        RptLogo.Visible = pUseLogo
    End Sub

    ''' <summary>
    ''' For a three-page run with MaxPages at 3, the footers read "Page 1 of 3", "Page 2 of 3" and
    ''' "Page 3 of 3", and pageno is left at 4.
    ''' </summary>
    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' This assumes the footer is initialised once per page, in page order.
        Me.lblPageNo.Text = "Page " & pageno.ToString & " of " & Me.MaxPages.ToString
        ' The increment comes after the text is built so the first footer reads "Page 1 of m".
        pageno = pageno + 1
    End Sub
End Class
