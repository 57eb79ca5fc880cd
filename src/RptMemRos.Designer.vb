Public Class RptMemRos
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Winform Designer
    'It can be modified using the Winform Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents HR1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GroupHeader1 As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MR1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GroupFooter1 As dbAutoTrack.DataReports.GroupFooter
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MR7 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR8 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MR9 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel11 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MR10 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MR11 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents MR12 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents ReportHeader As dbAutoTrack.DataReports.ReportHeader
    Friend WithEvents ReportFooter As dbAutoTrack.DataReports.ReportFooter
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine4 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptTypN2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel16 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RecCnt As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATPageBreak1 As dbAutoTrack.DataReports.dbATPageBreak
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter

    ' Standard constructor. Use the IContainer parameter if present.
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub
    ' Default constructor 
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

    End Sub

    'Overrides dispose to clean up components
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Report designer requires the following procedure
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.HR1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.GroupHeader1 = New dbAutoTrack.DataReports.GroupHeader
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel
        Me.MR12 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel13 = New dbAutoTrack.DataReports.dbATLabel
        Me.MR11 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.MR10 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR7 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR8 = New dbAutoTrack.DataReports.dbATTextBox
        Me.MR9 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel11 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.MR1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.GroupFooter1 = New dbAutoTrack.DataReports.GroupFooter
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine4 = New dbAutoTrack.DataReports.dbATLine
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel
        Me.RptTypN2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel16 = New dbAutoTrack.DataReports.dbATLabel
        Me.RecCnt = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATPageBreak1 = New dbAutoTrack.DataReports.dbATPageBreak
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter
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
        Me.Detail.Height = 19
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine2, Me.DbATLabel14, Me.MR12, Me.DbATLabel13, Me.MR11, Me.DbATLabel2, Me.MR10, Me.MR7, Me.MR5, Me.MR6, Me.MR4, Me.MR2, Me.MR3, Me.MR8, Me.MR9, Me.DbATLine1, Me.DbATLabel12, Me.DbATLabel11, Me.DbATLabel10, Me.DbATLabel9, Me.DbATLabel8, Me.DbATLabel7, Me.DbATLabel6, Me.DbATLabel5, Me.DbATLabel4, Me.DbATLabel3, Me.MR1})
        Me.GroupHeader1.GroupKeepTogether = dbAutoTrack.DataReports.GroupKeepTogether.All
        Me.GroupHeader1.Height = 114
        Me.GroupHeader1.Index = 1
        Me.GroupHeader1.IsDirty = False
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineWeight = 2
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.GroupHeader1
        Me.DbATLine2.X1 = 0
        Me.DbATLine2.X2 = 744
        Me.DbATLine2.Y1 = 0
        Me.DbATLine2.Y2 = 0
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
        Me.DbATLabel14.Top = 66
        Me.DbATLabel14.Width = 54
        '
        'MR12
        '
        Me.MR12.CanShrink = True
        Me.MR12.Height = 18
        Me.MR12.Left = 366
        Me.MR12.Name = "MR12"
        Me.MR12.Parent = Me.GroupHeader1
        Me.MR12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR12.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR12.Top = 84
        Me.MR12.Width = 318
        Me.MR12.WordWrap = False
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel13.Height = 18
        Me.DbATLabel13.Left = 528
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.GroupHeader1
        Me.DbATLabel13.Text = "Start Date"
        Me.DbATLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 66
        Me.DbATLabel13.Width = 60
        '
        'MR11
        '
        Me.MR11.CanShrink = True
        Me.MR11.Height = 18
        Me.MR11.Left = 588
        Me.MR11.Name = "MR11"
        Me.MR11.Parent = Me.GroupHeader1
        Me.MR11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR11.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR11.Top = 66
        Me.MR11.Width = 96
        Me.MR11.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel2.Height = 18
        Me.DbATLabel2.Left = 312
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.GroupHeader1
        Me.DbATLabel2.Text = "Zip"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 48
        Me.DbATLabel2.Width = 54
        '
        'MR10
        '
        Me.MR10.CanShrink = True
        Me.MR10.Height = 18
        Me.MR10.Left = 366
        Me.MR10.Name = "MR10"
        Me.MR10.Parent = Me.GroupHeader1
        Me.MR10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR10.Top = 48
        Me.MR10.Width = 138
        Me.MR10.WordWrap = False
        '
        'MR7
        '
        Me.MR7.CanShrink = True
        Me.MR7.Height = 18
        Me.MR7.Left = 366
        Me.MR7.Name = "MR7"
        Me.MR7.Parent = Me.GroupHeader1
        Me.MR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR7.Top = 66
        Me.MR7.Width = 138
        Me.MR7.WordWrap = False
        '
        'MR5
        '
        Me.MR5.CanShrink = True
        Me.MR5.Height = 18
        Me.MR5.Left = 366
        Me.MR5.Name = "MR5"
        Me.MR5.Parent = Me.GroupHeader1
        Me.MR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR5.Top = 12
        Me.MR5.Width = 138
        Me.MR5.WordWrap = False
        '
        'MR6
        '
        Me.MR6.CanShrink = True
        Me.MR6.Height = 18
        Me.MR6.Left = 366
        Me.MR6.Name = "MR6"
        Me.MR6.Parent = Me.GroupHeader1
        Me.MR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR6.Top = 30
        Me.MR6.Width = 138
        Me.MR6.WordWrap = False
        '
        'MR4
        '
        Me.MR4.CanShrink = True
        Me.MR4.Height = 18
        Me.MR4.Left = 588
        Me.MR4.Name = "MR4"
        Me.MR4.Parent = Me.GroupHeader1
        Me.MR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR4.Top = 30
        Me.MR4.Width = 96
        Me.MR4.WordWrap = False
        '
        'MR2
        '
        Me.MR2.CanShrink = True
        Me.MR2.Height = 18
        Me.MR2.Left = 120
        Me.MR2.Name = "MR2"
        Me.MR2.Parent = Me.GroupHeader1
        Me.MR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR2.Top = 48
        Me.MR2.Width = 162
        Me.MR2.WordWrap = False
        '
        'MR3
        '
        Me.MR3.CanShrink = True
        Me.MR3.Height = 18
        Me.MR3.Left = 120
        Me.MR3.Name = "MR3"
        Me.MR3.Parent = Me.GroupHeader1
        Me.MR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR3.Top = 30
        Me.MR3.Width = 162
        Me.MR3.WordWrap = False
        '
        'MR8
        '
        Me.MR8.CanShrink = True
        Me.MR8.Height = 18
        Me.MR8.Left = 588
        Me.MR8.Name = "MR8"
        Me.MR8.Parent = Me.GroupHeader1
        Me.MR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR8.Top = 12
        Me.MR8.Width = 96
        Me.MR8.WordWrap = False
        '
        'MR9
        '
        Me.MR9.CanShrink = True
        Me.MR9.Height = 18
        Me.MR9.Left = 588
        Me.MR9.Name = "MR9"
        Me.MR9.Parent = Me.GroupHeader1
        Me.MR9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR9.Top = 48
        Me.MR9.Width = 96
        Me.MR9.WordWrap = False
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineStyle = dbAutoTrack.DataReports.LineStyle.Double
        Me.DbATLine1.LineWeight = 1
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.GroupHeader1
        Me.DbATLine1.X1 = 42
        Me.DbATLine1.X2 = 684
        Me.DbATLine1.Y1 = 108
        Me.DbATLine1.Y2 = 108
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel12.Height = 18
        Me.DbATLabel12.Left = 312
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.GroupHeader1
        Me.DbATLabel12.Text = "Email"
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 84
        Me.DbATLabel12.Width = 54
        '
        'DbATLabel11
        '
        Me.DbATLabel11.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel11.Height = 18
        Me.DbATLabel11.Left = 312
        Me.DbATLabel11.Name = "DbATLabel11"
        Me.DbATLabel11.Parent = Me.GroupHeader1
        Me.DbATLabel11.Text = "City"
        Me.DbATLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel11.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel11.Top = 12
        Me.DbATLabel11.Width = 54
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel10.Height = 18
        Me.DbATLabel10.Left = 312
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.GroupHeader1
        Me.DbATLabel10.Text = "State"
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 30
        Me.DbATLabel10.Width = 54
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel9.Height = 18
        Me.DbATLabel9.Left = 528
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.GroupHeader1
        Me.DbATLabel9.Text = "Misc. ID"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 30
        Me.DbATLabel9.Width = 60
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel8.Height = 18
        Me.DbATLabel8.Left = 30
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.GroupHeader1
        Me.DbATLabel8.Text = "Reg. No."
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 48
        Me.DbATLabel8.Width = 84
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel7.Height = 18
        Me.DbATLabel7.Left = 30
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.GroupHeader1
        Me.DbATLabel7.Text = "Member Name"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 30
        Me.DbATLabel7.Width = 84
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel6.Height = 18
        Me.DbATLabel6.Left = 528
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.GroupHeader1
        Me.DbATLabel6.Text = "Points"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 12
        Me.DbATLabel6.Width = 60
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel5.Height = 18
        Me.DbATLabel5.Left = 54
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.GroupHeader1
        Me.DbATLabel5.Text = "Horse Name(s)"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 84
        Me.DbATLabel5.Width = 108
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel4.Height = 18
        Me.DbATLabel4.Left = 528
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.GroupHeader1
        Me.DbATLabel4.Text = "Birth Date"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 48
        Me.DbATLabel4.Width = 60
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel3.Height = 24
        Me.DbATLabel3.Left = 30
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.GroupHeader1
        Me.DbATLabel3.Text = "Mem. No."
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 6
        Me.DbATLabel3.Width = 72
        Me.DbATLabel3.WordWrap = False
        '
        'MR1
        '
        Me.MR1.CanShrink = True
        Me.MR1.Height = 24
        Me.MR1.Left = 120
        Me.MR1.Name = "MR1"
        Me.MR1.Parent = Me.GroupHeader1
        Me.MR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MR1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MR1.Top = 6
        Me.MR1.Width = 90
        Me.MR1.WordWrap = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 2
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.DbATLabel1, Me.DbATLine4, Me.RepDate, Me.RptTypN2, Me.DbATLine3, Me.DbATLabel16, Me.RecCnt, Me.DbATPageBreak1})
        Me.ReportHeader.Height = 412
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Org4
        '
        Me.Org4.ForeColor = System.Drawing.Color.Gray
        Me.Org4.Height = 18
        Me.Org4.Left = 240
        Me.Org4.Name = "Org4"
        Me.Org4.Parent = Me.ReportHeader
        Me.Org4.Text = ""
        Me.Org4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org4.Top = 126
        Me.Org4.Width = 474.048!
        Me.Org4.WordWrap = False
        '
        'Org5
        '
        Me.Org5.ForeColor = System.Drawing.Color.Gray
        Me.Org5.Height = 18
        Me.Org5.Left = 240
        Me.Org5.Name = "Org5"
        Me.Org5.Parent = Me.ReportHeader
        Me.Org5.Text = ""
        Me.Org5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org5.Top = 144
        Me.Org5.Width = 180.048!
        Me.Org5.WordWrap = False
        '
        'Org6
        '
        Me.Org6.ForeColor = System.Drawing.Color.Gray
        Me.Org6.Height = 18
        Me.Org6.Left = 432
        Me.Org6.Name = "Org6"
        Me.Org6.Parent = Me.ReportHeader
        Me.Org6.Text = ""
        Me.Org6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org6.Top = 144
        Me.Org6.Width = 282.048!
        Me.Org6.WordWrap = False
        '
        'Org3
        '
        Me.Org3.ForeColor = System.Drawing.Color.Gray
        Me.Org3.Height = 18
        Me.Org3.Left = 516
        Me.Org3.Name = "Org3"
        Me.Org3.Parent = Me.ReportHeader
        Me.Org3.Text = ""
        Me.Org3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org3.Top = 108
        Me.Org3.Width = 198.048!
        Me.Org3.WordWrap = False
        '
        'Org2
        '
        Me.Org2.ForeColor = System.Drawing.Color.Gray
        Me.Org2.Height = 18
        Me.Org2.Left = 240
        Me.Org2.Name = "Org2"
        Me.Org2.Parent = Me.ReportHeader
        Me.Org2.Text = ""
        Me.Org2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Org2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org2.Top = 108
        Me.Org2.Width = 264.048!
        Me.Org2.WordWrap = False
        '
        'Org1
        '
        Me.Org1.ForeColor = System.Drawing.Color.Gray
        Me.Org1.Height = 66
        Me.Org1.Left = 240
        Me.Org1.Name = "Org1"
        Me.Org1.Parent = Me.ReportHeader
        Me.Org1.Text = ""
        Me.Org1.TextFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Org1.Top = 42
        Me.Org1.Width = 474
        '
        'RptLogo
        '
        Me.RptLogo.Height = 144
        Me.RptLogo.Left = 18
        Me.RptLogo.Name = "RptLogo"
        Me.RptLogo.Parent = Me.ReportHeader
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.Center
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.Zoom
        Me.RptLogo.Top = 42
        Me.RptLogo.Width = 192
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18
        Me.DbATLabel1.Left = 54
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.ReportHeader
        Me.DbATLabel1.Text = "Members on this Report"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 354
        Me.DbATLabel1.Width = 138
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 2
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.ReportHeader
        Me.DbATLine4.X1 = 0
        Me.DbATLine4.X2 = 744
        Me.DbATLine4.Y1 = 378
        Me.DbATLine4.Y2 = 378
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18
        Me.RepDate.Left = 540
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.ReportHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 324
        Me.RepDate.Width = 180
        Me.RepDate.WordWrap = False
        '
        'RptTypN2
        '
        Me.RptTypN2.ForeColor = System.Drawing.Color.Black
        Me.RptTypN2.Height = 18
        Me.RptTypN2.Left = 36
        Me.RptTypN2.Name = "RptTypN2"
        Me.RptTypN2.Parent = Me.ReportHeader
        Me.RptTypN2.Text = ""
        Me.RptTypN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN2.Top = 300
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
        Me.DbATLine3.Parent = Me.ReportHeader
        Me.DbATLine3.X1 = 0
        Me.DbATLine3.X2 = 744
        Me.DbATLine3.Y1 = 384
        Me.DbATLine3.Y2 = 384
        '
        'DbATLabel16
        '
        Me.DbATLabel16.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel16.Height = 18
        Me.DbATLabel16.Left = 462
        Me.DbATLabel16.Name = "DbATLabel16"
        Me.DbATLabel16.Parent = Me.ReportHeader
        Me.DbATLabel16.Text = "Report Date:"
        Me.DbATLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel16.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel16.Top = 324
        Me.DbATLabel16.Width = 78
        '
        'RecCnt
        '
        Me.RecCnt.ForeColor = System.Drawing.Color.Black
        Me.RecCnt.Height = 18
        Me.RecCnt.Left = 192
        Me.RecCnt.Name = "RecCnt"
        Me.RecCnt.Parent = Me.ReportHeader
        Me.RecCnt.Text = ""
        Me.RecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RecCnt.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecCnt.Top = 354
        Me.RecCnt.Width = 84
        Me.RecCnt.WordWrap = False
        '
        'DbATPageBreak1
        '
        Me.DbATPageBreak1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.Name = "DbATPageBreak1"
        Me.DbATPageBreak1.Parent = Me.ReportHeader
        Me.DbATPageBreak1.Top = 402
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'RptMemRos
        '
        Me.ReportWidth = 744
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private pageno As Integer
    Private Sub This_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        pageno = 1
        RptLogo.Visible = pUseLogo
    End Sub

    Private Sub PageFooter_Initialize(ByVal sender As Object, ByVal e As EventArgs) Handles PageFooter.Initialize
        lblPageNo.Text = "Page " + pageno.ToString + " of " + Me.MaxPages.ToString
        pageno = pageno + 1
    End Sub

End Class
