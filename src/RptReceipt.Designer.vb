<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptReceipt
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.IOS6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.IOS5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.IOS4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.IOS3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.IOS1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.IOS2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.FeeGroupFooter = New dbAutoTrack.DataReports.GroupFooter
        Me.PayoutAlertL = New dbAutoTrack.DataReports.dbATLabel
        Me.SecTotLabl = New dbAutoTrack.DataReports.dbATLabel
        Me.GrpSub = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine
        Me.FeeGroup = New dbAutoTrack.DataReports.GroupHeader
        Me.Ext2Labl = New dbAutoTrack.DataReports.dbATLabel
        Me.PaidLabl = New dbAutoTrack.DataReports.dbATLabel
        Me.GroupDec = New dbAutoTrack.DataReports.dbATLabel
        Me.FeeGroupDeclare = New dbAutoTrack.DataReports.dbATTextBox
        Me.AmtLabl = New dbAutoTrack.DataReports.dbATLabel
        Me.Desc1 = New dbAutoTrack.DataReports.dbATLabel
        Me.Ext1Labl = New dbAutoTrack.DataReports.dbATLabel
        Me.QtyLabl = New dbAutoTrack.DataReports.dbATLabel
        Me.Desc2 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader
        Me.ExhNo = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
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
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.InvTot = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.IOS7DQ = New dbAutoTrack.DataReports.dbATTextBox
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
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.IOS7DQ, Me.IOS6, Me.IOS5, Me.IOS4, Me.IOS3, Me.IOS1, Me.IOS2})
        Me.Detail.Height = 13.0!
        Me.Detail.IsDirty = False
        Me.Detail.Name = "Detail"
        '
        'IOS6
        '
        Me.IOS6.CanShrink = True
        Me.IOS6.Height = 12.96!
        Me.IOS6.Left = 690.0!
        Me.IOS6.Name = "IOS6"
        Me.IOS6.OutputFormat = ""
        Me.IOS6.Parent = Me.Detail
        Me.IOS6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.IOS6.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS6.Top = -1.92!
        Me.IOS6.Width = 30.096!
        Me.IOS6.WordWrap = False
        '
        'IOS5
        '
        Me.IOS5.CanShrink = True
        Me.IOS5.Height = 12.96!
        Me.IOS5.Left = 630.0!
        Me.IOS5.Name = "IOS5"
        Me.IOS5.Parent = Me.Detail
        Me.IOS5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.IOS5.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS5.Top = -1.92!
        Me.IOS5.Width = 42.0!
        Me.IOS5.WordWrap = False
        '
        'IOS4
        '
        Me.IOS4.CanShrink = True
        Me.IOS4.Height = 12.96!
        Me.IOS4.Left = 558.0!
        Me.IOS4.Name = "IOS4"
        Me.IOS4.Parent = Me.Detail
        Me.IOS4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.IOS4.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS4.Top = -1.92!
        Me.IOS4.Width = 42.0!
        Me.IOS4.WordWrap = False
        '
        'IOS3
        '
        Me.IOS3.CanShrink = True
        Me.IOS3.Height = 12.96!
        Me.IOS3.Left = 180.0!
        Me.IOS3.Name = "IOS3"
        Me.IOS3.Parent = Me.Detail
        Me.IOS3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.IOS3.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS3.Top = -1.92!
        Me.IOS3.Width = 366.0!
        Me.IOS3.WordWrap = False
        '
        'IOS1
        '
        Me.IOS1.CanShrink = True
        Me.IOS1.Height = 12.96!
        Me.IOS1.Left = 18.0!
        Me.IOS1.Name = "IOS1"
        Me.IOS1.Parent = Me.Detail
        Me.IOS1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.IOS1.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS1.Top = -1.92!
        Me.IOS1.Width = 30.0!
        Me.IOS1.WordWrap = False
        '
        'IOS2
        '
        Me.IOS2.CanShrink = True
        Me.IOS2.Height = 12.96!
        Me.IOS2.Left = 55.68!
        Me.IOS2.Name = "IOS2"
        Me.IOS2.Parent = Me.Detail
        Me.IOS2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.IOS2.TextFont = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS2.Top = -1.92!
        Me.IOS2.Width = 120.0!
        Me.IOS2.WordWrap = False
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
        Me.Fnote.Height = 12.96!
        Me.Fnote.Left = 36.0!
        Me.Fnote.Name = "Fnote"
        Me.Fnote.Parent = Me.PageFooter
        Me.Fnote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Fnote.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fnote.Top = 0.0!
        Me.Fnote.Width = 426.0!
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 12.96!
        Me.lblPageNo.Left = 582.0!
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblPageNo.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPageNo.Top = 0.0!
        Me.lblPageNo.Width = 138.0!
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineStyle = dbAutoTrack.DataReports.LineStyle.DashDotDot
        Me.DbATLine2.LineWeight = 1.5!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.FeeGroupFooter
        Me.DbATLine2.X1 = 36.288!
        Me.DbATLine2.X2 = 708.0!
        Me.DbATLine2.Y1 = 4.8!
        Me.DbATLine2.Y2 = 4.8!
        '
        'FeeGroupFooter
        '
        Me.FeeGroupFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.PayoutAlertL, Me.SecTotLabl, Me.GrpSub, Me.DbATLine3, Me.DbATLine5, Me.DbATLine2})
        Me.FeeGroupFooter.Height = 38.0!
        Me.FeeGroupFooter.IsDirty = False
        Me.FeeGroupFooter.KeepTogether = True
        Me.FeeGroupFooter.Name = "FeeGroupFooter"
        '
        'PayoutAlertL
        '
        Me.PayoutAlertL.ForeColor = System.Drawing.Color.Black
        Me.PayoutAlertL.Height = 12.96!
        Me.PayoutAlertL.Left = 168.0!
        Me.PayoutAlertL.Name = "PayoutAlertL"
        Me.PayoutAlertL.Parent = Me.FeeGroupFooter
        Me.PayoutAlertL.Text = "PAYOUTS ARE NOT UP TO DATE"
        Me.PayoutAlertL.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.PayoutAlertL.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayoutAlertL.Top = 12.0!
        Me.PayoutAlertL.Visible = False
        Me.PayoutAlertL.Width = 234.0!
        '
        'SecTotLabl
        '
        Me.SecTotLabl.ForeColor = System.Drawing.Color.Blue
        Me.SecTotLabl.Height = 18.0!
        Me.SecTotLabl.Left = 528.0!
        Me.SecTotLabl.Name = "SecTotLabl"
        Me.SecTotLabl.Parent = Me.FeeGroupFooter
        Me.SecTotLabl.Text = "Section Total"
        Me.SecTotLabl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecTotLabl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecTotLabl.Top = 9.6!
        Me.SecTotLabl.Width = 78.096!
        Me.SecTotLabl.WordWrap = False
        '
        'GrpSub
        '
        Me.GrpSub.CanShrink = True
        Me.GrpSub.Height = 18.0!
        Me.GrpSub.Left = 605.952!
        Me.GrpSub.Name = "GrpSub"
        Me.GrpSub.Parent = Me.FeeGroupFooter
        Me.GrpSub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GrpSub.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpSub.Top = 9.6!
        Me.GrpSub.Width = 66.0!
        Me.GrpSub.WordWrap = False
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
        Me.DbATLine3.Y1 = 34.08!
        Me.DbATLine3.Y2 = 34.08!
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
        Me.DbATLine5.Y1 = 30.0!
        Me.DbATLine5.Y2 = 30.0!
        '
        'FeeGroup
        '
        Me.FeeGroup.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Ext2Labl, Me.PaidLabl, Me.GroupDec, Me.FeeGroupDeclare, Me.AmtLabl, Me.Desc1, Me.Ext1Labl, Me.QtyLabl, Me.Desc2, Me.DbATLine6})
        Me.FeeGroup.GroupKeepTogether = dbAutoTrack.DataReports.GroupKeepTogether.FirstDetail
        Me.FeeGroup.Height = 50.0!
        Me.FeeGroup.Index = 2
        Me.FeeGroup.IsDirty = False
        Me.FeeGroup.KeepTogether = True
        Me.FeeGroup.Name = "FeeGroup"
        '
        'Ext2Labl
        '
        Me.Ext2Labl.ForeColor = System.Drawing.Color.Blue
        Me.Ext2Labl.Height = 18.0!
        Me.Ext2Labl.Left = 624.0!
        Me.Ext2Labl.Name = "Ext2Labl"
        Me.Ext2Labl.Parent = Me.FeeGroup
        Me.Ext2Labl.Text = "Amt."
        Me.Ext2Labl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ext2Labl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ext2Labl.Top = 24.0!
        Me.Ext2Labl.Width = 53.952!
        Me.Ext2Labl.WordWrap = False
        '
        'PaidLabl
        '
        Me.PaidLabl.ForeColor = System.Drawing.Color.Blue
        Me.PaidLabl.Height = 18.0!
        Me.PaidLabl.Left = 690.0!
        Me.PaidLabl.Name = "PaidLabl"
        Me.PaidLabl.Parent = Me.FeeGroup
        Me.PaidLabl.Text = "Paid"
        Me.PaidLabl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaidLabl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidLabl.Top = 24.0!
        Me.PaidLabl.Width = 30.096!
        Me.PaidLabl.WordWrap = False
        '
        'GroupDec
        '
        Me.GroupDec.ForeColor = System.Drawing.Color.Black
        Me.GroupDec.Height = 24.0!
        Me.GroupDec.Left = 12.0!
        Me.GroupDec.Name = "GroupDec"
        Me.GroupDec.Parent = Me.FeeGroup
        Me.GroupDec.Text = "Group Name"
        Me.GroupDec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupDec.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDec.Top = 0.0!
        Me.GroupDec.Width = 234.0!
        Me.GroupDec.WordWrap = False
        '
        'FeeGroupDeclare
        '
        Me.FeeGroupDeclare.CanShrink = True
        Me.FeeGroupDeclare.ForeColor = System.Drawing.Color.Red
        Me.FeeGroupDeclare.Height = 24.0!
        Me.FeeGroupDeclare.Left = 378.0!
        Me.FeeGroupDeclare.Name = "FeeGroupDeclare"
        Me.FeeGroupDeclare.Parent = Me.FeeGroup
        Me.FeeGroupDeclare.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeeGroupDeclare.Top = 0.0!
        Me.FeeGroupDeclare.Visible = False
        Me.FeeGroupDeclare.Width = 168.0!
        Me.FeeGroupDeclare.WordWrap = False
        '
        'AmtLabl
        '
        Me.AmtLabl.ForeColor = System.Drawing.Color.Blue
        Me.AmtLabl.Height = 18.0!
        Me.AmtLabl.Left = 564.0!
        Me.AmtLabl.Name = "AmtLabl"
        Me.AmtLabl.Parent = Me.FeeGroup
        Me.AmtLabl.Text = "Amt."
        Me.AmtLabl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmtLabl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtLabl.Top = 24.0!
        Me.AmtLabl.Width = 36.096!
        Me.AmtLabl.WordWrap = False
        '
        'Desc1
        '
        Me.Desc1.ForeColor = System.Drawing.Color.Blue
        Me.Desc1.Height = 18.0!
        Me.Desc1.Left = 54.0!
        Me.Desc1.Name = "Desc1"
        Me.Desc1.Parent = Me.FeeGroup
        Me.Desc1.Text = "Desc.    1"
        Me.Desc1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Desc1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Desc1.Top = 24.0!
        Me.Desc1.Width = 90.0!
        Me.Desc1.WordWrap = False
        '
        'Ext1Labl
        '
        Me.Ext1Labl.ForeColor = System.Drawing.Color.Blue
        Me.Ext1Labl.Height = 18.0!
        Me.Ext1Labl.Left = 618.0!
        Me.Ext1Labl.Name = "Ext1Labl"
        Me.Ext1Labl.Parent = Me.FeeGroup
        Me.Ext1Labl.Text = "Extended"
        Me.Ext1Labl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ext1Labl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ext1Labl.Top = 6.0!
        Me.Ext1Labl.Width = 59.952!
        Me.Ext1Labl.WordWrap = False
        '
        'QtyLabl
        '
        Me.QtyLabl.ForeColor = System.Drawing.Color.Blue
        Me.QtyLabl.Height = 18.0!
        Me.QtyLabl.Left = 18.0!
        Me.QtyLabl.Name = "QtyLabl"
        Me.QtyLabl.Parent = Me.FeeGroup
        Me.QtyLabl.Text = "Qty."
        Me.QtyLabl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QtyLabl.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyLabl.Top = 24.0!
        Me.QtyLabl.Width = 29.952!
        Me.QtyLabl.WordWrap = False
        '
        'Desc2
        '
        Me.Desc2.ForeColor = System.Drawing.Color.Blue
        Me.Desc2.Height = 18.0!
        Me.Desc2.Left = 180.0!
        Me.Desc2.Name = "Desc2"
        Me.Desc2.Parent = Me.FeeGroup
        Me.Desc2.Text = "Desc.    2"
        Me.Desc2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Desc2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Desc2.Top = 24.0!
        Me.Desc2.Width = 306.096!
        Me.Desc2.WordWrap = False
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
        Me.DbATLine6.Y1 = 46.08!
        Me.DbATLine6.Y2 = 46.08!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.ExhNo, Me.DbATLabel12, Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.RepDate, Me.DbATLabel1, Me.ShowDate, Me.DbATLabel14, Me.DbATLine8, Me.DbATLine7, Me.ShoCtyNsta, Me.ShowName, Me.RptTypN})
        Me.ReportHeader.Height = 268.0!
        Me.ReportHeader.IsDirty = False
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ExhNo
        '
        Me.ExhNo.ForeColor = System.Drawing.Color.Black
        Me.ExhNo.Height = 24.0!
        Me.ExhNo.Left = 126.0!
        Me.ExhNo.Name = "ExhNo"
        Me.ExhNo.Parent = Me.ReportHeader
        Me.ExhNo.Text = ""
        Me.ExhNo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ExhNo.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhNo.Top = 234.0!
        Me.ExhNo.Width = 90.0!
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel12.Height = 18.0!
        Me.DbATLabel12.Left = 24.0!
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.ReportHeader
        Me.DbATLabel12.Text = "Exhibitor No."
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 240.0!
        Me.DbATLabel12.Width = 96.0!
        Me.DbATLabel12.WordWrap = False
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
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.Center
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.Stretch
        Me.RptLogo.Top = 0.0!
        Me.RptLogo.Width = 192.0!
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 588.0!
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.ReportHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 240.0!
        Me.RepDate.Width = 132.0!
        Me.RepDate.WordWrap = False
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 510.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.ReportHeader
        Me.DbATLabel1.Text = "Report Date:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 240.0!
        Me.DbATLabel1.Width = 78.0!
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 24.0!
        Me.ShowDate.Left = 528.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.ReportHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 144.0!
        Me.ShowDate.Width = 162.0!
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 432.0!
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.ReportHeader
        Me.DbATLabel14.Text = "Date of Event"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 147.0!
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
        Me.DbATLine8.X1 = 0.0!
        Me.DbATLine8.X2 = 744.0!
        Me.DbATLine8.Y1 = 180.0!
        Me.DbATLine8.Y2 = 180.0!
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
        Me.DbATLine7.Y1 = 264.0!
        Me.DbATLine7.Y2 = 264.0!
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
        'ShowName
        '
        Me.ShowName.ForeColor = System.Drawing.Color.Black
        Me.ShowName.Height = 30.0!
        Me.ShowName.Left = 0.0!
        Me.ShowName.Name = "ShowName"
        Me.ShowName.Parent = Me.ReportHeader
        Me.ShowName.Text = ""
        Me.ShowName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowName.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowName.Top = 180.0!
        Me.ShowName.Width = 744.0!
        Me.ShowName.WordWrap = False
        '
        'RptTypN
        '
        Me.RptTypN.ForeColor = System.Drawing.Color.Black
        Me.RptTypN.Height = 18.0!
        Me.RptTypN.Left = 18.0!
        Me.RptTypN.Name = "RptTypN"
        Me.RptTypN.Parent = Me.ReportHeader
        Me.RptTypN.Text = ""
        Me.RptTypN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RptTypN.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN.Top = 156.0!
        Me.RptTypN.Width = 192.0!
        Me.RptTypN.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine1, Me.InvTot, Me.DbATLabel3})
        Me.ReportFooter.Height = 30.0!
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineStyle = dbAutoTrack.DataReports.LineStyle.Dash
        Me.DbATLine1.LineWeight = 2.0!
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.ReportFooter
        Me.DbATLine1.X1 = 0.0!
        Me.DbATLine1.X2 = 744.0!
        Me.DbATLine1.Y1 = 3.84!
        Me.DbATLine1.Y2 = 3.84!
        '
        'InvTot
        '
        Me.InvTot.ForeColor = System.Drawing.Color.Black
        Me.InvTot.Height = 18.0!
        Me.InvTot.Left = 624.0!
        Me.InvTot.Name = "InvTot"
        Me.InvTot.Parent = Me.ReportFooter
        Me.InvTot.Text = "00.00"
        Me.InvTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InvTot.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvTot.Top = 6.0!
        Me.InvTot.Width = 66.096!
        Me.InvTot.WordWrap = False
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 522.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.ReportFooter
        Me.DbATLabel3.Text = "Balance"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 6.0!
        Me.DbATLabel3.Width = 96.096!
        Me.DbATLabel3.WordWrap = False
        '
        'IOS7DQ
        '
        Me.IOS7DQ.CanShrink = True
        Me.IOS7DQ.Height = 12.96!
        Me.IOS7DQ.Left = 611.52!
        Me.IOS7DQ.Name = "IOS7DQ"
        Me.IOS7DQ.Parent = Me.Detail
        Me.IOS7DQ.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.IOS7DQ.TextFont = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IOS7DQ.Top = -1.92!
        Me.IOS7DQ.Width = 21.888!
        Me.IOS7DQ.WordWrap = False
        '
        'RptReceipt
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.FeeGroup, Me.Detail, Me.FeeGroupFooter, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader
    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents IOS4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents IOS3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents IOS1 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents IOS2 As dbAutoTrack.DataReports.dbATTextBox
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
    Friend WithEvents Desc2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents QtyLabl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Ext1Labl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Desc1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents AmtLabl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents FeeGroupDeclare As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents IOS5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents GrpSub As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents SecTotLabl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents GroupDec As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents InvTot As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents IOS6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents PaidLabl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Ext2Labl As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel12 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents ExhNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLine1 As dbAutoTrack.DataReports.dbATLine
    Friend WithEvents PayoutAlertL As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents IOS7DQ As dbAutoTrack.DataReports.dbATTextBox
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
End Class
