<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptMosRsltSht
    Inherits dbAutoTrack.DataReports.Design.dbATReport
    'Required by the Data Environment designer    
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()

        'Required for Windows.Forms Class Composition Designer support    
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub
    'UserControl overrides Dispose to clean up the component list.    
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(disposing)
    End Sub
    'Required by the Data Environment designer    
    Private components As System.ComponentModel.IContainer
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents Dt1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents L41 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L42 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L31 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L33 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label29 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L28 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L27 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Dt3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents Dt6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt7 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel11 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L40 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L32 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine7 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel15 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Dt8 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt9 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine8 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLine4 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents Dt10 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt13 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt12 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Dt11 As dbAutoTrack.DataReports.dbATTextBox
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.DbATLabel15 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel
        Me.L32 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel13 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.L40 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel11 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.L41 = New dbAutoTrack.DataReports.dbATLabel
        Me.L42 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label9 = New dbAutoTrack.DataReports.dbATLabel
        Me.L31 = New dbAutoTrack.DataReports.dbATLabel
        Me.L33 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label29 = New dbAutoTrack.DataReports.dbATLabel
        Me.L28 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label14 = New dbAutoTrack.DataReports.dbATLabel
        Me.L27 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.DbATLine8 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine4 = New dbAutoTrack.DataReports.dbATLine
        Me.Dt8 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt9 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine7 = New dbAutoTrack.DataReports.dbATLine
        Me.Dt6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt7 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.Dt11 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt12 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt13 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Dt10 = New dbAutoTrack.DataReports.dbATTextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel15, Me.DbATLabel14, Me.L32, Me.DbATLabel13, Me.DbATLabel12, Me.DbATLabel4, Me.L40, Me.DbATLabel11, Me.DbATLabel10, Me.DbATLabel9, Me.DbATLabel8, Me.DbATLabel7, Me.DbATLabel6, Me.DbATLabel5, Me.DbATLabel3, Me.DbATLabel2, Me.DbATLabel1, Me.DbATLine3, Me.DbATLine2, Me.L41, Me.L42, Me.Label9, Me.L31, Me.L33, Me.Label29, Me.L28, Me.Label14, Me.L27, Me.DbATLine1})
        Me.PageHeader.Height = 242.0!
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'DbATLabel15
        '
        Me.DbATLabel15.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel15.Height = 18.0!
        Me.DbATLabel15.Left = 738.0!
        Me.DbATLabel15.Name = "DbATLabel15"
        Me.DbATLabel15.Parent = Me.PageHeader
        Me.DbATLabel15.Text = "Reg. No."
        Me.DbATLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel15.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel15.Top = 204.0!
        Me.DbATLabel15.Width = 78.0!
        Me.DbATLabel15.WordWrap = False
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 714.0!
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.PageHeader
        Me.DbATLabel14.Text = "Amateur No."
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 180.0!
        Me.DbATLabel14.Width = 102.0!
        Me.DbATLabel14.WordWrap = False
        '
        'L32
        '
        Me.L32.ForeColor = System.Drawing.Color.Black
        Me.L32.Height = 30.0!
        Me.L32.Left = 72.0!
        Me.L32.Name = "L32"
        Me.L32.Parent = Me.PageHeader
        Me.L32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L32.TextFont = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L32.Top = 60.0!
        Me.L32.Width = 60.0!
        Me.L32.WordWrap = False
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel13.Height = 18.0!
        Me.DbATLabel13.Left = 18.0!
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.PageHeader
        Me.DbATLabel13.Text = "Div."
        Me.DbATLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 66.0!
        Me.DbATLabel13.Width = 48.0!
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel12.Height = 42.048!
        Me.DbATLabel12.Left = 66.0!
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.PageHeader
        Me.DbATLabel12.Text = "Judge 2"
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 179.952!
        Me.DbATLabel12.Width = 48.0!
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel4.Height = 42.048!
        Me.DbATLabel4.Left = 120.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.PageHeader
        Me.DbATLabel4.Text = "Judge 3"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 179.952!
        Me.DbATLabel4.Width = 48.0!
        '
        'L40
        '
        Me.L40.ForeColor = System.Drawing.Color.Gray
        Me.L40.Height = 24.0!
        Me.L40.Left = 12.0!
        Me.L40.Name = "L40"
        Me.L40.Parent = Me.PageHeader
        Me.L40.Text = ""
        Me.L40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L40.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L40.Top = 0.0!
        Me.L40.Width = 522.0!
        Me.L40.WordWrap = False
        '
        'DbATLabel11
        '
        Me.DbATLabel11.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel11.Height = 18.0!
        Me.DbATLabel11.Left = 546.0!
        Me.DbATLabel11.Name = "DbATLabel11"
        Me.DbATLabel11.Parent = Me.PageHeader
        Me.DbATLabel11.Text = "Owner State"
        Me.DbATLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel11.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel11.Top = 204.0!
        Me.DbATLabel11.Width = 132.0!
        Me.DbATLabel11.WordWrap = False
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel10.Height = 18.0!
        Me.DbATLabel10.Left = 534.0!
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.PageHeader
        Me.DbATLabel10.Text = "Owner Name"
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 180.0!
        Me.DbATLabel10.Width = 138.0!
        Me.DbATLabel10.WordWrap = False
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel9.Height = 18.0!
        Me.DbATLabel9.Left = 342.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.PageHeader
        Me.DbATLabel9.Text = "Exhibitor Name"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 204.0!
        Me.DbATLabel9.Width = 132.0!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel8.Height = 18.0!
        Me.DbATLabel8.Left = 330.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.PageHeader
        Me.DbATLabel8.Text = "Horse Name"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 180.0!
        Me.DbATLabel8.Width = 138.0!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel7.Height = 18.0!
        Me.DbATLabel7.Left = 852.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.PageHeader
        Me.DbATLabel7.Text = "Member Name"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 180.0!
        Me.DbATLabel7.Width = 114.0!
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 240.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.PageHeader
        Me.DbATLabel6.Text = "Exhibitor"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 198.0!
        Me.DbATLabel6.Width = 72.0!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel5.Height = 42.0!
        Me.DbATLabel5.Left = 12.0!
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.PageHeader
        Me.DbATLabel5.Text = "Judge 1"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 180.0!
        Me.DbATLabel5.Width = 48.0!
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 864.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.PageHeader
        Me.DbATLabel3.Text = "Member No."
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 204.0!
        Me.DbATLabel3.Width = 96.0!
        Me.DbATLabel3.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 174.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.PageHeader
        Me.DbATLabel2.Text = "Class"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 66.0!
        Me.DbATLabel2.Width = 48.0!
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 174.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.PageHeader
        Me.DbATLabel1.Text = "Description:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 96.0!
        Me.DbATLabel1.Width = 90.0!
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 0.75!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.PageHeader
        Me.DbATLine3.X1 = 0.0!
        Me.DbATLine3.X2 = 1043.04!
        Me.DbATLine3.Y1 = 162.0!
        Me.DbATLine3.Y2 = 162.0!
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineWeight = 1.5!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.PageHeader
        Me.DbATLine2.X1 = 0.0!
        Me.DbATLine2.X2 = 1043.04!
        Me.DbATLine2.Y1 = 156.0!
        Me.DbATLine2.Y2 = 156.0!
        '
        'L41
        '
        Me.L41.ForeColor = System.Drawing.Color.Gray
        Me.L41.Height = 18.0!
        Me.L41.Left = 12.0!
        Me.L41.Name = "L41"
        Me.L41.Parent = Me.PageHeader
        Me.L41.Text = "L41"
        Me.L41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L41.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L41.Top = 30.0!
        Me.L41.Width = 522.048!
        Me.L41.WordWrap = False
        '
        'L42
        '
        Me.L42.ForeColor = System.Drawing.Color.Gray
        Me.L42.Height = 18.0!
        Me.L42.Left = 552.0!
        Me.L42.Name = "L42"
        Me.L42.Parent = Me.PageHeader
        Me.L42.Text = "L42 NOT USED"
        Me.L42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L42.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42.Top = 12.0!
        Me.L42.Visible = False
        Me.L42.Width = 138.048!
        Me.L42.WordWrap = False
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Height = 36.0!
        Me.Label9.Left = 714.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Parent = Me.PageHeader
        Me.Label9.Text = "MOS Result Sheet"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.TextFont = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Top = 6.0!
        Me.Label9.Width = 252.048!
        '
        'L31
        '
        Me.L31.ForeColor = System.Drawing.Color.Black
        Me.L31.Height = 30.0!
        Me.L31.Left = 228.0!
        Me.L31.Name = "L31"
        Me.L31.Parent = Me.PageHeader
        Me.L31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L31.TextFont = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L31.Top = 60.0!
        Me.L31.Width = 60.0!
        Me.L31.WordWrap = False
        '
        'L33
        '
        Me.L33.ForeColor = System.Drawing.Color.Black
        Me.L33.Height = 42.0!
        Me.L33.Left = 270.0!
        Me.L33.Name = "L33"
        Me.L33.Parent = Me.PageHeader
        Me.L33.Text = ""
        Me.L33.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L33.Top = 96.0!
        Me.L33.Width = 570.0!
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Height = 18.0!
        Me.Label29.Left = 18.0!
        Me.Label29.Name = "Label29"
        Me.Label29.Parent = Me.PageHeader
        Me.Label29.Text = "Total Entries:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Top = 102.0!
        Me.Label29.Width = 102.0!
        '
        'L28
        '
        Me.L28.ForeColor = System.Drawing.Color.Black
        Me.L28.Height = 18.0!
        Me.L28.Left = 24.0!
        Me.L28.Name = "L28"
        Me.L28.Parent = Me.PageHeader
        Me.L28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L28.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L28.Top = 120.0!
        Me.L28.Width = 60.0!
        Me.L28.WordWrap = False
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Height = 18.0!
        Me.Label14.Left = 714.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Parent = Me.PageHeader
        Me.Label14.Text = "Show Date:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Top = 41.952!
        Me.Label14.Width = 90.0!
        '
        'L27
        '
        Me.L27.ForeColor = System.Drawing.Color.Black
        Me.L27.Height = 18.0!
        Me.L27.Left = 804.0!
        Me.L27.Name = "L27"
        Me.L27.Parent = Me.PageHeader
        Me.L27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L27.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L27.Top = 41.952!
        Me.L27.Width = 186.0!
        Me.L27.WordWrap = False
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
        Me.DbATLine1.X2 = 1043.04!
        Me.DbATLine1.Y1 = 234.0!
        Me.DbATLine1.Y2 = 234.0!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Dt10, Me.Dt13, Me.Dt12, Me.Dt11, Me.DbATLine8, Me.DbATLine5, Me.DbATLine4, Me.Dt8, Me.Dt9, Me.DbATLine7, Me.Dt6, Me.Dt7, Me.Dt4, Me.Dt5, Me.Dt3, Me.Dt2, Me.Dt1, Me.DbATLine6})
        Me.Detail.Height = 53.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'DbATLine8
        '
        Me.DbATLine8.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine8.LineWeight = 1.5!
        Me.DbATLine8.Name = "DbATLine8"
        Me.DbATLine8.Parent = Me.Detail
        Me.DbATLine8.X1 = 120.0!
        Me.DbATLine8.X2 = 166.08!
        Me.DbATLine8.Y1 = 36.0!
        Me.DbATLine8.Y2 = 36.0!
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineWeight = 1.5!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = Me.Detail
        Me.DbATLine5.X1 = 66.0!
        Me.DbATLine5.X2 = 112.08!
        Me.DbATLine5.Y1 = 36.0!
        Me.DbATLine5.Y2 = 36.0!
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 1.5!
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.Detail
        Me.DbATLine4.X1 = 12.0!
        Me.DbATLine4.X2 = 58.08!
        Me.DbATLine4.Y1 = 36.0!
        Me.DbATLine4.Y2 = 36.0!
        '
        'Dt8
        '
        Me.Dt8.CanShrink = True
        Me.Dt8.Height = 24.0!
        Me.Dt8.Left = 852.0!
        Me.Dt8.Name = "Dt8"
        Me.Dt8.Parent = Me.Detail
        Me.Dt8.Text = "Dt8 NV"
        Me.Dt8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt8.Top = 0.0!
        Me.Dt8.Width = 168.0!
        Me.Dt8.WordWrap = False
        '
        'Dt9
        '
        Me.Dt9.CanShrink = True
        Me.Dt9.Height = 24.0!
        Me.Dt9.Left = 864.0!
        Me.Dt9.Name = "Dt9"
        Me.Dt9.Parent = Me.Detail
        Me.Dt9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt9.Top = 24.0!
        Me.Dt9.Width = 120.0!
        Me.Dt9.WordWrap = False
        '
        'DbATLine7
        '
        Me.DbATLine7.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine7.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine7.LineWeight = 1.5!
        Me.DbATLine7.Name = "DbATLine7"
        Me.DbATLine7.Parent = Me.Detail
        Me.DbATLine7.X1 = 180.0!
        Me.DbATLine7.X2 = 226.08!
        Me.DbATLine7.Y1 = 36.0!
        Me.DbATLine7.Y2 = 36.0!
        '
        'Dt6
        '
        Me.Dt6.CanShrink = True
        Me.Dt6.Height = 24.0!
        Me.Dt6.Left = 714.0!
        Me.Dt6.Name = "Dt6"
        Me.Dt6.Parent = Me.Detail
        Me.Dt6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt6.Top = 0.0!
        Me.Dt6.Width = 120.0!
        Me.Dt6.WordWrap = False
        '
        'Dt7
        '
        Me.Dt7.CanShrink = True
        Me.Dt7.Height = 24.0!
        Me.Dt7.Left = 726.0!
        Me.Dt7.Name = "Dt7"
        Me.Dt7.Parent = Me.Detail
        Me.Dt7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt7.Top = 24.0!
        Me.Dt7.Width = 120.0!
        Me.Dt7.WordWrap = False
        '
        'Dt4
        '
        Me.Dt4.CanShrink = True
        Me.Dt4.Height = 24.0!
        Me.Dt4.Left = 534.0!
        Me.Dt4.Name = "Dt4"
        Me.Dt4.Parent = Me.Detail
        Me.Dt4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt4.Top = 0.0!
        Me.Dt4.Width = 162.0!
        Me.Dt4.WordWrap = False
        '
        'Dt5
        '
        Me.Dt5.CanShrink = True
        Me.Dt5.Height = 24.0!
        Me.Dt5.Left = 546.0!
        Me.Dt5.Name = "Dt5"
        Me.Dt5.Parent = Me.Detail
        Me.Dt5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt5.Top = 24.0!
        Me.Dt5.Width = 162.0!
        Me.Dt5.WordWrap = False
        '
        'Dt3
        '
        Me.Dt3.CanShrink = True
        Me.Dt3.Height = 24.0!
        Me.Dt3.Left = 342.0!
        Me.Dt3.Name = "Dt3"
        Me.Dt3.Parent = Me.Detail
        Me.Dt3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt3.Top = 24.0!
        Me.Dt3.Width = 186.0!
        Me.Dt3.WordWrap = False
        '
        'Dt2
        '
        Me.Dt2.CanShrink = True
        Me.Dt2.Height = 24.0!
        Me.Dt2.Left = 330.0!
        Me.Dt2.Name = "Dt2"
        Me.Dt2.Parent = Me.Detail
        Me.Dt2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt2.Top = 0.0!
        Me.Dt2.Width = 186.0!
        Me.Dt2.WordWrap = False
        '
        'Dt1
        '
        Me.Dt1.CanShrink = True
        Me.Dt1.Height = 18.0!
        Me.Dt1.Left = 246.0!
        Me.Dt1.Name = "Dt1"
        Me.Dt1.Parent = Me.Detail
        Me.Dt1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dt1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt1.Top = 18.0!
        Me.Dt1.Width = 72.0!
        Me.Dt1.WordWrap = False
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 1.5!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.Detail
        Me.DbATLine6.X1 = 0.0!
        Me.DbATLine6.X2 = 1043.04!
        Me.DbATLine6.Y1 = 48.0!
        Me.DbATLine6.Y2 = 48.0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 26.0!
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
        Me.Fnote.Width = 444.0!
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 18.0!
        Me.lblPageNo.Left = 888.0!
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.Top = 0.0!
        Me.lblPageNo.Width = 114.0!
        '
        'Dt11
        '
        Me.Dt11.CanShrink = True
        Me.Dt11.Height = 18.0!
        Me.Dt11.Left = 18.0!
        Me.Dt11.Name = "Dt11"
        Me.Dt11.Parent = Me.Detail
        Me.Dt11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Dt11.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt11.Top = 12.0!
        Me.Dt11.Width = 36.0!
        Me.Dt11.WordWrap = False
        '
        'Dt12
        '
        Me.Dt12.CanShrink = True
        Me.Dt12.Height = 18.0!
        Me.Dt12.Left = 72.0!
        Me.Dt12.Name = "Dt12"
        Me.Dt12.Parent = Me.Detail
        Me.Dt12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Dt12.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt12.Top = 12.0!
        Me.Dt12.Width = 36.0!
        Me.Dt12.WordWrap = False
        '
        'Dt13
        '
        Me.Dt13.CanShrink = True
        Me.Dt13.Height = 18.0!
        Me.Dt13.Left = 126.0!
        Me.Dt13.Name = "Dt13"
        Me.Dt13.Parent = Me.Detail
        Me.Dt13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Dt13.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt13.Top = 12.0!
        Me.Dt13.Width = 36.0!
        Me.Dt13.WordWrap = False
        '
        'Dt10
        '
        Me.Dt10.CanShrink = True
        Me.Dt10.Height = 18.0!
        Me.Dt10.Left = 186.0!
        Me.Dt10.Name = "Dt10"
        Me.Dt10.Parent = Me.Detail
        Me.Dt10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Dt10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt10.Top = 12.0!
        Me.Dt10.Width = 36.0!
        Me.Dt10.WordWrap = False
        '
        'RptMosRsltSht
        '
        Me.ReportWidth = 1043.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.PageHeader, Me.Detail, Me.PageFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
