Partial Public Class RptShowEnd
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.EOS4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.EOS3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.EOS6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.EOS5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.EOS1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.EOS7 = New dbAutoTrack.DataReports.dbATTextBox
        Me.EOS2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.ClassGroupFooter = New dbAutoTrack.DataReports.GroupFooter
        Me.DbATLine3 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel13 = New dbAutoTrack.DataReports.dbATLabel
        Me.PerClsExhCnt = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLine5 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.ClassGroup = New dbAutoTrack.DataReports.GroupHeader
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine
        Me.CL2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.CL1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.ReportHeader = New dbAutoTrack.DataReports.ReportHeader
        Me.Org4 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org5 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org6 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org3 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org2 = New dbAutoTrack.DataReports.dbATLabel
        Me.Org1 = New dbAutoTrack.DataReports.dbATLabel
        Me.RptLogo = New dbAutoTrack.DataReports.dbATPicture
        Me.DbATLine9 = New dbAutoTrack.DataReports.dbATLine
        Me.PointTie = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE9 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE5 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE6 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE2 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE1 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE3 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE4 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE7 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE8 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTE10 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC10 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC9 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE9 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE5 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC5 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC6 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE6 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE2 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC2 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE1 = New dbAutoTrack.DataReports.dbATLabel
        Me.ClassTieCnt = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE3 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC3 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC4 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE4 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE7 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC7 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC8 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE8 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPE10 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN10 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN8 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP8 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP7 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN7 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN4 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP4 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP3 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN3 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN1 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP1 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP2 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN2 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN6 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP6 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP5 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN5 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTN9 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP9 = New dbAutoTrack.DataReports.dbATLabel
        Me.TTP10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel28 = New dbAutoTrack.DataReports.dbATLabel
        Me.ClssTieTxt = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel26 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel23 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel20 = New dbAutoTrack.DataReports.dbATLabel
        Me.PntTieTxt = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel16 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel15 = New dbAutoTrack.DataReports.dbATLabel
        Me.MPC1 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.TotSales = New dbAutoTrack.DataReports.dbATLabel
        Me.TotBal = New dbAutoTrack.DataReports.dbATLabel
        Me.TotPay = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel25 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel24 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel22 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel21 = New dbAutoTrack.DataReports.dbATLabel
        Me.THors = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel19 = New dbAutoTrack.DataReports.dbATLabel
        Me.AvePclass = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel18 = New dbAutoTrack.DataReports.dbATLabel
        Me.RecCnt = New dbAutoTrack.DataReports.dbATLabel
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.ShowDate = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel14 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine8 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine7 = New dbAutoTrack.DataReports.dbATLine
        Me.ShoCtyNsta = New dbAutoTrack.DataReports.dbATLabel
        Me.ShowName = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.RptTypN = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine4 = New dbAutoTrack.DataReports.dbATLine
        Me.ClassCnt = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel11 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATPageBreak1 = New dbAutoTrack.DataReports.dbATPageBreak
        Me.ReportFooter = New dbAutoTrack.DataReports.ReportFooter
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.DV1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.DbATShape1 = New dbAutoTrack.DataReports.dbATShape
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
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.EOS4, Me.EOS3, Me.EOS6, Me.EOS5, Me.EOS1, Me.EOS7, Me.EOS2})
        Me.Detail.Height = 18.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'EOS4
        '
        Me.EOS4.CanShrink = True
        Me.EOS4.Height = 18.0!
        Me.EOS4.Left = 438.0!
        Me.EOS4.Name = "EOS4"
        Me.EOS4.Parent = Me.Detail
        Me.EOS4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EOS4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS4.Top = 0.0!
        Me.EOS4.Width = 78.0!
        Me.EOS4.WordWrap = False
        '
        'EOS3
        '
        Me.EOS3.CanShrink = True
        Me.EOS3.Height = 18.0!
        Me.EOS3.Left = 258.0!
        Me.EOS3.Name = "EOS3"
        Me.EOS3.Parent = Me.Detail
        Me.EOS3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS3.Top = 0.0!
        Me.EOS3.Width = 168.0!
        Me.EOS3.WordWrap = False
        '
        'EOS6
        '
        Me.EOS6.CanShrink = True
        Me.EOS6.Height = 18.0!
        Me.EOS6.Left = 629.952!
        Me.EOS6.Name = "EOS6"
        Me.EOS6.Parent = Me.Detail
        Me.EOS6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EOS6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS6.Top = 0.0!
        Me.EOS6.Width = 36.0!
        Me.EOS6.WordWrap = False
        '
        'EOS5
        '
        Me.EOS5.CanShrink = True
        Me.EOS5.Height = 18.0!
        Me.EOS5.Left = 546.0!
        Me.EOS5.Name = "EOS5"
        Me.EOS5.Parent = Me.Detail
        Me.EOS5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EOS5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS5.Top = 0.0!
        Me.EOS5.Width = 66.048!
        Me.EOS5.WordWrap = False
        '
        'EOS1
        '
        Me.EOS1.CanShrink = True
        Me.EOS1.Height = 18.0!
        Me.EOS1.Left = 6.0!
        Me.EOS1.Name = "EOS1"
        Me.EOS1.Parent = Me.Detail
        Me.EOS1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS1.Top = 0.0!
        Me.EOS1.Width = 60.0!
        Me.EOS1.WordWrap = False
        '
        'EOS7
        '
        Me.EOS7.CanShrink = True
        Me.EOS7.Height = 18.0!
        Me.EOS7.Left = 684.0!
        Me.EOS7.Name = "EOS7"
        Me.EOS7.Parent = Me.Detail
        Me.EOS7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EOS7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS7.Top = 0.0!
        Me.EOS7.Width = 42.0!
        Me.EOS7.WordWrap = False
        '
        'EOS2
        '
        Me.EOS2.CanShrink = True
        Me.EOS2.Height = 18.0!
        Me.EOS2.Left = 84.0!
        Me.EOS2.Name = "EOS2"
        Me.EOS2.Parent = Me.Detail
        Me.EOS2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EOS2.Top = 0.0!
        Me.EOS2.Width = 149.952!
        Me.EOS2.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 25.0!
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
        Me.lblPageNo.Left = 576.0!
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
        Me.DbATLine2.LineStyle = dbAutoTrack.DataReports.LineStyle.DashDotDot
        Me.DbATLine2.LineWeight = 1.5!
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.ClassGroupFooter
        Me.DbATLine2.X1 = 36.288!
        Me.DbATLine2.X2 = 708.0!
        Me.DbATLine2.Y1 = 1.92!
        Me.DbATLine2.Y2 = 1.92!
        '
        'ClassGroupFooter
        '
        Me.ClassGroupFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine3, Me.DbATLabel13, Me.PerClsExhCnt, Me.DbATLine5, Me.DbATLine2})
        Me.ClassGroupFooter.Height = 31.0!
        Me.ClassGroupFooter.IsDirty = False
        Me.ClassGroupFooter.KeepTogether = True
        Me.ClassGroupFooter.Name = "ClassGroupFooter"
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 2.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.ClassGroupFooter
        Me.DbATLine3.X1 = 0.0!
        Me.DbATLine3.X2 = 744.0!
        Me.DbATLine3.Y1 = 28.08!
        Me.DbATLine3.Y2 = 28.08!
        '
        'DbATLabel13
        '
        Me.DbATLabel13.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel13.Height = 18.0!
        Me.DbATLabel13.Left = 66.0!
        Me.DbATLabel13.Name = "DbATLabel13"
        Me.DbATLabel13.Parent = Me.ClassGroupFooter
        Me.DbATLabel13.Text = "Entries for this class:"
        Me.DbATLabel13.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel13.Top = 3.84!
        Me.DbATLabel13.Width = 120.0!
        '
        'PerClsExhCnt
        '
        Me.PerClsExhCnt.Height = 18.0!
        Me.PerClsExhCnt.Left = 186.0!
        Me.PerClsExhCnt.Name = "PerClsExhCnt"
        Me.PerClsExhCnt.Parent = Me.ClassGroupFooter
        Me.PerClsExhCnt.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerClsExhCnt.Top = 3.84!
        Me.PerClsExhCnt.Width = 102.0!
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineWeight = 2.0!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = Me.ClassGroupFooter
        Me.DbATLine5.X1 = 0.0!
        Me.DbATLine5.X2 = 744.0!
        Me.DbATLine5.Y1 = 24.0!
        Me.DbATLine5.Y2 = 24.0!
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 684.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.ClassGroup
        Me.DbATLabel4.Text = "Points"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 36.0!
        Me.DbATLabel4.Width = 42.0!
        Me.DbATLabel4.WordWrap = False
        '
        'ClassGroup
        '
        Me.ClassGroup.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DV1, Me.DbATLabel3, Me.DbATLine6, Me.CL2, Me.DbATLabel10, Me.CL1, Me.DbATLabel12, Me.DbATLabel9, Me.DbATLabel8, Me.DbATLabel7, Me.DbATLabel6, Me.DbATLabel5, Me.DbATLabel4, Me.DbATShape1})
        Me.ClassGroup.GroupKeepTogether = dbAutoTrack.DataReports.GroupKeepTogether.FirstDetail
        Me.ClassGroup.Height = 64.0!
        Me.ClassGroup.Index = 1
        Me.ClassGroup.IsDirty = False
        Me.ClassGroup.KeepTogether = True
        Me.ClassGroup.Name = "ClassGroup"
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2.0!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.ClassGroup
        Me.DbATLine6.X1 = 0.0!
        Me.DbATLine6.X2 = 744.0!
        Me.DbATLine6.Y1 = 60.0!
        Me.DbATLine6.Y2 = 60.0!
        '
        'CL2
        '
        Me.CL2.CanShrink = True
        Me.CL2.ForeColor = System.Drawing.Color.Gray
        Me.CL2.Height = 30.0!
        Me.CL2.Left = 222.0!
        Me.CL2.Name = "CL2"
        Me.CL2.Parent = Me.ClassGroup
        Me.CL2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL2.Top = 6.0!
        Me.CL2.Width = 498.0!
        Me.CL2.WordWrap = False
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel10.Height = 18.0!
        Me.DbATLabel10.Left = 438.0!
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.ClassGroup
        Me.DbATLabel10.Text = "Mem. No."
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 36.0!
        Me.DbATLabel10.Width = 78.096!
        Me.DbATLabel10.WordWrap = False
        '
        'CL1
        '
        Me.CL1.CanShrink = True
        Me.CL1.Height = 30.0!
        Me.CL1.Left = 162.0!
        Me.CL1.Name = "CL1"
        Me.CL1.Parent = Me.ClassGroup
        Me.CL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CL1.TextFont = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL1.Top = 0.0!
        Me.CL1.Width = 54.0!
        Me.CL1.WordWrap = False
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel12.Height = 18.0!
        Me.DbATLabel12.Left = 6.0!
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.ClassGroup
        Me.DbATLabel12.Text = "Div."
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 6.0!
        Me.DbATLabel12.Width = 30.0!
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel9.Height = 18.0!
        Me.DbATLabel9.Left = 84.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.ClassGroup
        Me.DbATLabel9.Text = "Exhibitor Name"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 36.0!
        Me.DbATLabel9.Width = 150.0!
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel8.Height = 18.0!
        Me.DbATLabel8.Left = 546.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.ClassGroup
        Me.DbATLabel8.Text = "Time"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 36.0!
        Me.DbATLabel8.Width = 66.048!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel7.Height = 18.0!
        Me.DbATLabel7.Left = 630.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.ClassGroup
        Me.DbATLabel7.Text = "Place"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 36.0!
        Me.DbATLabel7.Width = 36.0!
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 6.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.ClassGroup
        Me.DbATLabel6.Text = "Exh. No."
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 36.0!
        Me.DbATLabel6.Width = 60.0!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel5.Height = 18.0!
        Me.DbATLabel5.Left = 258.0!
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.ClassGroup
        Me.DbATLabel5.Text = "Horse Name"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 36.0!
        Me.DbATLabel5.Width = 168.0!
        Me.DbATLabel5.WordWrap = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.Org4, Me.Org5, Me.Org6, Me.Org3, Me.Org2, Me.Org1, Me.RptLogo, Me.DbATLine9, Me.PointTie, Me.TTE9, Me.TTE5, Me.TTE6, Me.TTE2, Me.TTE1, Me.TTE3, Me.TTE4, Me.TTE7, Me.TTE8, Me.TTE10, Me.MPC10, Me.MPC9, Me.MPE9, Me.MPE5, Me.MPC5, Me.MPC6, Me.MPE6, Me.MPE2, Me.MPC2, Me.MPE1, Me.ClassTieCnt, Me.MPE3, Me.MPC3, Me.MPC4, Me.MPE4, Me.MPE7, Me.MPC7, Me.MPC8, Me.MPE8, Me.MPE10, Me.TTN10, Me.TTN8, Me.TTP8, Me.TTP7, Me.TTN7, Me.TTN4, Me.TTP4, Me.TTP3, Me.TTN3, Me.TTN1, Me.TTP1, Me.TTP2, Me.TTN2, Me.TTN6, Me.TTP6, Me.TTP5, Me.TTN5, Me.TTN9, Me.TTP9, Me.TTP10, Me.DbATLabel28, Me.ClssTieTxt, Me.DbATLabel26, Me.DbATLabel23, Me.DbATLabel20, Me.PntTieTxt, Me.DbATLabel16, Me.DbATLabel15, Me.MPC1, Me.DbATLabel2, Me.TotSales, Me.TotBal, Me.TotPay, Me.DbATLabel25, Me.DbATLabel24, Me.DbATLabel22, Me.DbATLabel21, Me.THors, Me.DbATLabel19, Me.AvePclass, Me.DbATLabel18, Me.RecCnt, Me.RepDate, Me.DbATLabel1, Me.ShowDate, Me.DbATLabel14, Me.DbATLine8, Me.DbATLine7, Me.ShoCtyNsta, Me.ShowName, Me.DbATLine1, Me.RptTypN, Me.DbATLine4, Me.ClassCnt, Me.DbATLabel11, Me.DbATPageBreak1})
        Me.ReportHeader.Height = 929.0!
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
        Me.RptLogo.PictureAlignment = dbAutoTrack.DataReports.PictureAlignment.MiddleCenter
        Me.RptLogo.SizeMode = dbAutoTrack.DataReports.SizeMode.StretchImage
        Me.RptLogo.Top = 0.0!
        Me.RptLogo.Width = 192.0!
        '
        'DbATLine9
        '
        Me.DbATLine9.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine9.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine9.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine9.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine9.LineWeight = 1.0!
        Me.DbATLine9.Name = "DbATLine9"
        Me.DbATLine9.Parent = Me.ReportHeader
        Me.DbATLine9.X1 = 0.0!
        Me.DbATLine9.X2 = 744.0!
        Me.DbATLine9.Y1 = 480.0!
        Me.DbATLine9.Y2 = 480.0!
        '
        'PointTie
        '
        Me.PointTie.ForeColor = System.Drawing.Color.Black
        Me.PointTie.Height = 24.0!
        Me.PointTie.Left = 528.0!
        Me.PointTie.Name = "PointTie"
        Me.PointTie.Parent = Me.ReportHeader
        Me.PointTie.Text = ""
        Me.PointTie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PointTie.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointTie.Top = 858.0!
        Me.PointTie.Width = 52.32!
        '
        'TTE9
        '
        Me.TTE9.ForeColor = System.Drawing.Color.Black
        Me.TTE9.Height = 24.0!
        Me.TTE9.Left = 420.0!
        Me.TTE9.Name = "TTE9"
        Me.TTE9.Parent = Me.ReportHeader
        Me.TTE9.Text = ""
        Me.TTE9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE9.Top = 798.0!
        Me.TTE9.Width = 52.32!
        '
        'TTE5
        '
        Me.TTE5.ForeColor = System.Drawing.Color.Black
        Me.TTE5.Height = 24.0!
        Me.TTE5.Left = 420.0!
        Me.TTE5.Name = "TTE5"
        Me.TTE5.Parent = Me.ReportHeader
        Me.TTE5.Text = ""
        Me.TTE5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE5.Top = 702.0!
        Me.TTE5.Width = 52.32!
        '
        'TTE6
        '
        Me.TTE6.ForeColor = System.Drawing.Color.Black
        Me.TTE6.Height = 24.0!
        Me.TTE6.Left = 420.0!
        Me.TTE6.Name = "TTE6"
        Me.TTE6.Parent = Me.ReportHeader
        Me.TTE6.Text = ""
        Me.TTE6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE6.Top = 726.0!
        Me.TTE6.Width = 52.32!
        '
        'TTE2
        '
        Me.TTE2.ForeColor = System.Drawing.Color.Black
        Me.TTE2.Height = 24.0!
        Me.TTE2.Left = 420.0!
        Me.TTE2.Name = "TTE2"
        Me.TTE2.Parent = Me.ReportHeader
        Me.TTE2.Text = ""
        Me.TTE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE2.Top = 630.0!
        Me.TTE2.Width = 52.32!
        '
        'TTE1
        '
        Me.TTE1.ForeColor = System.Drawing.Color.Black
        Me.TTE1.Height = 24.0!
        Me.TTE1.Left = 420.0!
        Me.TTE1.Name = "TTE1"
        Me.TTE1.Parent = Me.ReportHeader
        Me.TTE1.Text = ""
        Me.TTE1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE1.Top = 606.0!
        Me.TTE1.Width = 52.32!
        '
        'TTE3
        '
        Me.TTE3.ForeColor = System.Drawing.Color.Black
        Me.TTE3.Height = 24.0!
        Me.TTE3.Left = 420.0!
        Me.TTE3.Name = "TTE3"
        Me.TTE3.Parent = Me.ReportHeader
        Me.TTE3.Text = ""
        Me.TTE3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE3.Top = 654.0!
        Me.TTE3.Width = 52.32!
        '
        'TTE4
        '
        Me.TTE4.ForeColor = System.Drawing.Color.Black
        Me.TTE4.Height = 24.0!
        Me.TTE4.Left = 420.0!
        Me.TTE4.Name = "TTE4"
        Me.TTE4.Parent = Me.ReportHeader
        Me.TTE4.Text = ""
        Me.TTE4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE4.Top = 678.0!
        Me.TTE4.Width = 52.32!
        '
        'TTE7
        '
        Me.TTE7.ForeColor = System.Drawing.Color.Black
        Me.TTE7.Height = 24.0!
        Me.TTE7.Left = 420.0!
        Me.TTE7.Name = "TTE7"
        Me.TTE7.Parent = Me.ReportHeader
        Me.TTE7.Text = ""
        Me.TTE7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE7.Top = 750.0!
        Me.TTE7.Width = 52.32!
        '
        'TTE8
        '
        Me.TTE8.ForeColor = System.Drawing.Color.Black
        Me.TTE8.Height = 24.0!
        Me.TTE8.Left = 420.0!
        Me.TTE8.Name = "TTE8"
        Me.TTE8.Parent = Me.ReportHeader
        Me.TTE8.Text = ""
        Me.TTE8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE8.Top = 774.0!
        Me.TTE8.Width = 52.32!
        '
        'TTE10
        '
        Me.TTE10.ForeColor = System.Drawing.Color.Black
        Me.TTE10.Height = 24.0!
        Me.TTE10.Left = 420.0!
        Me.TTE10.Name = "TTE10"
        Me.TTE10.Parent = Me.ReportHeader
        Me.TTE10.Text = ""
        Me.TTE10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTE10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTE10.Top = 822.0!
        Me.TTE10.Width = 52.32!
        '
        'MPC10
        '
        Me.MPC10.ForeColor = System.Drawing.Color.Black
        Me.MPC10.Height = 24.0!
        Me.MPC10.Left = 78.0!
        Me.MPC10.Name = "MPC10"
        Me.MPC10.Parent = Me.ReportHeader
        Me.MPC10.Text = ""
        Me.MPC10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC10.Top = 816.0!
        Me.MPC10.Width = 57.6!
        '
        'MPC9
        '
        Me.MPC9.ForeColor = System.Drawing.Color.Black
        Me.MPC9.Height = 24.0!
        Me.MPC9.Left = 78.0!
        Me.MPC9.Name = "MPC9"
        Me.MPC9.Parent = Me.ReportHeader
        Me.MPC9.Text = ""
        Me.MPC9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC9.Top = 792.0!
        Me.MPC9.Width = 57.6!
        '
        'MPE9
        '
        Me.MPE9.ForeColor = System.Drawing.Color.Black
        Me.MPE9.Height = 24.0!
        Me.MPE9.Left = 174.0!
        Me.MPE9.Name = "MPE9"
        Me.MPE9.Parent = Me.ReportHeader
        Me.MPE9.Text = ""
        Me.MPE9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE9.Top = 792.0!
        Me.MPE9.Width = 57.6!
        '
        'MPE5
        '
        Me.MPE5.ForeColor = System.Drawing.Color.Black
        Me.MPE5.Height = 24.0!
        Me.MPE5.Left = 174.0!
        Me.MPE5.Name = "MPE5"
        Me.MPE5.Parent = Me.ReportHeader
        Me.MPE5.Text = ""
        Me.MPE5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE5.Top = 696.0!
        Me.MPE5.Width = 57.6!
        '
        'MPC5
        '
        Me.MPC5.ForeColor = System.Drawing.Color.Black
        Me.MPC5.Height = 24.0!
        Me.MPC5.Left = 78.0!
        Me.MPC5.Name = "MPC5"
        Me.MPC5.Parent = Me.ReportHeader
        Me.MPC5.Text = ""
        Me.MPC5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC5.Top = 696.0!
        Me.MPC5.Width = 57.6!
        '
        'MPC6
        '
        Me.MPC6.ForeColor = System.Drawing.Color.Black
        Me.MPC6.Height = 24.0!
        Me.MPC6.Left = 78.0!
        Me.MPC6.Name = "MPC6"
        Me.MPC6.Parent = Me.ReportHeader
        Me.MPC6.Text = ""
        Me.MPC6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC6.Top = 720.0!
        Me.MPC6.Width = 57.6!
        '
        'MPE6
        '
        Me.MPE6.ForeColor = System.Drawing.Color.Black
        Me.MPE6.Height = 24.0!
        Me.MPE6.Left = 174.0!
        Me.MPE6.Name = "MPE6"
        Me.MPE6.Parent = Me.ReportHeader
        Me.MPE6.Text = ""
        Me.MPE6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE6.Top = 720.0!
        Me.MPE6.Width = 57.6!
        '
        'MPE2
        '
        Me.MPE2.ForeColor = System.Drawing.Color.Black
        Me.MPE2.Height = 24.0!
        Me.MPE2.Left = 174.0!
        Me.MPE2.Name = "MPE2"
        Me.MPE2.Parent = Me.ReportHeader
        Me.MPE2.Text = ""
        Me.MPE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE2.Top = 624.0!
        Me.MPE2.Width = 57.6!
        '
        'MPC2
        '
        Me.MPC2.ForeColor = System.Drawing.Color.Black
        Me.MPC2.Height = 24.0!
        Me.MPC2.Left = 78.0!
        Me.MPC2.Name = "MPC2"
        Me.MPC2.Parent = Me.ReportHeader
        Me.MPC2.Text = ""
        Me.MPC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC2.Top = 624.0!
        Me.MPC2.Width = 57.6!
        '
        'MPE1
        '
        Me.MPE1.ForeColor = System.Drawing.Color.Black
        Me.MPE1.Height = 24.0!
        Me.MPE1.Left = 174.0!
        Me.MPE1.Name = "MPE1"
        Me.MPE1.Parent = Me.ReportHeader
        Me.MPE1.Text = ""
        Me.MPE1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE1.Top = 600.0!
        Me.MPE1.Width = 57.6!
        '
        'ClassTieCnt
        '
        Me.ClassTieCnt.ForeColor = System.Drawing.Color.Black
        Me.ClassTieCnt.Height = 24.0!
        Me.ClassTieCnt.Left = 192.0!
        Me.ClassTieCnt.Name = "ClassTieCnt"
        Me.ClassTieCnt.Parent = Me.ReportHeader
        Me.ClassTieCnt.Text = ""
        Me.ClassTieCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClassTieCnt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassTieCnt.Top = 852.0!
        Me.ClassTieCnt.Width = 52.31999!
        '
        'MPE3
        '
        Me.MPE3.ForeColor = System.Drawing.Color.Black
        Me.MPE3.Height = 24.0!
        Me.MPE3.Left = 174.0!
        Me.MPE3.Name = "MPE3"
        Me.MPE3.Parent = Me.ReportHeader
        Me.MPE3.Text = ""
        Me.MPE3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE3.Top = 648.0!
        Me.MPE3.Width = 57.6!
        '
        'MPC3
        '
        Me.MPC3.ForeColor = System.Drawing.Color.Black
        Me.MPC3.Height = 24.0!
        Me.MPC3.Left = 78.0!
        Me.MPC3.Name = "MPC3"
        Me.MPC3.Parent = Me.ReportHeader
        Me.MPC3.Text = ""
        Me.MPC3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC3.Top = 648.0!
        Me.MPC3.Width = 57.6!
        '
        'MPC4
        '
        Me.MPC4.ForeColor = System.Drawing.Color.Black
        Me.MPC4.Height = 24.0!
        Me.MPC4.Left = 78.0!
        Me.MPC4.Name = "MPC4"
        Me.MPC4.Parent = Me.ReportHeader
        Me.MPC4.Text = ""
        Me.MPC4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC4.Top = 672.0!
        Me.MPC4.Width = 57.6!
        '
        'MPE4
        '
        Me.MPE4.ForeColor = System.Drawing.Color.Black
        Me.MPE4.Height = 24.0!
        Me.MPE4.Left = 174.0!
        Me.MPE4.Name = "MPE4"
        Me.MPE4.Parent = Me.ReportHeader
        Me.MPE4.Text = ""
        Me.MPE4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE4.Top = 672.0!
        Me.MPE4.Width = 57.6!
        '
        'MPE7
        '
        Me.MPE7.ForeColor = System.Drawing.Color.Black
        Me.MPE7.Height = 24.0!
        Me.MPE7.Left = 174.0!
        Me.MPE7.Name = "MPE7"
        Me.MPE7.Parent = Me.ReportHeader
        Me.MPE7.Text = ""
        Me.MPE7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE7.Top = 744.0!
        Me.MPE7.Width = 57.6!
        '
        'MPC7
        '
        Me.MPC7.ForeColor = System.Drawing.Color.Black
        Me.MPC7.Height = 24.0!
        Me.MPC7.Left = 78.0!
        Me.MPC7.Name = "MPC7"
        Me.MPC7.Parent = Me.ReportHeader
        Me.MPC7.Text = ""
        Me.MPC7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC7.Top = 744.0!
        Me.MPC7.Width = 57.6!
        '
        'MPC8
        '
        Me.MPC8.ForeColor = System.Drawing.Color.Black
        Me.MPC8.Height = 24.0!
        Me.MPC8.Left = 78.0!
        Me.MPC8.Name = "MPC8"
        Me.MPC8.Parent = Me.ReportHeader
        Me.MPC8.Text = ""
        Me.MPC8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC8.Top = 768.0!
        Me.MPC8.Width = 57.6!
        '
        'MPE8
        '
        Me.MPE8.ForeColor = System.Drawing.Color.Black
        Me.MPE8.Height = 24.0!
        Me.MPE8.Left = 174.0!
        Me.MPE8.Name = "MPE8"
        Me.MPE8.Parent = Me.ReportHeader
        Me.MPE8.Text = ""
        Me.MPE8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE8.Top = 768.0!
        Me.MPE8.Width = 57.6!
        '
        'MPE10
        '
        Me.MPE10.ForeColor = System.Drawing.Color.Black
        Me.MPE10.Height = 24.0!
        Me.MPE10.Left = 174.0!
        Me.MPE10.Name = "MPE10"
        Me.MPE10.Parent = Me.ReportHeader
        Me.MPE10.Text = ""
        Me.MPE10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPE10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPE10.Top = 816.0!
        Me.MPE10.Width = 57.6!
        '
        'TTN10
        '
        Me.TTN10.ForeColor = System.Drawing.Color.Black
        Me.TTN10.Height = 24.0!
        Me.TTN10.Left = 504.0!
        Me.TTN10.Name = "TTN10"
        Me.TTN10.Parent = Me.ReportHeader
        Me.TTN10.Text = ""
        Me.TTN10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN10.Top = 822.0!
        Me.TTN10.Width = 184.32!
        '
        'TTN8
        '
        Me.TTN8.ForeColor = System.Drawing.Color.Black
        Me.TTN8.Height = 24.0!
        Me.TTN8.Left = 504.0!
        Me.TTN8.Name = "TTN8"
        Me.TTN8.Parent = Me.ReportHeader
        Me.TTN8.Text = ""
        Me.TTN8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN8.Top = 774.0!
        Me.TTN8.Width = 184.32!
        '
        'TTP8
        '
        Me.TTP8.ForeColor = System.Drawing.Color.Black
        Me.TTP8.Height = 24.0!
        Me.TTP8.Left = 348.0!
        Me.TTP8.Name = "TTP8"
        Me.TTP8.Parent = Me.ReportHeader
        Me.TTP8.Text = ""
        Me.TTP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP8.Top = 774.0!
        Me.TTP8.Width = 52.32!
        '
        'TTP7
        '
        Me.TTP7.ForeColor = System.Drawing.Color.Black
        Me.TTP7.Height = 24.0!
        Me.TTP7.Left = 348.0!
        Me.TTP7.Name = "TTP7"
        Me.TTP7.Parent = Me.ReportHeader
        Me.TTP7.Text = ""
        Me.TTP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP7.Top = 750.0!
        Me.TTP7.Width = 52.32!
        '
        'TTN7
        '
        Me.TTN7.ForeColor = System.Drawing.Color.Black
        Me.TTN7.Height = 24.0!
        Me.TTN7.Left = 504.0!
        Me.TTN7.Name = "TTN7"
        Me.TTN7.Parent = Me.ReportHeader
        Me.TTN7.Text = ""
        Me.TTN7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN7.Top = 750.0!
        Me.TTN7.Width = 184.32!
        '
        'TTN4
        '
        Me.TTN4.ForeColor = System.Drawing.Color.Black
        Me.TTN4.Height = 24.0!
        Me.TTN4.Left = 504.0!
        Me.TTN4.Name = "TTN4"
        Me.TTN4.Parent = Me.ReportHeader
        Me.TTN4.Text = ""
        Me.TTN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN4.Top = 678.0!
        Me.TTN4.Width = 184.32!
        '
        'TTP4
        '
        Me.TTP4.ForeColor = System.Drawing.Color.Black
        Me.TTP4.Height = 24.0!
        Me.TTP4.Left = 348.0!
        Me.TTP4.Name = "TTP4"
        Me.TTP4.Parent = Me.ReportHeader
        Me.TTP4.Text = ""
        Me.TTP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP4.Top = 678.0!
        Me.TTP4.Width = 52.32!
        '
        'TTP3
        '
        Me.TTP3.ForeColor = System.Drawing.Color.Black
        Me.TTP3.Height = 24.0!
        Me.TTP3.Left = 348.0!
        Me.TTP3.Name = "TTP3"
        Me.TTP3.Parent = Me.ReportHeader
        Me.TTP3.Text = ""
        Me.TTP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP3.Top = 654.0!
        Me.TTP3.Width = 52.32!
        '
        'TTN3
        '
        Me.TTN3.ForeColor = System.Drawing.Color.Black
        Me.TTN3.Height = 24.0!
        Me.TTN3.Left = 504.0!
        Me.TTN3.Name = "TTN3"
        Me.TTN3.Parent = Me.ReportHeader
        Me.TTN3.Text = ""
        Me.TTN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN3.Top = 654.0!
        Me.TTN3.Width = 184.32!
        '
        'TTN1
        '
        Me.TTN1.ForeColor = System.Drawing.Color.Black
        Me.TTN1.Height = 24.0!
        Me.TTN1.Left = 504.0!
        Me.TTN1.Name = "TTN1"
        Me.TTN1.Parent = Me.ReportHeader
        Me.TTN1.Text = ""
        Me.TTN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN1.Top = 606.0!
        Me.TTN1.Width = 184.32!
        '
        'TTP1
        '
        Me.TTP1.ForeColor = System.Drawing.Color.Black
        Me.TTP1.Height = 24.0!
        Me.TTP1.Left = 348.0!
        Me.TTP1.Name = "TTP1"
        Me.TTP1.Parent = Me.ReportHeader
        Me.TTP1.Text = ""
        Me.TTP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP1.Top = 606.0!
        Me.TTP1.Width = 52.32!
        '
        'TTP2
        '
        Me.TTP2.ForeColor = System.Drawing.Color.Black
        Me.TTP2.Height = 24.0!
        Me.TTP2.Left = 348.0!
        Me.TTP2.Name = "TTP2"
        Me.TTP2.Parent = Me.ReportHeader
        Me.TTP2.Text = ""
        Me.TTP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP2.Top = 630.0!
        Me.TTP2.Width = 52.32!
        '
        'TTN2
        '
        Me.TTN2.ForeColor = System.Drawing.Color.Black
        Me.TTN2.Height = 24.0!
        Me.TTN2.Left = 504.0!
        Me.TTN2.Name = "TTN2"
        Me.TTN2.Parent = Me.ReportHeader
        Me.TTN2.Text = ""
        Me.TTN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN2.Top = 630.0!
        Me.TTN2.Width = 184.32!
        '
        'TTN6
        '
        Me.TTN6.ForeColor = System.Drawing.Color.Black
        Me.TTN6.Height = 24.0!
        Me.TTN6.Left = 504.0!
        Me.TTN6.Name = "TTN6"
        Me.TTN6.Parent = Me.ReportHeader
        Me.TTN6.Text = ""
        Me.TTN6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN6.Top = 726.0!
        Me.TTN6.Width = 184.32!
        '
        'TTP6
        '
        Me.TTP6.ForeColor = System.Drawing.Color.Black
        Me.TTP6.Height = 24.0!
        Me.TTP6.Left = 348.0!
        Me.TTP6.Name = "TTP6"
        Me.TTP6.Parent = Me.ReportHeader
        Me.TTP6.Text = ""
        Me.TTP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP6.Top = 726.0!
        Me.TTP6.Width = 52.32!
        '
        'TTP5
        '
        Me.TTP5.ForeColor = System.Drawing.Color.Black
        Me.TTP5.Height = 24.0!
        Me.TTP5.Left = 348.0!
        Me.TTP5.Name = "TTP5"
        Me.TTP5.Parent = Me.ReportHeader
        Me.TTP5.Text = ""
        Me.TTP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP5.Top = 702.0!
        Me.TTP5.Width = 52.32!
        '
        'TTN5
        '
        Me.TTN5.ForeColor = System.Drawing.Color.Black
        Me.TTN5.Height = 24.0!
        Me.TTN5.Left = 504.0!
        Me.TTN5.Name = "TTN5"
        Me.TTN5.Parent = Me.ReportHeader
        Me.TTN5.Text = ""
        Me.TTN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN5.Top = 702.0!
        Me.TTN5.Width = 184.32!
        '
        'TTN9
        '
        Me.TTN9.ForeColor = System.Drawing.Color.Black
        Me.TTN9.Height = 24.0!
        Me.TTN9.Left = 504.0!
        Me.TTN9.Name = "TTN9"
        Me.TTN9.Parent = Me.ReportHeader
        Me.TTN9.Text = ""
        Me.TTN9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTN9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTN9.Top = 798.0!
        Me.TTN9.Width = 184.32!
        '
        'TTP9
        '
        Me.TTP9.ForeColor = System.Drawing.Color.Black
        Me.TTP9.Height = 24.0!
        Me.TTP9.Left = 348.0!
        Me.TTP9.Name = "TTP9"
        Me.TTP9.Parent = Me.ReportHeader
        Me.TTP9.Text = ""
        Me.TTP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP9.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP9.Top = 798.0!
        Me.TTP9.Width = 52.32!
        '
        'TTP10
        '
        Me.TTP10.ForeColor = System.Drawing.Color.Black
        Me.TTP10.Height = 24.0!
        Me.TTP10.Left = 348.0!
        Me.TTP10.Name = "TTP10"
        Me.TTP10.Parent = Me.ReportHeader
        Me.TTP10.Text = ""
        Me.TTP10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TTP10.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTP10.Top = 822.0!
        Me.TTP10.Width = 52.32!
        '
        'DbATLabel28
        '
        Me.DbATLabel28.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel28.Height = 18.0!
        Me.DbATLabel28.Left = 66.0!
        Me.DbATLabel28.Name = "DbATLabel28"
        Me.DbATLabel28.Parent = Me.ReportHeader
        Me.DbATLabel28.Text = "Ten most popular classes"
        Me.DbATLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel28.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel28.Top = 546.0!
        Me.DbATLabel28.Width = 148.32!
        '
        'ClssTieTxt
        '
        Me.ClssTieTxt.ForeColor = System.Drawing.Color.Gray
        Me.ClssTieTxt.Height = 24.0!
        Me.ClssTieTxt.Left = 54.0!
        Me.ClssTieTxt.Name = "ClssTieTxt"
        Me.ClssTieTxt.Parent = Me.ReportHeader
        Me.ClssTieTxt.Text = "Ties for place"
        Me.ClssTieTxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClssTieTxt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClssTieTxt.Top = 852.0!
        Me.ClssTieTxt.Width = 136.32!
        '
        'DbATLabel26
        '
        Me.DbATLabel26.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel26.Height = 24.0!
        Me.DbATLabel26.Left = 66.0!
        Me.DbATLabel26.Name = "DbATLabel26"
        Me.DbATLabel26.Parent = Me.ReportHeader
        Me.DbATLabel26.Text = "Class No."
        Me.DbATLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel26.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel26.Top = 570.0!
        Me.DbATLabel26.Width = 76.31999!
        '
        'DbATLabel23
        '
        Me.DbATLabel23.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel23.Height = 24.0!
        Me.DbATLabel23.Left = 408.0!
        Me.DbATLabel23.Name = "DbATLabel23"
        Me.DbATLabel23.Parent = Me.ReportHeader
        Me.DbATLabel23.Text = "Exh. No."
        Me.DbATLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel23.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel23.Top = 570.0!
        Me.DbATLabel23.Width = 76.31999!
        '
        'DbATLabel20
        '
        Me.DbATLabel20.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel20.Height = 24.0!
        Me.DbATLabel20.Left = 162.0!
        Me.DbATLabel20.Name = "DbATLabel20"
        Me.DbATLabel20.Parent = Me.ReportHeader
        Me.DbATLabel20.Text = "Exhibitors"
        Me.DbATLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel20.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel20.Top = 570.0!
        Me.DbATLabel20.Width = 76.31999!
        '
        'PntTieTxt
        '
        Me.PntTieTxt.ForeColor = System.Drawing.Color.Gray
        Me.PntTieTxt.Height = 24.0!
        Me.PntTieTxt.Left = 390.0!
        Me.PntTieTxt.Name = "PntTieTxt"
        Me.PntTieTxt.Parent = Me.ReportHeader
        Me.PntTieTxt.Text = "Ties for place"
        Me.PntTieTxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PntTieTxt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PntTieTxt.Top = 858.0!
        Me.PntTieTxt.Width = 136.32!
        '
        'DbATLabel16
        '
        Me.DbATLabel16.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel16.Height = 24.0!
        Me.DbATLabel16.Left = 336.0!
        Me.DbATLabel16.Name = "DbATLabel16"
        Me.DbATLabel16.Parent = Me.ReportHeader
        Me.DbATLabel16.Text = "Points"
        Me.DbATLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel16.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel16.Top = 570.0!
        Me.DbATLabel16.Width = 52.31999!
        '
        'DbATLabel15
        '
        Me.DbATLabel15.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel15.Height = 18.0!
        Me.DbATLabel15.Left = 66.0!
        Me.DbATLabel15.Name = "DbATLabel15"
        Me.DbATLabel15.Parent = Me.ReportHeader
        Me.DbATLabel15.Text = "Average per class:"
        Me.DbATLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel15.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel15.Top = 438.0!
        Me.DbATLabel15.Width = 196.32!
        '
        'MPC1
        '
        Me.MPC1.ForeColor = System.Drawing.Color.Black
        Me.MPC1.Height = 24.0!
        Me.MPC1.Left = 78.0!
        Me.MPC1.Name = "MPC1"
        Me.MPC1.Parent = Me.ReportHeader
        Me.MPC1.Text = ""
        Me.MPC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MPC1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MPC1.Top = 600.0!
        Me.MPC1.Width = 57.6!
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel2.Height = 24.0!
        Me.DbATLabel2.Left = 504.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.ReportHeader
        Me.DbATLabel2.Text = "Exh. Name"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 570.0!
        Me.DbATLabel2.Width = 88.31999!
        '
        'TotSales
        '
        Me.TotSales.ForeColor = System.Drawing.Color.Black
        Me.TotSales.Height = 18.0!
        Me.TotSales.Left = 558.0!
        Me.TotSales.Name = "TotSales"
        Me.TotSales.Parent = Me.ReportHeader
        Me.TotSales.Text = ""
        Me.TotSales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TotSales.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotSales.Top = 366.0!
        Me.TotSales.Width = 84.0!
        Me.TotSales.WordWrap = False
        '
        'TotBal
        '
        Me.TotBal.ForeColor = System.Drawing.Color.Black
        Me.TotBal.Height = 18.0!
        Me.TotBal.Left = 558.0!
        Me.TotBal.Name = "TotBal"
        Me.TotBal.Parent = Me.ReportHeader
        Me.TotBal.Text = ""
        Me.TotBal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TotBal.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotBal.Top = 414.0!
        Me.TotBal.Width = 84.0!
        Me.TotBal.WordWrap = False
        '
        'TotPay
        '
        Me.TotPay.ForeColor = System.Drawing.Color.Black
        Me.TotPay.Height = 18.0!
        Me.TotPay.Left = 558.0!
        Me.TotPay.Name = "TotPay"
        Me.TotPay.Parent = Me.ReportHeader
        Me.TotPay.Text = ""
        Me.TotPay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TotPay.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotPay.Top = 390.0!
        Me.TotPay.Width = 84.0!
        Me.TotPay.WordWrap = False
        '
        'DbATLabel25
        '
        Me.DbATLabel25.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel25.Height = 18.0!
        Me.DbATLabel25.Left = 450.0!
        Me.DbATLabel25.Name = "DbATLabel25"
        Me.DbATLabel25.Parent = Me.ReportHeader
        Me.DbATLabel25.Text = "Balance:"
        Me.DbATLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel25.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel25.Top = 414.0!
        Me.DbATLabel25.Width = 108.0!
        '
        'DbATLabel24
        '
        Me.DbATLabel24.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel24.Height = 18.0!
        Me.DbATLabel24.Left = 450.0!
        Me.DbATLabel24.Name = "DbATLabel24"
        Me.DbATLabel24.Parent = Me.ReportHeader
        Me.DbATLabel24.Text = "Total Sales:"
        Me.DbATLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel24.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel24.Top = 366.0!
        Me.DbATLabel24.Width = 108.0!
        '
        'DbATLabel22
        '
        Me.DbATLabel22.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel22.Height = 18.0!
        Me.DbATLabel22.Left = 450.0!
        Me.DbATLabel22.Name = "DbATLabel22"
        Me.DbATLabel22.Parent = Me.ReportHeader
        Me.DbATLabel22.Text = "Total Pay Outs:"
        Me.DbATLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel22.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel22.Top = 390.0!
        Me.DbATLabel22.Width = 108.0!
        '
        'DbATLabel21
        '
        Me.DbATLabel21.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel21.Height = 18.0!
        Me.DbATLabel21.Left = 66.0!
        Me.DbATLabel21.Name = "DbATLabel21"
        Me.DbATLabel21.Parent = Me.ReportHeader
        Me.DbATLabel21.Text = "Total horses shown in this show:"
        Me.DbATLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel21.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel21.Top = 390.0!
        Me.DbATLabel21.Width = 196.32!
        '
        'THors
        '
        Me.THors.ForeColor = System.Drawing.Color.Black
        Me.THors.Height = 18.0!
        Me.THors.Left = 264.0!
        Me.THors.Name = "THors"
        Me.THors.Parent = Me.ReportHeader
        Me.THors.Text = ""
        Me.THors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.THors.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THors.Top = 390.0!
        Me.THors.Width = 66.0!
        Me.THors.WordWrap = False
        '
        'DbATLabel19
        '
        Me.DbATLabel19.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel19.Height = 18.0!
        Me.DbATLabel19.Left = 336.0!
        Me.DbATLabel19.Name = "DbATLabel19"
        Me.DbATLabel19.Parent = Me.ReportHeader
        Me.DbATLabel19.Text = "Top ten high point winners for show"
        Me.DbATLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel19.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel19.Top = 546.0!
        Me.DbATLabel19.Width = 214.32!
        '
        'AvePclass
        '
        Me.AvePclass.ForeColor = System.Drawing.Color.Black
        Me.AvePclass.Height = 18.0!
        Me.AvePclass.Left = 264.0!
        Me.AvePclass.Name = "AvePclass"
        Me.AvePclass.Parent = Me.ReportHeader
        Me.AvePclass.Text = ""
        Me.AvePclass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AvePclass.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvePclass.Top = 438.0!
        Me.AvePclass.Width = 66.0!
        Me.AvePclass.WordWrap = False
        '
        'DbATLabel18
        '
        Me.DbATLabel18.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel18.Height = 18.0!
        Me.DbATLabel18.Left = 66.0!
        Me.DbATLabel18.Name = "DbATLabel18"
        Me.DbATLabel18.Parent = Me.ReportHeader
        Me.DbATLabel18.Text = "Total entries on this report:"
        Me.DbATLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel18.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel18.Top = 366.0!
        Me.DbATLabel18.Width = 196.32!
        '
        'RecCnt
        '
        Me.RecCnt.ForeColor = System.Drawing.Color.Black
        Me.RecCnt.Height = 18.0!
        Me.RecCnt.Left = 264.0!
        Me.RecCnt.Name = "RecCnt"
        Me.RecCnt.Parent = Me.ReportHeader
        Me.RecCnt.Text = ""
        Me.RecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RecCnt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecCnt.Top = 366.0!
        Me.RecCnt.Width = 66.0!
        Me.RecCnt.WordWrap = False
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
        Me.ShowDate.Left = 0.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.ReportHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 300.0!
        Me.ShowDate.Width = 744.0!
        '
        'DbATLabel14
        '
        Me.DbATLabel14.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel14.Height = 18.0!
        Me.DbATLabel14.Left = 0.0!
        Me.DbATLabel14.Name = "DbATLabel14"
        Me.DbATLabel14.Parent = Me.ReportHeader
        Me.DbATLabel14.Text = "Date of Event"
        Me.DbATLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel14.Top = 282.0!
        Me.DbATLabel14.Width = 744.0!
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
        Me.DbATLine7.Y1 = 342.0!
        Me.DbATLine7.Y2 = 342.0!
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
        Me.ShoCtyNsta.Top = 246.0!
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
        Me.ShowName.Top = 210.0!
        Me.ShowName.Width = 744.0!
        Me.ShowName.WordWrap = False
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineWeight = 1.0!
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.ReportHeader
        Me.DbATLine1.X1 = 48.0!
        Me.DbATLine1.X2 = 696.0!
        Me.DbATLine1.Y1 = 594.0!
        Me.DbATLine1.Y2 = 594.0!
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
        Me.RptTypN.Width = 204.0!
        Me.RptTypN.WordWrap = False
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 2.0!
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.ReportHeader
        Me.DbATLine4.X1 = 0.0!
        Me.DbATLine4.X2 = 744.0!
        Me.DbATLine4.Y1 = 486.0!
        Me.DbATLine4.Y2 = 486.0!
        '
        'ClassCnt
        '
        Me.ClassCnt.ForeColor = System.Drawing.Color.Black
        Me.ClassCnt.Height = 18.0!
        Me.ClassCnt.Left = 264.0!
        Me.ClassCnt.Name = "ClassCnt"
        Me.ClassCnt.Parent = Me.ReportHeader
        Me.ClassCnt.Text = ""
        Me.ClassCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClassCnt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassCnt.Top = 414.0!
        Me.ClassCnt.Width = 66.0!
        Me.ClassCnt.WordWrap = False
        '
        'DbATLabel11
        '
        Me.DbATLabel11.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel11.Height = 18.0!
        Me.DbATLabel11.Left = 66.0!
        Me.DbATLabel11.Name = "DbATLabel11"
        Me.DbATLabel11.Parent = Me.ReportHeader
        Me.DbATLabel11.Text = "Number of classes for this show:"
        Me.DbATLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel11.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel11.Top = 414.0!
        Me.DbATLabel11.Width = 196.32!
        '
        'DbATPageBreak1
        '
        Me.DbATPageBreak1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATPageBreak1.Name = "DbATPageBreak1"
        Me.DbATPageBreak1.Parent = Me.ReportHeader
        Me.DbATPageBreak1.Top = 912.0!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.IsDirty = False
        Me.ReportFooter.Name = "ReportFooter"
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 84.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.ClassGroup
        Me.DbATLabel3.Text = "Class No."
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 6.0!
        Me.DbATLabel3.Width = 78.0!
        '
        'DV1
        '
        Me.DV1.CanShrink = True
        Me.DV1.ForeColor = System.Drawing.Color.Gray
        Me.DV1.Height = 18.048!
        Me.DV1.Left = 36.0!
        Me.DV1.Name = "DV1"
        Me.DV1.Parent = Me.ClassGroup
        Me.DV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DV1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DV1.Top = 6.0!
        Me.DV1.Width = 36.0!
        Me.DV1.WordWrap = False
        '
        'DbATShape1
        '
        Me.DbATShape1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATShape1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATShape1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATShape1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATShape1.Height = 18.0!
        Me.DbATShape1.Left = 6.0!
        Me.DbATShape1.LineColor = System.Drawing.Color.Gray
        Me.DbATShape1.LineStyle = dbAutoTrack.DataReports.LineStyle.Dot
        Me.DbATShape1.LineWeight = 1.0!
        Me.DbATShape1.Name = "DbATShape1"
        Me.DbATShape1.Parent = Me.ClassGroup
        Me.DbATShape1.Top = 7.584!
        Me.DbATShape1.Width = 65.28!
        '
        'RptShowEnd
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.ReportHeader, Me.PageHeader, Me.ClassGroup, Me.Detail, Me.ClassGroupFooter, Me.PageFooter, Me.ReportFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
