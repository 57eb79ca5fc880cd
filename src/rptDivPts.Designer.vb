Partial Class RptDivPts
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    Friend WithEvents ListOclass As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DescLab As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine8 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ShowName As dbAutoTrack.DataReports.dbATLabel

    Public Sub New()
        MyBase.New()

        'This call is required by the report designer.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DVS2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DVS1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ReportHeader As dbAutoTrack.DataReports.ReportHeader
    Friend WithEvents RptTypN As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ReportFooter As dbAutoTrack.DataReports.ReportFooter
    Friend WithEvents ShowDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShoCtyNsta As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DivGrpDeclare As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DVS3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DVS4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DivGrpName As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine7 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DivCnt As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DVS0_L As dbAutoTrack.DataReports.dbATLabel
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim DivGroupFooter As dbAutoTrack.DataReports.GroupFooter
        Dim DivGroup As dbAutoTrack.DataReports.GroupHeader
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DivCnt = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine()
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine()
        Me.DescLab = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLine7 = New dbAutoTrack.DataReports.dbATLine()
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel()
        Me.DivGrpName = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DivGrpDeclare = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader()
        Me.Detail = New dbAutoTrack.DataReports.Detail()
        Me.DVS0_L = New dbAutoTrack.DataReports.dbATLabel()
        Me.DVS4 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DVS3 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DVS2 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.DVS1 = New dbAutoTrack.DataReports.dbATTextBox()
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter()
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel()
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel()
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader()
        Me.DbATLine8 = New dbAutoTrack.DataReports.dbATLine()
        Me.ShowName = New dbAutoTrack.DataReports.dbATLabel()
        Me.ListOclass = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine()
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel()
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel()
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture()
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel()
        Me.ShowDate = New dbAutoTrack.DataReports.dbATLabel()
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel()
        Me.ShoCtyNsta = New dbAutoTrack.DataReports.dbATLabel()
        Me.RptTypN = New dbAutoTrack.DataReports.dbATLabel()
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter()
        DivGroupFooter = New dbAutoTrack.DataReports.GroupFooter()
        DivGroup = New dbAutoTrack.DataReports.GroupHeader()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        DivGroupFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel2, Me.DivCnt, Me.DbATLine3, Me.DbATLine5})
        DivGroupFooter.Height = 37.0!
        DivGroupFooter.IsDirty = False
        DivGroupFooter.KeepTogether = True
        DivGroupFooter.Name = "DivGroupFooter"
        AddHandler DivGroupFooter.Initialize, AddressOf Me.FeeGroupFooter_Initialize
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 462.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = DivGroupFooter
        Me.DbATLabel2.Text = "Exhibitors in this division"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 7.2!
        Me.DbATLabel2.Width = 143.952!
        Me.DbATLabel2.WordWrap = False
        '
        'DivCnt
        '
        Me.DivCnt.Height = 18.0!
        Me.DivCnt.Left = 618.0!
        Me.DivCnt.Name = "DivCnt"
        Me.DivCnt.Parent = DivGroupFooter
        Me.DivCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DivCnt.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivCnt.Top = 7.2!
        Me.DivCnt.Width = 53.952!
        Me.DivCnt.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 2.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = DivGroupFooter
        Me.DbATLine3.X1 = 9.6!
        Me.DbATLine3.X2 = 750.0!
        Me.DbATLine3.Y1 = 10.08!
        Me.DbATLine3.Y2 = 10.08!
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineWeight = 2.0!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = DivGroupFooter
        Me.DbATLine5.X1 = 9.6!
        Me.DbATLine5.X2 = 750.0!
        Me.DbATLine5.Y1 = 6.0!
        Me.DbATLine5.Y2 = 6.0!
        '
        'DivGroup
        '
        DivGroup.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DescLab, Me.DbATLabel4, Me.DbATLine7, Me.DbATLabel10, Me.DbATLabel9, Me.DbATLabel8, Me.DbATLabel6, Me.DbATLabel3, Me.DivGrpName, Me.DivGrpDeclare, Me.DbATLine6})
        DivGroup.Height = 60.0!
        DivGroup.Index = 2
        DivGroup.IsDirty = False
        DivGroup.Name = "DivGroup"
        AddHandler DivGroup.Initialize, AddressOf Me.DivGroup_Initialize
        '
        'DescLab
        '
        Me.DescLab.ForeColor = System.Drawing.Color.DarkGreen
        Me.DescLab.Height = 24.0!
        Me.DescLab.Left = 18.0!
        Me.DescLab.Name = "DescLab"
        Me.DescLab.Parent = DivGroup
        Me.DescLab.Text = "DescLab"
        Me.DescLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescLab.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescLab.Top = 6.0!
        Me.DescLab.Visible = False
        Me.DescLab.Width = 594.096!
        Me.DescLab.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 66.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = DivGroup
        Me.DbATLabel4.Text = "Place"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 36.0!
        Me.DbATLabel4.Width = 41.952!
        Me.DbATLabel4.WordWrap = False
        '
        'DbATLine7
        '
        Me.DbATLine7.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine7.LineColor = System.Drawing.Color.DarkGray
        Me.DbATLine7.LineWeight = 1.5!
        Me.DbATLine7.Name = "DbATLine7"
        Me.DbATLine7.Parent = DivGroup
        Me.DbATLine7.X1 = 9.6!
        Me.DbATLine7.X2 = 749.952!
        Me.DbATLine7.Y1 = 57.6!
        Me.DbATLine7.Y2 = 57.6!
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel10.Height = 18.0!
        Me.DbATLabel10.Left = 144.0!
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = DivGroup
        Me.DbATLabel10.Text = "Division Points"
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 36.0!
        Me.DbATLabel10.Width = 78.096!
        Me.DbATLabel10.WordWrap = False
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel9.Height = 18.0!
        Me.DbATLabel9.Left = 246.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = DivGroup
        Me.DbATLabel9.Text = "Exh. No."
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 36.0!
        Me.DbATLabel9.Width = 77.952!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel8.Height = 18.0!
        Me.DbATLabel8.Left = 336.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = DivGroup
        Me.DbATLabel8.Text = "Owner Name"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 36.0!
        Me.DbATLabel8.Width = 144.0!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 498.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = DivGroup
        Me.DbATLabel6.Text = "Member No."
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 36.0!
        Me.DbATLabel6.Width = 77.952!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel3.Height = 24.0!
        Me.DbATLabel3.Left = 36.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = DivGroup
        Me.DbATLabel3.Text = "DIV."
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 0.0!
        Me.DbATLabel3.Width = 36.096!
        Me.DbATLabel3.WordWrap = False
        '
        'DivGrpName
        '
        Me.DivGrpName.CanGrow = False
        Me.DivGrpName.CanShrink = True
        Me.DivGrpName.ForeColor = System.Drawing.Color.Gray
        Me.DivGrpName.Height = 24.0!
        Me.DivGrpName.Left = 144.0!
        Me.DivGrpName.Name = "DivGrpName"
        Me.DivGrpName.Parent = DivGroup
        Me.DivGrpName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DivGrpName.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivGrpName.Top = 0.0!
        Me.DivGrpName.Width = 402.0!
        Me.DivGrpName.WordWrap = False
        '
        'DivGrpDeclare
        '
        Me.DivGrpDeclare.CanGrow = False
        Me.DivGrpDeclare.CanShrink = True
        Me.DivGrpDeclare.Height = 24.0!
        Me.DivGrpDeclare.Left = 78.0!
        Me.DivGrpDeclare.Name = "DivGrpDeclare"
        Me.DivGrpDeclare.Parent = DivGroup
        Me.DivGrpDeclare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DivGrpDeclare.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DivGrpDeclare.Top = 0.0!
        Me.DivGrpDeclare.Width = 42.0!
        Me.DivGrpDeclare.WordWrap = False
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2.0!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = DivGroup
        Me.DbATLine6.X1 = 9.6!
        Me.DbATLine6.X2 = 749.952!
        Me.DbATLine6.Y1 = 30.0!
        Me.DbATLine6.Y2 = 30.0!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DVS0_L, Me.DVS4, Me.DVS3, Me.DVS2, Me.DVS1})
        Me.Detail.Height = 19.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'DVS0_L
        '
        Me.DVS0_L.ForeColor = System.Drawing.Color.DimGray
        Me.DVS0_L.Height = 18.0!
        Me.DVS0_L.Left = 48.048!
        Me.DVS0_L.Name = "DVS0_L"
        Me.DVS0_L.Parent = Me.Detail
        Me.DVS0_L.Text = "DVS0_L"
        Me.DVS0_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DVS0_L.Top = 0.0!
        Me.DVS0_L.Width = 41.952!
        Me.DVS0_L.WordWrap = False
        '
        'DVS4
        '
        Me.DVS4.Height = 18.0!
        Me.DVS4.Left = 498.0!
        Me.DVS4.Name = "DVS4"
        Me.DVS4.Parent = Me.Detail
        Me.DVS4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DVS4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVS4.Top = 0.0!
        Me.DVS4.Width = 77.952!
        Me.DVS4.WordWrap = False
        '
        'DVS3
        '
        Me.DVS3.CanShrink = True
        Me.DVS3.Height = 18.0!
        Me.DVS3.Left = 336.0!
        Me.DVS3.Name = "DVS3"
        Me.DVS3.Parent = Me.Detail
        Me.DVS3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DVS3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVS3.Top = 0.0!
        Me.DVS3.Width = 144.0!
        Me.DVS3.WordWrap = False
        '
        'DVS2
        '
        Me.DVS2.CanShrink = True
        Me.DVS2.Height = 18.0!
        Me.DVS2.Left = 246.0!
        Me.DVS2.Name = "DVS2"
        Me.DVS2.Parent = Me.Detail
        Me.DVS2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DVS2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVS2.Top = 0.0!
        Me.DVS2.Width = 77.952!
        Me.DVS2.WordWrap = False
        '
        'DVS1
        '
        Me.DVS1.CanShrink = True
        Me.DVS1.Height = 18.0!
        Me.DVS1.Left = 162.0!
        Me.DVS1.Name = "DVS1"
        Me.DVS1.Parent = Me.Detail
        Me.DVS1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DVS1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVS1.Top = 0.0!
        Me.DVS1.Width = 48.0!
        Me.DVS1.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 51.0!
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
        Me.Fnote.Top = 30.0!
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
        Me.lblPageNo.Top = 30.0!
        Me.lblPageNo.Width = 138.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine8, Me.ShowName, Me.ListOclass, Me.DbATLine1, Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.RepDate, Me.DbATLabel1, Me.ShowDate, Me.DbATLabel14, Me.ShoCtyNsta, Me.RptTypN})
        Me.ReportHeader.Height = 349.0!
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'DbATLine8
        '
        Me.DbATLine8.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine8.LineWeight = 1.5!
        Me.DbATLine8.Name = "DbATLine8"
        Me.DbATLine8.Parent = Me.ReportHeader
        Me.DbATLine8.X1 = 9.6!
        Me.DbATLine8.X2 = 749.952!
        Me.DbATLine8.Y1 = 186.0!
        Me.DbATLine8.Y2 = 186.0!
        '
        'ShowName
        '
        Me.ShowName.ForeColor = System.Drawing.Color.Black
        Me.ShowName.Height = 36.0!
        Me.ShowName.Left = 9.6!
        Me.ShowName.Name = "ShowName"
        Me.ShowName.Parent = Me.ReportHeader
        Me.ShowName.Text = ""
        Me.ShowName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowName.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowName.Top = 186.0!
        Me.ShowName.Width = 732.0!
        Me.ShowName.WordWrap = False
        '
        'ListOclass
        '
        Me.ListOclass.ForeColor = System.Drawing.Color.Blue
        Me.ListOclass.Height = 78.0!
        Me.ListOclass.Left = 9.6!
        Me.ListOclass.Name = "ListOclass"
        Me.ListOclass.Parent = Me.ReportHeader
        Me.ListOclass.Text = "ListOclass"
        Me.ListOclass.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListOclass.Top = 268.8!
        Me.ListOclass.Visible = False
        Me.ListOclass.Width = 708.096!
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
        Me.DbATLine1.X1 = 9.6!
        Me.DbATLine1.X2 = 749.952!
        Me.DbATLine1.Y1 = 265.92!
        Me.DbATLine1.Y2 = 265.92!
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
        Me.Org4.Top = 84.0!
        Me.Org4.Width = 474.048!
        Me.Org4.WordWrap = False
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
        Me.Org5.Top = 102.0!
        Me.Org5.Width = 180.048!
        Me.Org5.WordWrap = False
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
        Me.Org6.Top = 102.0!
        Me.Org6.Width = 282.048!
        Me.Org6.WordWrap = False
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
        Me.Org3.Top = 66.0!
        Me.Org3.Width = 198.048!
        Me.Org3.WordWrap = False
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
        Me.Org2.Top = 66.0!
        Me.Org2.Width = 264.048!
        Me.Org2.WordWrap = False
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
        Me.Org1.Top = 0.0!
        Me.Org1.Width = 474.0!
        '
        'RptLogo
        '
        Me.RptLogo.Height = 144.0!
        Me.RptLogo.Left = 18.0!
        Me.RptLogo.Name = "RptLogo"
        Me.RptLogo.Parent = Me.ReportHeader
        Me.RptLogo.PictureAlignment = CType(2, dbAutoTrack.DataReports.PictureAlignment)
        Me.RptLogo.SizeMode = CType(1, dbAutoTrack.DataReports.SizeMode)
        Me.RptLogo.Top = 0.0!
        Me.RptLogo.Width = 192.0!
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 498.0!
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.ReportHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 156.0!
        Me.RepDate.Width = 132.0!
        Me.RepDate.WordWrap = False
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 420.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.ReportHeader
        Me.DbATLabel1.Text = "Report Date:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 156.0!
        Me.DbATLabel1.Width = 78.0!
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 24.0!
        Me.ShowDate.Left = 162.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.ReportHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 240.0!
        Me.ShowDate.Width = 162.0!
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 36.0!
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.ReportHeader
        Me.DbATLabel14.Text = "Date of Event"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 243.0!
        Me.DbATLabel14.Width = 120.0!
        Me.DbATLabel14.WordWrap = False
        '
        'ShoCtyNsta
        '
        Me.ShoCtyNsta.ForeColor = System.Drawing.Color.Black
        Me.ShoCtyNsta.Height = 18.0!
        Me.ShoCtyNsta.Left = 9.6!
        Me.ShoCtyNsta.Name = "ShoCtyNsta"
        Me.ShoCtyNsta.Parent = Me.ReportHeader
        Me.ShoCtyNsta.Text = ""
        Me.ShoCtyNsta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShoCtyNsta.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoCtyNsta.Top = 222.0!
        Me.ShoCtyNsta.Width = 744.0!
        Me.ShoCtyNsta.WordWrap = False
        '
        'RptTypN
        '
        Me.RptTypN.ForeColor = System.Drawing.Color.Black
        Me.RptTypN.Height = 18.0!
        Me.RptTypN.Left = 30.0!
        Me.RptTypN.Name = "RptTypN"
        Me.RptTypN.Parent = Me.ReportHeader
        Me.RptTypN.Text = ""
        Me.RptTypN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN.Top = 156.0!
        Me.RptTypN.Width = 192.0!
        Me.RptTypN.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'RptDivPts
        '
        Me.ReportWidth = 767.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, DivGroup, Me.Detail, DivGroupFooter, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
