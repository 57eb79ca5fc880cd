Partial Class RptShoCallOut
    Inherits dbAutoTrack.DataReports.Design.dbATReport

    'Component overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  Do not modify 
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.DbATLabel12 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.ClassCnt = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel11 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel10 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine2 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLine1 = New dbAutoTrack.DataReports.dbATLine
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.RecCnt = New dbAutoTrack.DataReports.dbATLabel
        Me.RptTypN = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel2 = New dbAutoTrack.DataReports.dbATLabel
        Me.RepDate = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLine4 = New dbAutoTrack.DataReports.dbATLine
        Me.ShowDate = New dbAutoTrack.DataReports.dbATLabel
        Me.ShowName = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel1 = New dbAutoTrack.DataReports.dbATLabel
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.SC7 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC8 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.SC1 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.ClassGroup = New dbAutoTrack.DataReports.GroupHeader
        Me.ClassGroupDeclare = New dbAutoTrack.DataReports.dbATTextBox
        Me.GroupFooter1 = New dbAutoTrack.DataReports.GroupFooter
        Me.DbATLine6 = New dbAutoTrack.DataReports.dbATLine
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLabel12, Me.DbATLabel5, Me.ClassCnt, Me.DbATLabel11, Me.DbATLabel10, Me.DbATLabel9, Me.DbATLabel8, Me.DbATLabel7, Me.DbATLabel6, Me.DbATLabel4, Me.DbATLine2, Me.DbATLine1, Me.DbATLabel3, Me.RecCnt, Me.RptTypN, Me.DbATLabel2, Me.RepDate, Me.DbATLine4, Me.ShowDate, Me.ShowName, Me.DbATLabel1})
        Me.PageHeader.Height = 94
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'DbATLabel12
        '
        Me.DbATLabel12.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel12.Height = 18
        Me.DbATLabel12.Left = 612
        Me.DbATLabel12.Name = "DbATLabel12"
        Me.DbATLabel12.Parent = Me.PageHeader
        Me.DbATLabel12.Text = "Mem No."
        Me.DbATLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel12.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel12.Top = 66
        Me.DbATLabel12.Width = 89.952
        Me.DbATLabel12.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel5.Height = 18
        Me.DbATLabel5.Left = 48
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.PageHeader
        Me.DbATLabel5.Text = "Place"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 66
        Me.DbATLabel5.Width = 36
        Me.DbATLabel5.WordWrap = False
        '
        'ClassCnt
        '
        Me.ClassCnt.ForeColor = System.Drawing.Color.Black
        Me.ClassCnt.Height = 18
        Me.ClassCnt.Left = 330
        Me.ClassCnt.Name = "ClassCnt"
        Me.ClassCnt.Parent = Me.PageHeader
        Me.ClassCnt.Text = ""
        Me.ClassCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClassCnt.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassCnt.Top = 30
        Me.ClassCnt.Width = 42
        Me.ClassCnt.WordWrap = False
        '
        'DbATLabel11
        '
        Me.DbATLabel11.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel11.Height = 18
        Me.DbATLabel11.Left = 228
        Me.DbATLabel11.Name = "DbATLabel11"
        Me.DbATLabel11.Parent = Me.PageHeader
        Me.DbATLabel11.Text = "Classes in Show"
        Me.DbATLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel11.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel11.Top = 30
        Me.DbATLabel11.Width = 102
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel10.Height = 18
        Me.DbATLabel10.Left = 162
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.PageHeader
        Me.DbATLabel10.Text = "Exh. No."
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 66
        Me.DbATLabel10.Width = 65.952
        Me.DbATLabel10.WordWrap = False
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel9.Height = 18
        Me.DbATLabel9.Left = 420
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.PageHeader
        Me.DbATLabel9.Text = "Exhibitor Name"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 66
        Me.DbATLabel9.Width = 185.952
        Me.DbATLabel9.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel8.Height = 18
        Me.DbATLabel8.Left = 228
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.PageHeader
        Me.DbATLabel8.Text = "Horse Name"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 66
        Me.DbATLabel8.Width = 185.952
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel7.Height = 18
        Me.DbATLabel7.Left = 90.048
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.PageHeader
        Me.DbATLabel7.Text = "Time"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 66
        Me.DbATLabel7.Width = 60
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel6.Height = 18
        Me.DbATLabel6.Left = 6
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.PageHeader
        Me.DbATLabel6.Text = "Class"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 66
        Me.DbATLabel6.Width = 36
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel4.Height = 18
        Me.DbATLabel4.Left = 708
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.PageHeader
        Me.DbATLabel4.Text = "Points"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 66
        Me.DbATLabel4.Width = 42
        Me.DbATLabel4.WordWrap = False
        '
        'DbATLine2
        '
        Me.DbATLine2.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine2.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine2.LineWeight = 1
        Me.DbATLine2.Name = "DbATLine2"
        Me.DbATLine2.Parent = Me.PageHeader
        Me.DbATLine2.X1 = 0
        Me.DbATLine2.X2 = 744
        Me.DbATLine2.Y1 = 60
        Me.DbATLine2.Y2 = 60
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineWeight = 1
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.PageHeader
        Me.DbATLine1.X1 = 0
        Me.DbATLine1.X2 = 744
        Me.DbATLine1.Y1 = 54
        Me.DbATLine1.Y2 = 54
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel3.Height = 18
        Me.DbATLabel3.Left = 402
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.PageHeader
        Me.DbATLabel3.Text = "Total Entries:"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 30
        Me.DbATLabel3.Width = 78
        '
        'RecCnt
        '
        Me.RecCnt.ForeColor = System.Drawing.Color.Black
        Me.RecCnt.Height = 18
        Me.RecCnt.Left = 480
        Me.RecCnt.Name = "RecCnt"
        Me.RecCnt.Parent = Me.PageHeader
        Me.RecCnt.Text = ""
        Me.RecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RecCnt.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecCnt.Top = 30
        Me.RecCnt.Width = 48
        Me.RecCnt.WordWrap = False
        '
        'RptTypN
        '
        Me.RptTypN.ForeColor = System.Drawing.Color.Black
        Me.RptTypN.Height = 18
        Me.RptTypN.Left = 12
        Me.RptTypN.Name = "RptTypN"
        Me.RptTypN.Parent = Me.PageHeader
        Me.RptTypN.Text = ""
        Me.RptTypN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RptTypN.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptTypN.Top = 30
        Me.RptTypN.Width = 192
        Me.RptTypN.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel2.Height = 18
        Me.DbATLabel2.Left = 546
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.PageHeader
        Me.DbATLabel2.Text = "Show Date:"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 30
        Me.DbATLabel2.Width = 84
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18
        Me.RepDate.Left = 600
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.PageHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 0
        Me.RepDate.Width = 132
        Me.RepDate.WordWrap = False
        '
        'DbATLine4
        '
        Me.DbATLine4.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine4.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine4.LineWeight = 2
        Me.DbATLine4.Name = "DbATLine4"
        Me.DbATLine4.Parent = Me.PageHeader
        Me.DbATLine4.X1 = 0
        Me.DbATLine4.X2 = 744
        Me.DbATLine4.Y1 = 90
        Me.DbATLine4.Y2 = 90
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 18
        Me.ShowDate.Left = 630
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.PageHeader
        Me.ShowDate.Text = ""
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 30
        Me.ShowDate.Width = 114
        Me.ShowDate.WordWrap = False
        '
        'ShowName
        '
        Me.ShowName.ForeColor = System.Drawing.Color.Gray
        Me.ShowName.Height = 18
        Me.ShowName.Left = 12
        Me.ShowName.Name = "ShowName"
        Me.ShowName.Parent = Me.PageHeader
        Me.ShowName.Text = ""
        Me.ShowName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowName.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowName.Top = 0
        Me.ShowName.Width = 480
        Me.ShowName.WordWrap = False
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel1.Height = 18
        Me.DbATLabel1.Left = 522
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.PageHeader
        Me.DbATLabel1.Text = "Report Date:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 0
        Me.DbATLabel1.Width = 78
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.SC7, Me.SC6, Me.SC8, Me.SC2, Me.SC3, Me.SC5, Me.SC4, Me.SC1})
        Me.Detail.Height = 20
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'SC7
        '
        Me.SC7.CanShrink = True
        Me.SC7.ForeColor = System.Drawing.Color.Gray
        Me.SC7.Height = 18
        Me.SC7.Left = 612
        Me.SC7.Name = "SC7"
        Me.SC7.Parent = Me.Detail
        Me.SC7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC7.Top = 0
        Me.SC7.Width = 89.952
        Me.SC7.WordWrap = False
        '
        'SC6
        '
        Me.SC6.CanShrink = True
        Me.SC6.ForeColor = System.Drawing.Color.Gray
        Me.SC6.Height = 18
        Me.SC6.Left = 90
        Me.SC6.Name = "SC6"
        Me.SC6.Parent = Me.Detail
        Me.SC6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SC6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC6.Top = 0
        Me.SC6.Width = 60
        Me.SC6.WordWrap = False
        '
        'SC8
        '
        Me.SC8.CanShrink = True
        Me.SC8.Height = 18
        Me.SC8.Left = 714
        Me.SC8.Name = "SC8"
        Me.SC8.Parent = Me.Detail
        Me.SC8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SC8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC8.Top = 0
        Me.SC8.Width = 30.048
        Me.SC8.WordWrap = False
        '
        'SC2
        '
        Me.SC2.CanShrink = True
        Me.SC2.Height = 18
        Me.SC2.Left = 48
        Me.SC2.Name = "SC2"
        Me.SC2.Parent = Me.Detail
        Me.SC2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SC2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC2.Top = 0
        Me.SC2.Width = 30
        Me.SC2.WordWrap = False
        '
        'SC3
        '
        Me.SC3.CanShrink = True
        Me.SC3.Height = 18
        Me.SC3.Left = 162
        Me.SC3.Name = "SC3"
        Me.SC3.Parent = Me.Detail
        Me.SC3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC3.Top = 0
        Me.SC3.Width = 65.952
        Me.SC3.WordWrap = False
        '
        'SC5
        '
        Me.SC5.CanShrink = True
        Me.SC5.Height = 18
        Me.SC5.Left = 420
        Me.SC5.Name = "SC5"
        Me.SC5.Parent = Me.Detail
        Me.SC5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC5.Top = 0
        Me.SC5.Width = 185.952
        Me.SC5.WordWrap = False
        '
        'SC4
        '
        Me.SC4.CanShrink = True
        Me.SC4.Height = 18
        Me.SC4.Left = 228
        Me.SC4.Name = "SC4"
        Me.SC4.Parent = Me.Detail
        Me.SC4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC4.Top = 0
        Me.SC4.Width = 185.952
        Me.SC4.WordWrap = False
        '
        'SC1
        '
        Me.SC1.CanShrink = True
        Me.SC1.Height = 18
        Me.SC1.Left = 6
        Me.SC1.Name = "SC1"
        Me.SC1.Parent = Me.Detail
        Me.SC1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SC1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC1.Top = 0
        Me.SC1.Width = 30
        Me.SC1.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.lblPageNo, Me.Fnote})
        Me.PageFooter.Height = 27
        Me.PageFooter.IsDirty = False
        Me.PageFooter.Name = "PageFooter"
        '
        'lblPageNo
        '
        Me.lblPageNo.ForeColor = System.Drawing.Color.Gray
        Me.lblPageNo.Height = 18
        Me.lblPageNo.Left = 582
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPageNo.Top = 0
        Me.lblPageNo.Width = 126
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
        'ClassGroup
        '
        Me.ClassGroup.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.ClassGroupDeclare})
        Me.ClassGroup.GroupKeepTogether = CType(1, dbAutoTrack.DataReports.GroupKeepTogether)
        Me.ClassGroup.Height = 31
        Me.ClassGroup.Index = 1
        Me.ClassGroup.IsDirty = False
        Me.ClassGroup.KeepTogether = True
        Me.ClassGroup.Name = "ClassGroup"
        '
        'ClassGroupDeclare
        '
        Me.ClassGroupDeclare.CanShrink = True
        Me.ClassGroupDeclare.Height = 18
        Me.ClassGroupDeclare.Left = 54
        Me.ClassGroupDeclare.Name = "ClassGroupDeclare"
        Me.ClassGroupDeclare.Parent = Me.ClassGroup
        Me.ClassGroupDeclare.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassGroupDeclare.Top = 6
        Me.ClassGroupDeclare.Width = 150
        Me.ClassGroupDeclare.WordWrap = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATLine6})
        Me.GroupFooter1.Height = 7
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.GroupFooter1
        Me.DbATLine6.X1 = 0
        Me.DbATLine6.X2 = 744
        Me.DbATLine6.Y1 = 6
        Me.DbATLine6.Y2 = 6
        '
        'RptShoCallOut
        '
        Me.ReportWidth = 768
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.PageHeader, Me.ClassGroup, Me.Detail, Me.GroupFooter1, Me.PageFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub 'InitializeComponent()
End Class 'RptShoCallOut
