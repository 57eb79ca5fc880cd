Imports dbAutoTrack

''' <summary>
''' Lays out a member listing by age group with a page header, a detail section for one member, an
''' empty group header and footer, and a page footer. The page header holds grey column captions
''' plus empty labels for organisation, report type, date, age group and record count. Each detail
''' row shows ten text boxes in two 18-unit rows under those captions. The page number comes from
''' pageno: ReportStart resets it, and each page footer writes "Page n of MaxPages" and then
''' advances it.
''' </summary>
Public Class RptMemAge
    Inherits dbAutoTrack.DataReports.Design.dbATReport

#Region " Designer "

    'Required by the DataReports Designer
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New always runs this class's own parameterless constructor, so
        ' InitializeComponent is done before the report joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        ' The base report is built first, so its Sections and ReportWidth exist before
        ' InitializeComponent fills them.
        MyBase.New()

        'This call is required by the DataReports Designer.
        InitializeComponent()

    End Sub

    'DbATReport overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit dispose. The finalizer path passes
        ' False and leaves them alone.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base report is disposed on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the DataReports Designer
    Private components As System.ComponentModel.IContainer

    'Required by the DataReports Designer
    Private WithEvents PageHeader As DataReports.PageHeader
    ''' <summary>
    ''' The detail section is 45 units high: two 18-unit text rows at tops 0 and 18, then a dotted
    ''' rule at 42. KeepTogether keeps a member's two rows on one page.
    ''' </summary>
    Private WithEvents Detail As DataReports.Detail
    Friend WithEvents lblPageNo As DataReports.dbATLabel
    Friend WithEvents Fnote As DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As DataReports.dbATLabel
    Friend WithEvents OrgName2 As DataReports.dbATLabel
    Friend WithEvents DbATLine4 As DataReports.dbATLine
    Friend WithEvents RepDate As DataReports.dbATLabel
    Friend WithEvents RptTypN2 As DataReports.dbATLabel
    Friend WithEvents DbATLine3 As DataReports.dbATLine
    Friend WithEvents DbATLabel16 As DataReports.dbATLabel
    Friend WithEvents RecCnt As DataReports.dbATLabel
    ''' <summary>
    ''' The group header and footer both have height 0, so they add no space between detail rows.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataReports.GroupFooter
    ''' <summary>
    ''' Each MA box lines up with the caption at about the same Left and row. For example, MA1 at
    ''' left 0 sits under "Mem. No.", MA4 at 126 under "Age", and MA10 at 642 under "Points".
    ''' </summary>
    Friend WithEvents MA6 As DataReports.dbATTextBox
    ''' <summary>
    ''' AgeRange and RecCnt have empty text in the layout. They sit at top 78 beside the "Age
    ''' Group:" and "Members on this Report" captions.
    ''' </summary>
    Friend WithEvents AgeRange As DataReports.dbATLabel
    Friend WithEvents DbATLabel15 As DataReports.dbATLabel
    Friend WithEvents DbATLine2 As DataReports.dbATLine
    Friend WithEvents MA4 As DataReports.dbATTextBox
    Friend WithEvents MA3 As DataReports.dbATTextBox
    Friend WithEvents MA9 As DataReports.dbATTextBox
    Friend WithEvents MA10 As DataReports.dbATTextBox
    Friend WithEvents MA8 As DataReports.dbATTextBox
    Friend WithEvents MA7 As DataReports.dbATTextBox
    Friend WithEvents MA2 As DataReports.dbATTextBox
    Friend WithEvents MA1 As DataReports.dbATTextBox
    Friend WithEvents MA5 As DataReports.dbATTextBox
    Friend WithEvents DbATLabel3 As DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As DataReports.dbATLabel
    Friend WithEvents DbATLine1 As DataReports.dbATLine
    Friend WithEvents DbATLabel4 As DataReports.dbATLabel
    Friend WithEvents DbATLabel5 As DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As DataReports.dbATLabel
    Friend WithEvents DbATLabel12 As DataReports.dbATLabel
    Friend WithEvents DbATLabel13 As DataReports.dbATLabel
    Private WithEvents PageFooter As DataReports.PageFooter

    'NOTE: The following procedure is required by the DataReports Designer
    'It can be modified using the DataReports Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataReports.PageHeader()
        Me.DbATLabel3 = New DataReports.dbATLabel()
        Me.DbATLabel2 = New DataReports.dbATLabel()
        Me.DbATLine1 = New DataReports.dbATLine()
        Me.DbATLabel4 = New DataReports.dbATLabel()
        Me.DbATLabel5 = New DataReports.dbATLabel()
        Me.DbATLabel6 = New DataReports.dbATLabel()
        Me.DbATLabel7 = New DataReports.dbATLabel()
        Me.DbATLabel8 = New DataReports.dbATLabel()
        Me.DbATLabel9 = New DataReports.dbATLabel()
        Me.DbATLabel12 = New DataReports.dbATLabel()
        Me.DbATLabel13 = New DataReports.dbATLabel()
        Me.AgeRange = New DataReports.dbATLabel()
        Me.DbATLabel15 = New DataReports.dbATLabel()
        Me.DbATLabel1 = New DataReports.dbATLabel()
        Me.OrgName2 = New DataReports.dbATLabel()
        Me.DbATLine4 = New DataReports.dbATLine()
        Me.RepDate = New DataReports.dbATLabel()
        Me.RptTypN2 = New DataReports.dbATLabel()
        Me.DbATLine3 = New DataReports.dbATLine()
        Me.DbATLabel16 = New DataReports.dbATLabel()
        Me.RecCnt = New DataReports.dbATLabel()
        Me.Detail = New DataReports.Detail()
        Me.DbATLine2 = New DataReports.dbATLine()
        Me.MA4 = New DataReports.dbATTextBox()
        Me.MA3 = New DataReports.dbATTextBox()
        Me.MA9 = New DataReports.dbATTextBox()
        Me.MA10 = New DataReports.dbATTextBox()
        Me.MA8 = New DataReports.dbATTextBox()
        Me.MA7 = New DataReports.dbATTextBox()
        Me.MA2 = New DataReports.dbATTextBox()
        Me.MA1 = New DataReports.dbATTextBox()
        Me.MA5 = New DataReports.dbATTextBox()
        Me.MA6 = New DataReports.dbATTextBox()
        Me.PageFooter = New DataReports.PageFooter()
        Me.lblPageNo = New DataReports.dbATLabel()
        Me.Fnote = New DataReports.dbATLabel()
        Me.GroupHeader1 = New DataReports.GroupHeader()
        Me.GroupFooter1 = New DataReports.GroupFooter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataReports.dbATControl() {Me.DbATLabel3, Me.DbATLabel2, Me.DbATLine1, Me.DbATLabel4, Me.DbATLabel5, Me.DbATLabel6, Me.DbATLabel7, Me.DbATLabel8, Me.DbATLabel9, Me.DbATLabel12, Me.DbATLabel13, Me.AgeRange, Me.DbATLabel15, Me.DbATLabel1, Me.OrgName2, Me.DbATLine4, Me.RepDate, Me.RptTypN2, Me.DbATLine3, Me.DbATLabel16, Me.RecCnt})
        Me.PageHeader.Height = 178.0!
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel3.Height = 24.0!
        Me.DbATLabel3.Left = 126.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.PageHeader
        Me.DbATLabel3.Text = "Age"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 144.0!
        Me.DbATLabel3.Width = 72.0!
        Me.DbATLabel3.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel2.Height = 24.0!
        Me.DbATLabel2.Left = 114.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.PageHeader
        Me.DbATLabel2.Text = "Birthdate"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 120.0!
        Me.DbATLabel2.Width = 84.0!
        Me.DbATLabel2.WordWrap = False
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineWeight = 2.0!
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.PageHeader
        Me.DbATLine1.X1 = 0.0!
        Me.DbATLine1.X2 = 744.0!
        Me.DbATLine1.Y1 = 174.0!
        Me.DbATLine1.Y2 = 174.0!
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel4.Height = 24.0!
        Me.DbATLabel4.Left = 222.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.PageHeader
        Me.DbATLabel4.Text = "Member Name"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 120.0!
        Me.DbATLabel4.Width = 192.0!
        Me.DbATLabel4.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel5.Height = 24.0!
        Me.DbATLabel5.Left = 234.0!
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.PageHeader
        Me.DbATLabel5.Text = "Misc ID"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 144.0!
        Me.DbATLabel5.Width = 168.0!
        Me.DbATLabel5.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel6.Height = 24.0!
        Me.DbATLabel6.Left = 450.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.PageHeader
        Me.DbATLabel6.Text = "City"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 120.0!
        Me.DbATLabel6.Width = 144.0!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel7.Height = 24.0!
        Me.DbATLabel7.Left = 462.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.PageHeader
        Me.DbATLabel7.Text = "State"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 144.0!
        Me.DbATLabel7.Width = 144.0!
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel8.Height = 24.0!
        Me.DbATLabel8.Left = 642.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.PageHeader
        Me.DbATLabel8.Text = "Points"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 144.0!
        Me.DbATLabel8.Width = 72.0!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel9.Height = 24.0!
        Me.DbATLabel9.Left = 630.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.PageHeader
        Me.DbATLabel9.Text = "Phone"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 120.0!
        Me.DbATLabel9.Width = 72.0!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel12.Height = 24.0!
        Me.DbATLabel12.Left = 0.0!
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.PageHeader
        Me.DbATLabel12.Text = "Mem. No."
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 120.0!
        Me.DbATLabel12.Width = 72.0!
        Me.DbATLabel12.WordWrap = False
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel13.Height = 24.0!
        Me.DbATLabel13.Left = 12.0!
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.PageHeader
        Me.DbATLabel13.Text = "Reg. No."
        Me.DbATLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 144.0!
        Me.DbATLabel13.Width = 72.0!
        Me.DbATLabel13.WordWrap = False
        '
        'AgeRange
        '
        Me.AgeRange.ForeColor = System.Drawing.Color.Black
        Me.AgeRange.Height = 18.0!
        Me.AgeRange.Left = 120.0!
        Me.AgeRange.Name = "AgeRange"
        Me.AgeRange.Parent = Me.PageHeader
        Me.AgeRange.Text = ""
        Me.AgeRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AgeRange.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeRange.Top = 78.0!
        Me.AgeRange.Width = 102.0!
        Me.AgeRange.WordWrap = False
        '
        'DbATLabel15
        '
        Me.DbATLabel15.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel15.Height = 18.0!
        Me.DbATLabel15.Left = 36.0!
        Me.DbATLabel15.Name = "DbATLabel15"
        Me.DbATLabel15.Parent = Me.PageHeader
        Me.DbATLabel15.Text = "Age Group:"
        Me.DbATLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel15.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel15.Top = 78.0!
        Me.DbATLabel15.Width = 84.0!
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 456.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.PageHeader
        Me.DbATLabel1.Text = "Members on this Report"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 78.0!
        Me.DbATLabel1.Width = 138.0!
        '
        'OrgName2
        '
        Me.OrgName2.ForeColor = System.Drawing.Color.Gray
        Me.OrgName2.Height = 18.0!
        Me.OrgName2.Left = 12.0!
        Me.OrgName2.Name = "OrgName2"
        Me.OrgName2.Parent = Me.PageHeader
        Me.OrgName2.Text = ""
        Me.OrgName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OrgName2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgName2.Top = 0.0!
        Me.OrgName2.Width = 480.0!
        Me.OrgName2.WordWrap = False
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 2.0!
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.PageHeader
        Me.DbATLine4.X1 = 0.0!
        Me.DbATLine4.X2 = 744.0!
        Me.DbATLine4.Y1 = 108.0!
        Me.DbATLine4.Y2 = 108.0!
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 534.0!
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.PageHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 30.0!
        Me.RepDate.Width = 180.0!
        Me.RepDate.WordWrap = False
        '
        'RptTypN2
        '
        Me.RptTypN2.ForeColor = System.Drawing.Color.Black
        Me.RptTypN2.Height = 18.0!
        Me.RptTypN2.Left = 24.0!
        Me.RptTypN2.Name = "RptTypN2"
        Me.RptTypN2.Parent = Me.PageHeader
        Me.RptTypN2.Text = ""
        Me.RptTypN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN2.Top = 42.0!
        Me.RptTypN2.Width = 264.0!
        Me.RptTypN2.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 1.5!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.PageHeader
        Me.DbATLine3.X1 = 0.0!
        Me.DbATLine3.X2 = 744.0!
        Me.DbATLine3.Y1 = 114.0!
        Me.DbATLine3.Y2 = 114.0!
        '
        'DbATLabel16
        '
        Me.DbATLabel16.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel16.Height = 18.0!
        Me.DbATLabel16.Left = 456.0!
        Me.DbATLabel16.Name = "DbATLabel16"
        Me.DbATLabel16.Parent = Me.PageHeader
        Me.DbATLabel16.Text = "Report Date:"
        Me.DbATLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel16.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel16.Top = 30.0!
        Me.DbATLabel16.Width = 78.0!
        '
        'RecCnt
        '
        Me.RecCnt.ForeColor = System.Drawing.Color.Black
        Me.RecCnt.Height = 18.0!
        Me.RecCnt.Left = 594.0!
        Me.RecCnt.Name = "RecCnt"
        Me.RecCnt.Parent = Me.PageHeader
        Me.RecCnt.Text = ""
        Me.RecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RecCnt.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecCnt.Top = 78.0!
        Me.RecCnt.Width = 84.0!
        Me.RecCnt.WordWrap = False
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataReports.dbATControl() {Me.DbATLine2, Me.MA4, Me.MA3, Me.MA9, Me.MA10, Me.MA8, Me.MA7, Me.MA2, Me.MA1, Me.MA5, Me.MA6})
        Me.Detail.Height = 45.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineStyle = DataReports.LineStyle.[Dotted]
        Me.DbATLine2.LineWeight = 1.0!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.Detail
        Me.DbATLine2.X1 = 0.0!
        Me.DbATLine2.X2 = 744.0!
        Me.DbATLine2.Y1 = 42.0!
        Me.DbATLine2.Y2 = 42.0!
        '
        'MA4
        '
        Me.MA4.CanShrink = True
        Me.MA4.Height = 18.0!
        Me.MA4.Left = 126.0!
        Me.MA4.Name = "MA4"
        Me.MA4.Parent = Me.Detail
        Me.MA4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA4.Top = 18.0!
        Me.MA4.Width = 42.0!
        Me.MA4.WordWrap = False
        '
        'MA3
        '
        Me.MA3.CanShrink = True
        Me.MA3.Height = 18.0!
        Me.MA3.Left = 114.0!
        Me.MA3.Name = "MA3"
        Me.MA3.Parent = Me.Detail
        Me.MA3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA3.Top = 0.0!
        Me.MA3.Width = 90.0!
        Me.MA3.WordWrap = False
        '
        'MA9
        '
        Me.MA9.CanShrink = True
        Me.MA9.Height = 18.0!
        Me.MA9.Left = 630.0!
        Me.MA9.Name = "MA9"
        Me.MA9.Parent = Me.Detail
        Me.MA9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA9.Top = 0.0!
        Me.MA9.Width = 102.0!
        Me.MA9.WordWrap = False
        '
        'MA10
        '
        Me.MA10.CanShrink = True
        Me.MA10.Height = 18.0!
        Me.MA10.Left = 642.0!
        Me.MA10.Name = "MA10"
        Me.MA10.Parent = Me.Detail
        Me.MA10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA10.Top = 18.0!
        Me.MA10.Width = 78.0!
        Me.MA10.WordWrap = False
        '
        'MA8
        '
        Me.MA8.CanShrink = True
        Me.MA8.Height = 18.0!
        Me.MA8.Left = 462.0!
        Me.MA8.Name = "MA8"
        Me.MA8.Parent = Me.Detail
        Me.MA8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA8.Top = 18.0!
        Me.MA8.Width = 144.0!
        Me.MA8.WordWrap = False
        '
        'MA7
        '
        Me.MA7.CanShrink = True
        Me.MA7.Height = 18.0!
        Me.MA7.Left = 450.0!
        Me.MA7.Name = "MA7"
        Me.MA7.Parent = Me.Detail
        Me.MA7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA7.Top = 0.0!
        Me.MA7.Width = 168.0!
        Me.MA7.WordWrap = False
        '
        'MA2
        '
        Me.MA2.CanShrink = True
        Me.MA2.Height = 18.0!
        Me.MA2.Left = 12.0!
        Me.MA2.Name = "MA2"
        Me.MA2.Parent = Me.Detail
        Me.MA2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA2.Top = 18.0!
        Me.MA2.Width = 90.0!
        Me.MA2.WordWrap = False
        '
        'MA1
        '
        Me.MA1.CanShrink = True
        Me.MA1.Height = 18.0!
        Me.MA1.Left = 0.0!
        Me.MA1.Name = "MA1"
        Me.MA1.Parent = Me.Detail
        Me.MA1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA1.Top = 0.0!
        Me.MA1.Width = 90.0!
        Me.MA1.WordWrap = False
        '
        'MA5
        '
        Me.MA5.CanShrink = True
        Me.MA5.Height = 18.0!
        Me.MA5.Left = 222.0!
        Me.MA5.Name = "MA5"
        Me.MA5.Parent = Me.Detail
        Me.MA5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA5.Top = 0.0!
        Me.MA5.Width = 216.0!
        Me.MA5.WordWrap = False
        '
        'MA6
        '
        Me.MA6.CanShrink = True
        Me.MA6.Height = 18.0!
        Me.MA6.Left = 234.0!
        Me.MA6.Name = "MA6"
        Me.MA6.Parent = Me.Detail
        Me.MA6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MA6.Top = 18.0!
        Me.MA6.Width = 192.0!
        Me.MA6.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataReports.dbATControl() {Me.lblPageNo, Me.Fnote})
        Me.PageFooter.Height = 25.0!
        Me.PageFooter.IsDirty = False
        Me.PageFooter.Name = "PageFooter"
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
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Index = 1
        Me.GroupHeader1.IsDirty = False
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportWidth
        '
        Me.ReportWidth = 744.0!
        '
        'Sections
        '
        Me.Sections.AddRange(New DataReports.Section() {Me.PageHeader, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' Page number that the next page footer will print.
    ''' </summary>
    Private pageno As Integer

    ''' <summary>
    ''' Runs at the start of each report run, so running the same instance again restarts numbering
    ''' at 1 instead of carrying on from the last run.
    ''' </summary>
    Private Sub This_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' pageno starts at 0 as an Integer field. If no reset ran before the first footer, page
        ' one would read "Page 0".
        pageno = 1
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Initialize
        ' The text is built before the counter moves on, so the first footer reads "Page 1 of ..."
        ' and each later footer shows the next number.
        Me.lblPageNo.Text = "Page " & pageno.ToString & " of " & Me.MaxPages.ToString
        ' After a three-page run pageno holds 4, and it stays there until the next ReportStart.
        pageno = pageno + 1
    End Sub


End Class
