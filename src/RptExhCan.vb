''' <summary>
''' Cancelled entries grouped per exhibitor, with a refund subtotal per group and a sheet total in
''' the report footer.
''' </summary>
Public Class RptExhCan
    Inherits dbAutoTrack.DataReports.Design.dbATReport

#Region " This code added automatically by dbAutoTrack.DataReports "
    ''' <summary>
    ''' Chains to the parameterless constructor so InitializeComponent builds the layout first, then
    ''' registers the report with the given container, so disposing that container also disposes
    ''' this report.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub
    ''' <summary>
    ''' Builds every section and control through InitializeComponent, and the container constructor
    ''' runs this one too.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Required by the Windows.Forms Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by dbATReports
    'It can be modified using the dbAutoTrack.DataReports.Design
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose; on the finalizer path
        ' (disposing False) they are left alone, while the base cleanup below runs in both cases.
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' The detail-row text boxes sit under the CanGroup column headings: Can1 at 78 under Exhibitor
    ''' Name, Can2 at 300 under Class, Can3 right-aligned ending at 540 under When, and Can4 at 648
    ''' under Amt.
    ''' </summary>
    Friend WithEvents Can4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Can1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Can2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    ''' <summary>
    ''' The group footer holds GrpSub; KeepTogether keeps the subtotal, its label and the double
    ''' rule at heights 36 and 40.08 on one page.
    ''' </summary>
    Friend WithEvents CanGroupFooter As dbAutoTrack.DataReports.GroupFooter
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    ''' <summary>
    ''' The group header is printed before each group's detail rows, and its Initialize handler sets
    ''' the subtotal that the footer later shows.
    ''' </summary>
    Friend WithEvents CanGroup As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ReportHeader As dbAutoTrack.DataReports.ReportHeader
    Friend WithEvents RptTypN As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ReportFooter As dbAutoTrack.DataReports.ReportFooter
    Friend WithEvents ShowDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine8 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine7 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents ShoCtyNsta As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShowName As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GrpSubLbl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents CanTot As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Recnt As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ExhNo As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    ''' <summary>
    ''' Check box under the Paid heading, placed 3 down so its 12-high box sits centred in the
    ''' 18-high detail row.
    ''' </summary>
    Friend WithEvents PdCb As dbAutoTrack.DataReports.dbATCheckBox
    Friend WithEvents GrpSub As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Can3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.Can3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Can4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Can1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Can2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PdCb = New dbAutoTrack.DataReports.dbATCheckBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.CanGroupFooter = New dbAutoTrack.DataReports.GroupFooter
        Me.GrpSub = New dbAutoTrack.DataReports.dbATLabel
        Me.GrpSubLbl = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine
        Me.CanGroup = New dbAutoTrack.DataReports.GroupHeader
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.ExhNo = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.ShowDate = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine8 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine7 = New dbAutoTrack.DataReports.dbATLine
        Me.ShoCtyNsta = New dbAutoTrack.DataReports.dbATLabel
        Me.ShowName = New dbAutoTrack.DataReports.dbATLabel
        Me.RptTypN = New dbAutoTrack.DataReports.dbATLabel
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter
        Me.Recnt = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel13 = New dbAutoTrack.DataReports.dbATLabel
        Me.CanTot = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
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
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Can3, Me.Can4, Me.Can1, Me.Can2, Me.PdCb})
        Me.Detail.Height = 18
        Me.Detail.IsDirty = False
        Me.Detail.Name = "Detail"
        '
        'Can3
        '
        Me.Can3.CanShrink = True
        Me.Can3.Height = 16.32!
        Me.Can3.Left = 378
        Me.Can3.Name = "Can3"
        Me.Can3.Parent = Me.Detail
        Me.Can3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Can3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Can3.Top = 0
        Me.Can3.Width = 162.048!
        Me.Can3.WordWrap = False
        '
        'Can4
        '
        Me.Can4.CanShrink = True
        Me.Can4.Height = 16.32!
        Me.Can4.Left = 648
        Me.Can4.Name = "Can4"
        Me.Can4.Parent = Me.Detail
        Me.Can4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Can4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Can4.Top = 0
        Me.Can4.Width = 42.0!
        Me.Can4.WordWrap = False
        '
        'Can1
        '
        Me.Can1.CanShrink = True
        Me.Can1.Height = 16.32!
        Me.Can1.Left = 78
        Me.Can1.Name = "Can1"
        Me.Can1.Parent = Me.Detail
        Me.Can1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Can1.Top = 0
        Me.Can1.Width = 185.952!
        Me.Can1.WordWrap = False
        '
        'Can2
        '
        Me.Can2.CanShrink = True
        Me.Can2.Height = 16.32!
        Me.Can2.Left = 300
        Me.Can2.Name = "Can2"
        Me.Can2.Parent = Me.Detail
        Me.Can2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Can2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Can2.Top = 0
        Me.Can2.Width = 42.048!
        Me.Can2.WordWrap = False
        '
        'PdCb
        '
        Me.PdCb.Height = 12.0!
        Me.PdCb.Left = 576
        Me.PdCb.Name = "PdCb"
        Me.PdCb.Parent = Me.Detail
        Me.PdCb.Top = 3
        Me.PdCb.Width = 18.0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 26
        Me.PageFooter.IsDirty = False
        Me.PageFooter.Name = "PageFooter"
        '
        'Fnote
        '
        Me.Fnote.ForeColor = System.Drawing.Color.Gray
        Me.Fnote.Height = 16.32!
        Me.Fnote.Left = 42
        Me.Fnote.Name = "Fnote"
        Me.Fnote.Parent = Me.PageFooter
        Me.Fnote.Top = -0.096!
        Me.Fnote.Width = 468.0!
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 16.32!
        Me.lblPageNo.Left = 582
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.Top = -0.096!
        Me.lblPageNo.Width = 138.0!
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineStyle = dbAutoTrack.DataReports.LineStyle.BoldDashDotDot
        Me.DbATLine2.LineWeight = 1.5!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.CanGroupFooter
        Me.DbATLine2.X1 = 36.288!
        Me.DbATLine2.X2 = 708.0!
        Me.DbATLine2.Y1 = 6.912!
        Me.DbATLine2.Y2 = 6.912!
        '
        'CanGroupFooter
        '
        Me.CanGroupFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.GrpSub, Me.GrpSubLbl, Me.DbATLine3, Me.DbATLine5, Me.DbATLine2})
        Me.CanGroupFooter.Height = 48
        Me.CanGroupFooter.IsDirty = False
        Me.CanGroupFooter.KeepTogether = True
        Me.CanGroupFooter.Name = "CanGroupFooter"
        '
        'GrpSub
        '
        Me.GrpSub.ForeColor = System.Drawing.Color.Black
        Me.GrpSub.Height = 18.0!
        Me.GrpSub.Left = 624
        Me.GrpSub.Name = "GrpSub"
        Me.GrpSub.Parent = Me.CanGroupFooter
        Me.GrpSub.Text = "-0-"
        Me.GrpSub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GrpSub.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpSub.Top = 9.6!
        Me.GrpSub.Width = 66.096!
        Me.GrpSub.WordWrap = False
        '
        'GrpSubLbl
        '
        Me.GrpSubLbl.ForeColor = System.Drawing.Color.Blue
        Me.GrpSubLbl.Height = 18.0!
        Me.GrpSubLbl.Left = 474
        Me.GrpSubLbl.Name = "GrpSubLbl"
        Me.GrpSubLbl.Parent = Me.CanGroupFooter
        Me.GrpSubLbl.Text = "Exhibitor Refund Total"
        Me.GrpSubLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GrpSubLbl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpSubLbl.Top = 9.6!
        Me.GrpSubLbl.Width = 144.096!
        Me.GrpSubLbl.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 2.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.CanGroupFooter
        Me.DbATLine3.X1 = 0
        Me.DbATLine3.X2 = 744.0!
        Me.DbATLine3.Y1 = 40.08!
        Me.DbATLine3.Y2 = 40.08!
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineWeight = 2.0!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = Me.CanGroupFooter
        Me.DbATLine5.X1 = 0
        Me.DbATLine5.X2 = 744.0!
        Me.DbATLine5.Y1 = 36.0!
        Me.DbATLine5.Y2 = 36.0!
        '
        'CanGroup
        '
        Me.CanGroup.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel7, Me.DbATLabel2, Me.DbATLabel4, Me.DbATLabel9, Me.DbATLabel5, Me.ExhNo, Me.DbATLabel12, Me.DbATLabel10, Me.DbATLabel6, Me.DbATLine6})
        Me.CanGroup.Height = 52
        Me.CanGroup.Index = 2
        Me.CanGroup.IsDirty = False
        Me.CanGroup.KeepTogether = True
        Me.CanGroup.Name = "CanGroup"
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel7.Height = 18.0!
        Me.DbATLabel7.Left = 462
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.CanGroup
        Me.DbATLabel7.Text = "When"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 24.0!
        Me.DbATLabel7.Width = 42.048!
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 450
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.CanGroup
        Me.DbATLabel2.Text = "Cancelled"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 6.0!
        Me.DbATLabel2.Width = 66.048!
        Me.DbATLabel2.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 300
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.CanGroup
        Me.DbATLabel4.Text = "Class"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 24.0!
        Me.DbATLabel4.Width = 42.048!
        Me.DbATLabel4.WordWrap = False
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel9.Height = 18.0!
        Me.DbATLabel9.Left = 654
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.CanGroup
        Me.DbATLabel9.Text = "Amt."
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 24.0!
        Me.DbATLabel9.Width = 42.048!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel5.Height = 18.0!
        Me.DbATLabel5.Left = 564
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.CanGroup
        Me.DbATLabel5.Text = "Paid"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 24.0!
        Me.DbATLabel5.Width = 42.048!
        Me.DbATLabel5.WordWrap = False
        '
        'ExhNo
        '
        Me.ExhNo.CanShrink = True
        Me.ExhNo.Height = 24.0!
        Me.ExhNo.Left = 120
        Me.ExhNo.Name = "ExhNo"
        Me.ExhNo.Parent = Me.CanGroup
        Me.ExhNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExhNo.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhNo.Top = 0
        Me.ExhNo.Width = 90.048!
        Me.ExhNo.WordWrap = False
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel12.Height = 18.0!
        Me.DbATLabel12.Left = 18
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.CanGroup
        Me.DbATLabel12.Text = "Exhibitor No."
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 3.36!
        Me.DbATLabel12.Width = 96.0!
        Me.DbATLabel12.WordWrap = False
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DbATLabel10.Height = 18.0!
        Me.DbATLabel10.Left = 288
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.CanGroup
        Me.DbATLabel10.Text = "Cancelled"
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 6.0!
        Me.DbATLabel10.Width = 66.048!
        Me.DbATLabel10.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 78
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.CanGroup
        Me.DbATLabel6.Text = "Exhibitor Name"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 24.0!
        Me.DbATLabel6.Width = 185.952!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2.0!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.CanGroup
        Me.DbATLine6.X1 = 36.288!
        Me.DbATLine6.X2 = 708.0!
        Me.DbATLine6.Y1 = 48.0!
        Me.DbATLine6.Y2 = 48.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.RepDate, Me.DbATLabel1, Me.ShowDate, Me.DbATLabel14, Me.DbATLine8, Me.DbATLine7, Me.ShoCtyNsta, Me.ShowName, Me.RptTypN})
        Me.ReportHeader.Height = 287
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Org4
        '
        Me.Org4.ForeColor = System.Drawing.Color.Gray
        Me.Org4.Height = 18.0!
        Me.Org4.Left = 240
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
        Me.Org5.Left = 240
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
        Me.Org6.Left = 432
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
        Me.Org3.Left = 516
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
        Me.Org2.Left = 240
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
        Me.Org1.Left = 240
        Me.Org1.Name = "Org1"
        Me.Org1.Parent = Me.ReportHeader
        Me.Org1.Text = ""
        Me.Org1.TextFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org1.Top = 0
        Me.Org1.Width = 474.0!
        '
        'RptLogo
        '
        Me.RptLogo.Height = 144.0!
        Me.RptLogo.Left = 18
        Me.RptLogo.Name = "RptLogo"
        Me.RptLogo.Parent = Me.ReportHeader
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.MiddleCenter
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.ScaleUp
        Me.RptLogo.Top = 0
        Me.RptLogo.Width = 192
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 582
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.ReportHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 258.0!
        Me.RepDate.Width = 132.0!
        Me.RepDate.WordWrap = False
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 504
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.ReportHeader
        Me.DbATLabel1.Text = "Report Date:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 258.0!
        Me.DbATLabel1.Width = 78.0!
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 24.0!
        Me.ShowDate.Left = 528
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.ReportHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 156.0!
        Me.ShowDate.Width = 162.0!
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 432
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.ReportHeader
        Me.DbATLabel14.Text = "Date of Event"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 159.0!
        Me.DbATLabel14.Width = 90.0!
        Me.DbATLabel14.WordWrap = False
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
        Me.DbATLine8.X1 = 0
        Me.DbATLine8.X2 = 744.0!
        Me.DbATLine8.Y1 = 192.0!
        Me.DbATLine8.Y2 = 192.0!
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
        Me.DbATLine7.X1 = 0
        Me.DbATLine7.X2 = 744.0!
        Me.DbATLine7.Y1 = 282.0!
        Me.DbATLine7.Y2 = 282.0!
        '
        'ShoCtyNsta
        '
        Me.ShoCtyNsta.ForeColor = System.Drawing.Color.Black
        Me.ShoCtyNsta.Height = 18.0!
        Me.ShoCtyNsta.Left = 0
        Me.ShoCtyNsta.Name = "ShoCtyNsta"
        Me.ShoCtyNsta.Parent = Me.ReportHeader
        Me.ShoCtyNsta.Text = ""
        Me.ShoCtyNsta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShoCtyNsta.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoCtyNsta.Top = 222.0!
        Me.ShoCtyNsta.Width = 744.0!
        Me.ShoCtyNsta.WordWrap = False
        '
        'ShowName
        '
        Me.ShowName.ForeColor = System.Drawing.Color.Black
        Me.ShowName.Height = 30.0!
        Me.ShowName.Left = 0
        Me.ShowName.Name = "ShowName"
        Me.ShowName.Parent = Me.ReportHeader
        Me.ShowName.Text = ""
        Me.ShowName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowName.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowName.Top = 192.0!
        Me.ShowName.Width = 744.0!
        Me.ShowName.WordWrap = False
        '
        'RptTypN
        '
        Me.RptTypN.ForeColor = System.Drawing.Color.Black
        Me.RptTypN.Height = 18.0!
        Me.RptTypN.Left = 18
        Me.RptTypN.Name = "RptTypN"
        Me.RptTypN.Parent = Me.ReportHeader
        Me.RptTypN.Text = ""
        Me.RptTypN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RptTypN.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN.Top = 162.0!
        Me.RptTypN.Width = 234.0!
        Me.RptTypN.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Recnt, Me.DbATLabel13, Me.CanTot, Me.DbATLabel3})
        Me.ReportFooter.Height = 32
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Recnt
        '
        Me.Recnt.ForeColor = System.Drawing.Color.Black
        Me.Recnt.Height = 18.0!
        Me.Recnt.Left = 210
        Me.Recnt.Name = "Recnt"
        Me.Recnt.Parent = Me.ReportFooter
        Me.Recnt.Text = "Recnt"
        Me.Recnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Recnt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recnt.Top = 6.0!
        Me.Recnt.Width = 66.096!
        Me.Recnt.WordWrap = False
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.SeaGreen
        Me.DbATLabel13.Height = 18.0!
        Me.DbATLabel13.Left = 108
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.ReportFooter
        Me.DbATLabel13.Text = "Total records"
        Me.DbATLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 6.0!
        Me.DbATLabel13.Width = 96.096!
        Me.DbATLabel13.WordWrap = False
        '
        'CanTot
        '
        Me.CanTot.ForeColor = System.Drawing.Color.Black
        Me.CanTot.Height = 18.0!
        Me.CanTot.Left = 624
        Me.CanTot.Name = "CanTot"
        Me.CanTot.Parent = Me.ReportFooter
        Me.CanTot.Text = "-0-"
        Me.CanTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CanTot.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CanTot.Top = 6.0!
        Me.CanTot.Width = 66.096!
        Me.CanTot.WordWrap = False
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.SeaGreen
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 480
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.ReportFooter
        Me.DbATLabel3.Text = "Refund Sheet Total"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 6.0!
        Me.DbATLabel3.Width = 138.096!
        Me.DbATLabel3.WordWrap = False
        '
        'RptExhCan
        '
        Me.ReportWidth = 744
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.CanGroup, Me.Detail, Me.CanGroupFooter, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

    ''' <summary>
    ''' Fills GrpSub once per group, before any of that group's detail rows are printed.
    ''' </summary>
    Private Sub CanGroup_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles CanGroup.Initialize
        ' Declared without a type, so Tempx is an Object, and the comparison and Format below
        ' resolve at run time on whatever type the field returns.
        Dim Tempx
        ' The sum is read while the group header is prepared, so it comes from the group's first
        ' record; the footer label only displays that value.
        Tempx = GetCurrentDBValue("CanGrpSum")
        ' A null group sum counts as zero so the comparison below never meets a DBNull.
        If IsDBNull(Tempx) Then
            Tempx = 0
        End If
        ' A missing sum is shown as "-0-", the same text the label carries by design, so a group
        ' with no refund reads the same either way.
        If Tempx = 0 Then
            GrpSub.Text = "-0-"
        Else
            ' Two decimals with thousands separators, e.g. 1234.5 prints as "1,234.50".
            GrpSub.Text = Format(Tempx, "#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Holds the next page number to print. This_ReportStart resets it and PageFooter_Initialize
    ''' advances it, so the count stays right only while these two handlers are its only writers.
    ''' </summary>
    Dim pageno As Integer

    Private Sub CanGroupFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles CanGroupFooter.Initialize

    End Sub

    ''' <summary>
    ''' Runs once before any section is laid out, so the counter and the logo visibility are both
    ''' set before the first page.
    ''' </summary>
    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Reset on every run so a report that is run again starts numbering at page 1.
        pageno = 1
        ' The logo area stays on the layout but is not drawn when pUseLogo is False.
        RptLogo.Visible = pUseLogo
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' This runs once per page before the counter moves on, e.g. a three-page report prints
        ' "Page 1 of 3" to "Page 3 of 3".
        lblPageNo.Text = "Page " & pageno.ToString & " of " & MaxPages.ToString
        ' Advanced after the text is built, so the label shows the current page and the next
        ' footer gets the following number.
        pageno += 1
    End Sub

End Class
