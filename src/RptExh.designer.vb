Partial Class RptExh
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Required by the Data Report Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Data Report Designer
    'It can be modified using the Data Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.ClsD7 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label4 = New dbAutoTrack.DataReports.dbATLabel
        Me.ClsD6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.ClsD5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.ClsD4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.ClsD3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.CL4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.CL3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel
        Me.RptTypN4 = New dbAutoTrack.DataReports.dbATLabel
        Me.TRecs = New dbAutoTrack.DataReports.dbATLabel
        Me.Label8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.TotClsUsd = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel17 = New dbAutoTrack.DataReports.dbATLabel
        Me.ShoNam = New dbAutoTrack.DataReports.dbATLabel
        Me.ShoCtyNsta = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_1 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel13 = New dbAutoTrack.DataReports.dbATLabel
        Me.ShowDate = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_3 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel11 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_9 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_5 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel
        Me.L6_8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel16 = New dbAutoTrack.DataReports.dbATLabel
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter
        Me.GroupHeader1 = New dbAutoTrack.DataReports.GroupHeader
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label18 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label16 = New dbAutoTrack.DataReports.dbATLabel
        Me.Label17 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.GroupFooter1 = New dbAutoTrack.DataReports.GroupFooter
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
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.ClsD7, Me.DbATLabel4, Me.Label4, Me.ClsD6, Me.ClsD5, Me.ClsD4, Me.ClsD3, Me.CL4, Me.CL3, Me.DbATLine3})
        Me.Detail.Height = 46.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ClsD7
        '
        Me.ClsD7.CanShrink = True
        Me.ClsD7.Height = 18.0!
        Me.ClsD7.Left = 540.0!
        Me.ClsD7.Name = "ClsD7"
        Me.ClsD7.Parent = Me.Detail
        Me.ClsD7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ClsD7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsD7.Top = 0.0!
        Me.ClsD7.Width = 60.0!
        Me.ClsD7.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 60.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.Detail
        Me.DbATLabel4.Text = "Horse's Name:"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 24.0!
        Me.DbATLabel4.Width = 84.0!
        Me.DbATLabel4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Height = 18.0!
        Me.Label4.Left = 498.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Parent = Me.Detail
        Me.Label4.Text = "exhibitors in this class:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Top = 24.0!
        Me.Label4.Width = 132.0!
        Me.Label4.WordWrap = False
        '
        'ClsD6
        '
        Me.ClsD6.CanShrink = True
        Me.ClsD6.Height = 18.0!
        Me.ClsD6.Left = 438.0!
        Me.ClsD6.Name = "ClsD6"
        Me.ClsD6.Parent = Me.Detail
        Me.ClsD6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ClsD6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsD6.Top = 24.0!
        Me.ClsD6.Width = 54.0!
        Me.ClsD6.WordWrap = False
        '
        'ClsD5
        '
        Me.ClsD5.CanShrink = True
        Me.ClsD5.Height = 18.0!
        Me.ClsD5.Left = 144.0!
        Me.ClsD5.Name = "ClsD5"
        Me.ClsD5.Parent = Me.Detail
        Me.ClsD5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClsD5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsD5.Top = 24.0!
        Me.ClsD5.Width = 258.0!
        Me.ClsD5.WordWrap = False
        '
        'ClsD4
        '
        Me.ClsD4.CanShrink = True
        Me.ClsD4.Height = 18.0!
        Me.ClsD4.Left = 672.0!
        Me.ClsD4.Name = "ClsD4"
        Me.ClsD4.Parent = Me.Detail
        Me.ClsD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClsD4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsD4.Top = 0.0!
        Me.ClsD4.Width = 42.048!
        Me.ClsD4.WordWrap = False
        '
        'ClsD3
        '
        Me.ClsD3.CanShrink = True
        Me.ClsD3.Height = 18.0!
        Me.ClsD3.Left = 618.0!
        Me.ClsD3.Name = "ClsD3"
        Me.ClsD3.Parent = Me.Detail
        Me.ClsD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClsD3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsD3.Top = 0.0!
        Me.ClsD3.Width = 42.0!
        Me.ClsD3.WordWrap = False
        '
        'CL4
        '
        Me.CL4.CanShrink = True
        Me.CL4.Height = 24.0!
        Me.CL4.Left = 60.0!
        Me.CL4.Name = "CL4"
        Me.CL4.Parent = Me.Detail
        Me.CL4.TextFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL4.Top = 0.0!
        Me.CL4.Width = 474.0!
        '
        'CL3
        '
        Me.CL3.CanShrink = True
        Me.CL3.Height = 18.0!
        Me.CL3.Left = 6.0!
        Me.CL3.Name = "CL3"
        Me.CL3.Parent = Me.Detail
        Me.CL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CL3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL3.Top = 6.0!
        Me.CL3.Width = 36.0!
        Me.CL3.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineStyle = dbAutoTrack.DataReports.LineStyle.Dot
        Me.DbATLine3.LineWeight = 1.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.Detail
        Me.DbATLine3.X1 = 0.0!
        Me.DbATLine3.X2 = 750.0!
        Me.DbATLine3.Y1 = 0.0!
        Me.DbATLine3.Y2 = 0.0!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.lblPageNo, Me.Fnote})
        Me.PageFooter.Height = 25.0!
        Me.PageFooter.IsDirty = False
        Me.PageFooter.Name = "PageFooter"
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 18.0!
        Me.lblPageNo.Left = 612.0!
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPageNo.Top = 0.0!
        Me.lblPageNo.Width = 102.0!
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine6, Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.RptLogo, Me.DbATLine5, Me.DbATLabel5, Me.RepDate, Me.RptTypN4, Me.TRecs, Me.Label8, Me.DbATLabel3, Me.TotClsUsd, Me.DbATLabel17, Me.ShoNam, Me.ShoCtyNsta, Me.L6_1, Me.Org1, Me.DbATLine2, Me.DbATLabel13, Me.ShowDate, Me.L6_4, Me.DbATLabel9, Me.DbATLabel6, Me.L6_2, Me.DbATLabel8, Me.L6_3, Me.L6_7, Me.DbATLabel7, Me.L6_6, Me.DbATLabel10, Me.DbATLabel11, Me.L6_9, Me.L6_5, Me.DbATLabel14, Me.L6_8, Me.DbATLabel16})
        Me.ReportHeader.Height = 531.0!
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 1.5!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.ReportHeader
        Me.DbATLine6.X1 = 48.0!
        Me.DbATLine6.X2 = 696.0!
        Me.DbATLine6.Y1 = 522.0!
        Me.DbATLine6.Y2 = 522.0!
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
        'RptLogo
        '
        Me.RptLogo.Height = 144.0!
        Me.RptLogo.Left = 18.0!
        Me.RptLogo.Name = "RptLogo"
        Me.RptLogo.Parent = Me.ReportHeader
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.Center
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.Stretch
        Me.RptLogo.Top = 0.0!
        Me.RptLogo.Width = 192.0!
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineWeight = 1.5!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = Me.ReportHeader
        Me.DbATLine5.X1 = 0.0!
        Me.DbATLine5.X2 = 744.0!
        Me.DbATLine5.Y1 = 306.0!
        Me.DbATLine5.Y2 = 306.0!
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel5.Height = 18.0!
        Me.DbATLabel5.Left = 462.0!
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.ReportHeader
        Me.DbATLabel5.Text = "Report Date:"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 324.0!
        Me.DbATLabel5.Width = 96.0!
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 558.0!
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.ReportHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 324.0!
        Me.RepDate.Width = 174.0!
        Me.RepDate.WordWrap = False
        '
        'RptTypN4
        '
        Me.RptTypN4.ForeColor = System.Drawing.Color.Black
        Me.RptTypN4.Height = 18.0!
        Me.RptTypN4.Left = 24.0!
        Me.RptTypN4.Name = "RptTypN4"
        Me.RptTypN4.Parent = Me.ReportHeader
        Me.RptTypN4.Text = ""
        Me.RptTypN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN4.Top = 324.0!
        Me.RptTypN4.Width = 192.0!
        '
        'TRecs
        '
        Me.TRecs.ForeColor = System.Drawing.Color.Black
        Me.TRecs.Height = 18.0!
        Me.TRecs.Left = 252.0!
        Me.TRecs.Name = "TRecs"
        Me.TRecs.Parent = Me.ReportHeader
        Me.TRecs.Text = ""
        Me.TRecs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TRecs.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRecs.Top = 498.0!
        Me.TRecs.Width = 72.0!
        Me.TRecs.WordWrap = False
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Height = 18.0!
        Me.Label8.Left = 72.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Parent = Me.ReportHeader
        Me.Label8.Text = "Total classes for this exhibitor:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Top = 498.0!
        Me.Label8.Width = 180.0!
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 456.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.ReportHeader
        Me.DbATLabel3.Text = "Number of classes for this show:"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 498.0!
        Me.DbATLabel3.Width = 192.0!
        '
        'TotClsUsd
        '
        Me.TotClsUsd.ForeColor = System.Drawing.Color.Black
        Me.TotClsUsd.Height = 18.0!
        Me.TotClsUsd.Left = 642.0!
        Me.TotClsUsd.Name = "TotClsUsd"
        Me.TotClsUsd.Parent = Me.ReportHeader
        Me.TotClsUsd.Text = ""
        Me.TotClsUsd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TotClsUsd.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotClsUsd.Top = 498.0!
        Me.TotClsUsd.Width = 60.0!
        Me.TotClsUsd.WordWrap = False
        '
        'DbATLabel17
        '
        Me.DbATLabel17.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel17.Height = 18.0!
        Me.DbATLabel17.Left = 24.0!
        Me.DbATLabel17.Name = "DbATLabel17"
        Me.DbATLabel17.Parent = Me.ReportHeader
        Me.DbATLabel17.Text = "Exhibitor Name:"
        Me.DbATLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel17.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel17.Top = 366.0!
        Me.DbATLabel17.Width = 114.0!
        Me.DbATLabel17.WordWrap = False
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
        Me.ShoNam.Top = 168.0!
        Me.ShoNam.Width = 744.0!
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
        Me.ShoCtyNsta.Top = 210.0!
        Me.ShoCtyNsta.Width = 744.0!
        Me.ShoCtyNsta.WordWrap = False
        '
        'L6_1
        '
        Me.L6_1.ForeColor = System.Drawing.Color.Black
        Me.L6_1.Height = 18.0!
        Me.L6_1.Left = 144.0!
        Me.L6_1.Name = "L6_1"
        Me.L6_1.Parent = Me.ReportHeader
        Me.L6_1.Text = ""
        Me.L6_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_1.Top = 366.0!
        Me.L6_1.Width = 210.0!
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
        Me.DbATLine2.Y1 = 156.0!
        Me.DbATLine2.Y2 = 156.0!
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel13.Height = 18.0!
        Me.DbATLabel13.Left = 0.0!
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.ReportHeader
        Me.DbATLabel13.Text = "Date of Event"
        Me.DbATLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 246.0!
        Me.DbATLabel13.Width = 744.0!
        Me.DbATLabel13.WordWrap = False
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 24.0!
        Me.ShowDate.Left = 0.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.ReportHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 264.0!
        Me.ShowDate.Width = 744.0!
        '
        'L6_4
        '
        Me.L6_4.ForeColor = System.Drawing.Color.Black
        Me.L6_4.Height = 18.0!
        Me.L6_4.Left = 144.0!
        Me.L6_4.Name = "L6_4"
        Me.L6_4.Parent = Me.ReportHeader
        Me.L6_4.Text = ""
        Me.L6_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_4.Top = 438.0!
        Me.L6_4.Width = 210.0!
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel9.Height = 18.0!
        Me.DbATLabel9.Left = 24.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.ReportHeader
        Me.DbATLabel9.Text = "Reg No."
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 438.0!
        Me.DbATLabel9.Width = 114.0!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 24.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.ReportHeader
        Me.DbATLabel6.Text = "Exhibitor No."
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 390.0!
        Me.DbATLabel6.Width = 114.0!
        Me.DbATLabel6.WordWrap = False
        '
        'L6_2
        '
        Me.L6_2.ForeColor = System.Drawing.Color.Black
        Me.L6_2.Height = 18.0!
        Me.L6_2.Left = 144.0!
        Me.L6_2.Name = "L6_2"
        Me.L6_2.Parent = Me.ReportHeader
        Me.L6_2.Text = ""
        Me.L6_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_2.Top = 390.0!
        Me.L6_2.Width = 210.0!
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel8.Height = 18.0!
        Me.DbATLabel8.Left = 24.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.ReportHeader
        Me.DbATLabel8.Text = "Member No."
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 414.0!
        Me.DbATLabel8.Width = 114.0!
        Me.DbATLabel8.WordWrap = False
        '
        'L6_3
        '
        Me.L6_3.ForeColor = System.Drawing.Color.Black
        Me.L6_3.Height = 18.0!
        Me.L6_3.Left = 144.0!
        Me.L6_3.Name = "L6_3"
        Me.L6_3.Parent = Me.ReportHeader
        Me.L6_3.Text = ""
        Me.L6_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_3.Top = 414.0!
        Me.L6_3.Width = 210.0!
        '
        'L6_7
        '
        Me.L6_7.ForeColor = System.Drawing.Color.Black
        Me.L6_7.Height = 18.0!
        Me.L6_7.Left = 498.0!
        Me.L6_7.Name = "L6_7"
        Me.L6_7.Parent = Me.ReportHeader
        Me.L6_7.Text = ""
        Me.L6_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_7.Top = 414.0!
        Me.L6_7.Width = 210.0!
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel7.Height = 18.0!
        Me.DbATLabel7.Left = 378.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.ReportHeader
        Me.DbATLabel7.Text = "Amateur No."
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 414.0!
        Me.DbATLabel7.Width = 114.0!
        Me.DbATLabel7.WordWrap = False
        '
        'L6_6
        '
        Me.L6_6.ForeColor = System.Drawing.Color.Black
        Me.L6_6.Height = 18.0!
        Me.L6_6.Left = 498.0!
        Me.L6_6.Name = "L6_6"
        Me.L6_6.Parent = Me.ReportHeader
        Me.L6_6.Text = ""
        Me.L6_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_6.Top = 390.0!
        Me.L6_6.Width = 210.0!
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel10.Height = 18.0!
        Me.DbATLabel10.Left = 378.0!
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.ReportHeader
        Me.DbATLabel10.Text = "Owner's  State:"
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 390.0!
        Me.DbATLabel10.Width = 114.0!
        Me.DbATLabel10.WordWrap = False
        '
        'DbATLabel11
        '
        Me.DbATLabel11.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel11.Height = 18.0!
        Me.DbATLabel11.Left = 378.0!
        Me.DbATLabel11.Name = "DbATLabel11"
        Me.DbATLabel11.Parent = Me.ReportHeader
        Me.DbATLabel11.Text = "Email:"
        Me.DbATLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel11.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel11.Top = 462.0!
        Me.DbATLabel11.Width = 114.0!
        Me.DbATLabel11.WordWrap = False
        '
        'L6_9
        '
        Me.L6_9.ForeColor = System.Drawing.Color.Black
        Me.L6_9.Height = 18.0!
        Me.L6_9.Left = 498.0!
        Me.L6_9.Name = "L6_9"
        Me.L6_9.Parent = Me.ReportHeader
        Me.L6_9.Text = ""
        Me.L6_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_9.Top = 462.0!
        Me.L6_9.Width = 210.0!
        '
        'L6_5
        '
        Me.L6_5.ForeColor = System.Drawing.Color.Black
        Me.L6_5.Height = 18.0!
        Me.L6_5.Left = 498.0!
        Me.L6_5.Name = "L6_5"
        Me.L6_5.Parent = Me.ReportHeader
        Me.L6_5.Text = ""
        Me.L6_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_5.Top = 366.0!
        Me.L6_5.Width = 210.0!
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 378.0!
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.ReportHeader
        Me.DbATLabel14.Text = "Owner's Name:"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 366.0!
        Me.DbATLabel14.Width = 114.0!
        Me.DbATLabel14.WordWrap = False
        '
        'L6_8
        '
        Me.L6_8.ForeColor = System.Drawing.Color.Black
        Me.L6_8.Height = 18.0!
        Me.L6_8.Left = 498.0!
        Me.L6_8.Name = "L6_8"
        Me.L6_8.Parent = Me.ReportHeader
        Me.L6_8.Text = ""
        Me.L6_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L6_8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_8.Top = 438.0!
        Me.L6_8.Width = 210.0!
        '
        'DbATLabel16
        '
        Me.DbATLabel16.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel16.Height = 18.0!
        Me.DbATLabel16.Left = 378.0!
        Me.DbATLabel16.Name = "DbATLabel16"
        Me.DbATLabel16.Parent = Me.ReportHeader
        Me.DbATLabel16.Text = "Misc ID:"
        Me.DbATLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel16.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel16.Top = 438.0!
        Me.DbATLabel16.Width = 114.0!
        Me.DbATLabel16.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel1, Me.Label18, Me.Label16, Me.Label17, Me.DbATLabel2, Me.DbATLine1})
        Me.GroupHeader1.Height = 31.0!
        Me.GroupHeader1.Index = 2
        Me.GroupHeader1.IsDirty = False
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 564.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.GroupHeader1
        Me.DbATLabel1.Text = "Time"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 0.0!
        Me.DbATLabel1.Width = 42.0!
        Me.DbATLabel1.WordWrap = False
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Height = 18.0!
        Me.Label18.Left = 60.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Parent = Me.GroupHeader1
        Me.Label18.Text = "Class Description"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Top = 0.0!
        Me.Label18.Width = 138.0!
        Me.Label18.WordWrap = False
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Height = 18.0!
        Me.Label16.Left = 6.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Parent = Me.GroupHeader1
        Me.Label16.Text = "Class"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Top = 0.0!
        Me.Label16.Width = 48.0!
        Me.Label16.WordWrap = False
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Height = 18.0!
        Me.Label17.Left = 672.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Parent = Me.GroupHeader1
        Me.Label17.Text = "Points"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Top = 0.0!
        Me.Label17.Width = 42.048!
        Me.Label17.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 618.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.GroupHeader1
        Me.DbATLabel2.Text = "Place"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 0.0!
        Me.DbATLabel2.Width = 42.0!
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
        Me.DbATLine1.Parent = Me.GroupHeader1
        Me.DbATLine1.X1 = 0.0!
        Me.DbATLine1.X2 = 744.0!
        Me.DbATLine1.Y1 = 24.0!
        Me.DbATLine1.Y2 = 24.0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'RptExh
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As dbAutoTrack.DataReports.ReportHeader
    Friend WithEvents ReportFooter As dbAutoTrack.DataReports.ReportFooter
    Friend WithEvents CL4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents CL3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents ClsD3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents ClsD6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents ClsD5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents ClsD4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine3 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GroupHeader1 As dbAutoTrack.DataReports.GroupHeader
    Friend WithEvents Label18 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label16 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label17 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents GroupFooter1 As dbAutoTrack.DataReports.GroupFooter
    Friend WithEvents TRecs As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Label8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents TotClsUsd As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel17 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShoNam As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShoCtyNsta As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel13 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ShowDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel10 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel11 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_9 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel14 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L6_8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel16 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RepDate As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptTypN4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents RptLogo As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Org4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Org2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ClsD7 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine6 As dbAutoTrack.DataReports.dbATLine
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
End Class
