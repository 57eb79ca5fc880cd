Partial Class RptShoGndFees
     Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Data Report Designer
    'It can be modified using the Data Report Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.GFS7 = New dbAutoTrack.DataReports.dbATTextBox
        Me.GFS6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.GFS5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.GFS2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.GFS1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.FeeGroupFooter = New dbAutoTrack.DataReports.GroupFooter
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.GFGrpSub = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine
        Me.FeeGroup = New dbAutoTrack.DataReports.GroupHeader
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.GndFeeGrpDeclare = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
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
        Me.GFeeTot = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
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
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.GFS7, Me.GFS6, Me.GFS5, Me.GFS2, Me.GFS1})
        Me.Detail.Height = 19.0!
        Me.Detail.IsDirty = False
        Me.Detail.Name = "Detail"
        '
        'GFS7
        '
        Me.GFS7.CanShrink = True
        Me.GFS7.ForeColor = System.Drawing.Color.DimGray
        Me.GFS7.Height = 18.0!
        Me.GFS7.Left = 456.0!
        Me.GFS7.Name = "GFS7"
        Me.GFS7.OutputFormat = ""
        Me.GFS7.Parent = Me.Detail
        Me.GFS7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GFS7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFS7.Top = 0.0!
        Me.GFS7.Width = 30.096!
        Me.GFS7.WordWrap = False
        '
        'GFS6
        '
        Me.GFS6.CanShrink = True
        Me.GFS6.ForeColor = System.Drawing.Color.DimGray
        Me.GFS6.Height = 18.0!
        Me.GFS6.Left = 378.0!
        Me.GFS6.Name = "GFS6"
        Me.GFS6.Parent = Me.Detail
        Me.GFS6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GFS6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFS6.Top = 0.0!
        Me.GFS6.Width = 48.0!
        Me.GFS6.WordWrap = False
        '
        'GFS5
        '
        Me.GFS5.ForeColor = System.Drawing.Color.DimGray
        Me.GFS5.Height = 18.0!
        Me.GFS5.Left = 324.0!
        Me.GFS5.Name = "GFS5"
        Me.GFS5.Parent = Me.Detail
        Me.GFS5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GFS5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFS5.Top = 0.0!
        Me.GFS5.Width = 42.0!
        Me.GFS5.WordWrap = False
        '
        'GFS2
        '
        Me.GFS2.CanShrink = True
        Me.GFS2.ForeColor = System.Drawing.Color.DimGray
        Me.GFS2.Height = 18.0!
        Me.GFS2.Left = 198.0!
        Me.GFS2.Name = "GFS2"
        Me.GFS2.Parent = Me.Detail
        Me.GFS2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GFS2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFS2.Top = 0.0!
        Me.GFS2.Width = 66.0!
        Me.GFS2.WordWrap = False
        '
        'GFS1
        '
        Me.GFS1.CanShrink = True
        Me.GFS1.ForeColor = System.Drawing.Color.DimGray
        Me.GFS1.Height = 18.0!
        Me.GFS1.Left = 144.0!
        Me.GFS1.Name = "GFS1"
        Me.GFS1.Parent = Me.Detail
        Me.GFS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GFS1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFS1.Top = 0.0!
        Me.GFS1.Width = 30.0!
        Me.GFS1.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 21.0!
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
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineStyle = dbAutoTrack.DataReports.LineStyle.BoldDot
        Me.DbATLine2.LineWeight = 1.5!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.FeeGroupFooter
        Me.DbATLine2.X1 = 36.288!
        Me.DbATLine2.X2 = 708.0!
        Me.DbATLine2.Y1 = 7.92!
        Me.DbATLine2.Y2 = 7.92!
        '
        'FeeGroupFooter
        '
        Me.FeeGroupFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel2, Me.GFGrpSub, Me.DbATLine3, Me.DbATLine5, Me.DbATLine2})
        Me.FeeGroupFooter.Height = 43.0!
        Me.FeeGroupFooter.IsDirty = False
        Me.FeeGroupFooter.KeepTogether = True
        Me.FeeGroupFooter.Name = "FeeGroupFooter"
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 342.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.FeeGroupFooter
        Me.DbATLabel2.Text = "Section Total"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 12.0!
        Me.DbATLabel2.Width = 78.096!
        Me.DbATLabel2.WordWrap = False
        '
        'GFGrpSub
        '
        Me.GFGrpSub.CanShrink = True
        Me.GFGrpSub.Height = 18.0!
        Me.GFGrpSub.Left = 419.952!
        Me.GFGrpSub.Name = "GFGrpSub"
        Me.GFGrpSub.Parent = Me.FeeGroupFooter
        Me.GFGrpSub.Text = "0.00"
        Me.GFGrpSub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GFGrpSub.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFGrpSub.Top = 12.0!
        Me.GFGrpSub.Width = 66.0!
        Me.GFGrpSub.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 2.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.FeeGroupFooter
        Me.DbATLine3.X1 = 0.0!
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
        Me.DbATLine5.Parent = Me.FeeGroupFooter
        Me.DbATLine5.X1 = 0.0!
        Me.DbATLine5.X2 = 744.0!
        Me.DbATLine5.Y1 = 36.0!
        Me.DbATLine5.Y2 = 36.0!
        '
        'FeeGroup
        '
        Me.FeeGroup.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel9, Me.DbATLabel4, Me.DbATLabel7, Me.GndFeeGrpDeclare, Me.DbATLabel8, Me.DbATLabel6, Me.DbATLabel5, Me.DbATLine6})
        Me.FeeGroup.GroupKeepTogether = dbAutoTrack.DataReports.GroupKeepTogether.FirstDetail
        Me.FeeGroup.Height = 57.0!
        Me.FeeGroup.Index = 2
        Me.FeeGroup.IsDirty = False
        Me.FeeGroup.Name = "FeeGroup"
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel9.Height = 18.0!
        Me.DbATLabel9.Left = 336.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.FeeGroup
        Me.DbATLabel9.Text = "Amt."
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 30.0!
        Me.DbATLabel9.Width = 36.096!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 456.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.FeeGroup
        Me.DbATLabel4.Text = "Paid"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 30.0!
        Me.DbATLabel4.Width = 30.096!
        Me.DbATLabel4.WordWrap = False
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel7.Height = 18.0!
        Me.DbATLabel7.Left = 384.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.FeeGroup
        Me.DbATLabel7.Text = "Amt."
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 30.0!
        Me.DbATLabel7.Width = 53.952!
        Me.DbATLabel7.WordWrap = False
        '
        'GndFeeGrpDeclare
        '
        Me.GndFeeGrpDeclare.CanShrink = True
        Me.GndFeeGrpDeclare.Height = 24.0!
        Me.GndFeeGrpDeclare.Left = 30.0!
        Me.GndFeeGrpDeclare.Name = "GndFeeGrpDeclare"
        Me.GndFeeGrpDeclare.Parent = Me.FeeGroup
        Me.GndFeeGrpDeclare.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GndFeeGrpDeclare.Top = 6.0!
        Me.GndFeeGrpDeclare.Width = 192.0!
        Me.GndFeeGrpDeclare.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel8.Height = 18.0!
        Me.DbATLabel8.Left = 384.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.FeeGroup
        Me.DbATLabel8.Text = "Extended"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 12.0!
        Me.DbATLabel8.Width = 53.952!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 144.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.FeeGroup
        Me.DbATLabel6.Text = "Qty."
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 30.0!
        Me.DbATLabel6.Width = 29.952!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel5.Height = 18.0!
        Me.DbATLabel5.Left = 198.0!
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.FeeGroup
        Me.DbATLabel5.Text = "Exh. No."
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 30.0!
        Me.DbATLabel5.Width = 66.09601!
        Me.DbATLabel5.WordWrap = False
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2.0!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.FeeGroup
        Me.DbATLine6.X1 = 0.0!
        Me.DbATLine6.X2 = 744.0!
        Me.DbATLine6.Y1 = 54.0!
        Me.DbATLine6.Y2 = 54.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.RepDate, Me.DbATLabel1, Me.ShowDate, Me.DbATLabel14, Me.DbATLine8, Me.DbATLine7, Me.ShoCtyNsta, Me.ShowName, Me.RptTypN})
        Me.ReportHeader.Height = 287.0!
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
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
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.BottomCenter
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.Zoom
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
        Me.RepDate.Top = 162.0!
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
        Me.DbATLabel1.Top = 162.0!
        Me.DbATLabel1.Width = 78.0!
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 24.0!
        Me.ShowDate.Left = 168.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.ReportHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 252.0!
        Me.ShowDate.Width = 162.0!
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 42.0!
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.ReportHeader
        Me.DbATLabel14.Text = "Date of Event"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 255.0!
        Me.DbATLabel14.Width = 120.0!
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
        Me.DbATLine8.X1 = 0.0!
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
        Me.DbATLine7.X1 = 0.0!
        Me.DbATLine7.X2 = 744.0!
        Me.DbATLine7.Y1 = 282.0!
        Me.DbATLine7.Y2 = 282.0!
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
        Me.ShoCtyNsta.Top = 228.0!
        Me.ShoCtyNsta.Width = 744.0!
        Me.ShoCtyNsta.WordWrap = False
        '
        'ShowName
        '
        Me.ShowName.ForeColor = System.Drawing.Color.Black
        Me.ShowName.Height = 36.0!
        Me.ShowName.Left = 0.0!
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
        Me.RptTypN.Left = 96.0!
        Me.RptTypN.Name = "RptTypN"
        Me.RptTypN.Parent = Me.ReportHeader
        Me.RptTypN.Text = ""
        Me.RptTypN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN.Top = 162.0!
        Me.RptTypN.Width = 228.0!
        Me.RptTypN.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.GFeeTot, Me.DbATLabel3})
        Me.ReportFooter.Height = 32.0!
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GFeeTot
        '
        Me.GFeeTot.ForeColor = System.Drawing.Color.Black
        Me.GFeeTot.Height = 18.0!
        Me.GFeeTot.Left = 462.0!
        Me.GFeeTot.Name = "GFeeTot"
        Me.GFeeTot.Parent = Me.ReportFooter
        Me.GFeeTot.Text = "0.00"
        Me.GFeeTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GFeeTot.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFeeTot.Top = 6.0!
        Me.GFeeTot.Width = 66.096!
        Me.GFeeTot.WordWrap = False
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 318.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.ReportFooter
        Me.DbATLabel3.Text = "Grounds Fees Total"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 6.0!
        Me.DbATLabel3.Width = 138.096!
        Me.DbATLabel3.WordWrap = False
        '
        'RptShoGndFees
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.FeeGroup, Me.Detail, Me.FeeGroupFooter, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GFS5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GFS2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GFS1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLine2 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents FeeGroupFooter As dbAutoTrack.DataReports.GroupFooter
    Friend WithEvents DbATLine5 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents FeeGroup As dbAutoTrack.DataReports.GroupHeader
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
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GndFeeGrpDeclare As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GFS6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GFGrpSub As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GFeeTot As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GFS7 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
End Class
