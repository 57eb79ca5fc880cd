Option Strict Off
Option Explicit On
Imports dbAutoTrack
Partial Class RptPayOut
#Region "Windows Form Designer generated code "
	Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()
        Container.Add(Me)
    End Sub
    Public Sub New()
        MyBase.New()
	    InitializeComponent() 
	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Required by the Report Designer
	Private components As System.ComponentModel.IContainer
	
	Private WithEvents PageHeader As DataReports.PageHeader
	Private WithEvents Detail As DataReports.Detail
    Friend WithEvents Fnote As DataReports.dbATLabel
    Friend WithEvents lblPageNo As DataReports.dbATLabel
    Friend WithEvents ShoNam As DataReports.dbATLabel
    Friend WithEvents ShoCtyNsta As DataReports.dbATLabel
    Friend WithEvents DbATLine1 As DataReports.dbATLine
    Friend WithEvents DbATLine2 As DataReports.dbATLine
    Friend WithEvents ShowDate As DataReports.dbATLabel
    Friend WithEvents Label14 As DataReports.dbATLabel
    Friend WithEvents RecCnt As DataReports.dbATLabel
    Friend WithEvents Label29 As DataReports.dbATLabel
    Friend WithEvents ClsDesc As DataReports.dbATLabel
    Friend WithEvents Label9 As DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As DataReports.dbATLabel
    Friend WithEvents DbATLabel2 As DataReports.dbATLabel
    Friend WithEvents DbATLine3 As DataReports.dbATLine
    Friend WithEvents DbATLine4 As DataReports.dbATLine
    Friend WithEvents DbATLabel10 As DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As DataReports.dbATLabel
    Friend WithEvents DbATLine6 As DataReports.dbATLine
    Friend WithEvents DbATLabel7 As DataReports.dbATLabel
    Friend WithEvents DbATLabel1 As DataReports.dbATLabel
    Friend WithEvents PY2 As DataReports.dbATTextBox
    Friend WithEvents PY5 As DataReports.dbATTextBox
    Friend WithEvents PY4 As DataReports.dbATTextBox
    Friend WithEvents PY3 As DataReports.dbATTextBox
    Friend WithEvents PY1 As DataReports.dbATTextBox
    Friend WithEvents RepDate As DataReports.dbATLabel
    Friend WithEvents DbATLabel16 As DataReports.dbATLabel
    Friend WithEvents Cls2Pay As DataReports.dbATLabel
    Friend WithEvents GroupHeader1 As DataReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataReports.GroupFooter
    Friend WithEvents DbATLine5 As DataReports.dbATLine
    Friend WithEvents PayTotl As DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As DataReports.dbATLabel
    Friend WithEvents DbATLine8 As DataReports.dbATLine
    Private WithEvents PageFooter As DataReports.PageFooter
	'NOTE: The following procedure is required by the Report Designer
	'It can be modified using the Report Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.PageHeader = New DataReports.PageHeader
        Me.Cls2Pay = New DataReports.dbATLabel
        Me.RepDate = New DataReports.dbATLabel
        Me.DbATLabel16 = New DataReports.dbATLabel
        Me.DbATLine6 = New DataReports.dbATLine
        Me.DbATLabel7 = New DataReports.dbATLabel
        Me.DbATLabel1 = New DataReports.dbATLabel
        Me.DbATLabel10 = New DataReports.dbATLabel
        Me.DbATLabel8 = New DataReports.dbATLabel
        Me.DbATLabel6 = New DataReports.dbATLabel
        Me.DbATLine3 = New DataReports.dbATLine
        Me.DbATLine4 = New DataReports.dbATLine
        Me.ShowDate = New DataReports.dbATLabel
        Me.Label14 = New DataReports.dbATLabel
        Me.RecCnt = New DataReports.dbATLabel
        Me.Label29 = New DataReports.dbATLabel
        Me.ClsDesc = New DataReports.dbATLabel
        Me.Label9 = New DataReports.dbATLabel
        Me.DbATLabel3 = New DataReports.dbATLabel
        Me.DbATLabel2 = New DataReports.dbATLabel
        Me.ShoNam = New DataReports.dbATLabel
        Me.ShoCtyNsta = New DataReports.dbATLabel
        Me.DbATLine1 = New DataReports.dbATLine
        Me.DbATLine2 = New DataReports.dbATLine
        Me.Detail = New DataReports.Detail
        Me.PY2 = New DataReports.dbATTextBox
        Me.PY5 = New DataReports.dbATTextBox
        Me.PY4 = New DataReports.dbATTextBox
        Me.PY3 = New DataReports.dbATTextBox
        Me.PY1 = New DataReports.dbATTextBox
        Me.PageFooter = New DataReports.PageFooter
        Me.Fnote = New DataReports.dbATLabel
        Me.lblPageNo = New DataReports.dbATLabel
        Me.GroupHeader1 = New DataReports.GroupHeader
        Me.GroupFooter1 = New DataReports.GroupFooter
        Me.DbATLine8 = New DataReports.dbATLine
        Me.DbATLine5 = New DataReports.dbATLine
        Me.PayTotl = New DataReports.dbATLabel
        Me.DbATLabel4 = New DataReports.dbATLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageHeader.Controls.AddRange(New DataReports.dbATControl() {Me.Cls2Pay, Me.RepDate, Me.DbATLabel16, Me.DbATLine6, Me.DbATLabel7, Me.DbATLabel1, Me.DbATLabel10, Me.DbATLabel8, Me.DbATLabel6, Me.DbATLine3, Me.DbATLine4, Me.ShowDate, Me.Label14, Me.RecCnt, Me.Label29, Me.ClsDesc, Me.Label9, Me.DbATLabel3, Me.DbATLabel2, Me.ShoNam, Me.ShoCtyNsta, Me.DbATLine1, Me.DbATLine2})
        Me.PageHeader.Height = 286.0!
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'Cls2Pay
        '
        Me.Cls2Pay.ForeColor = System.Drawing.Color.Black
        Me.Cls2Pay.Height = 30.0!
        Me.Cls2Pay.Left = 72.0!
        Me.Cls2Pay.Name = "Cls2Pay"
        Me.Cls2Pay.Parent = Me.PageHeader
        Me.Cls2Pay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cls2Pay.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cls2Pay.Top = 114.0!
        Me.Cls2Pay.Width = 60.0!
        Me.Cls2Pay.WordWrap = False
        '
        'RepDate
        '
        Me.RepDate.ForeColor = System.Drawing.Color.Gray
        Me.RepDate.Height = 18.0!
        Me.RepDate.Left = 360.0!
        Me.RepDate.Name = "RepDate"
        Me.RepDate.Parent = Me.PageHeader
        Me.RepDate.Text = ""
        Me.RepDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RepDate.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepDate.Top = 114.0!
        Me.RepDate.Width = 180.0!
        Me.RepDate.WordWrap = False
        '
        'DbATLabel16
        '
        Me.DbATLabel16.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel16.Height = 18.0!
        Me.DbATLabel16.Left = 282.0!
        Me.DbATLabel16.Name = "DbATLabel16"
        Me.DbATLabel16.Parent = Me.PageHeader
        Me.DbATLabel16.Text = "Report Date:"
        Me.DbATLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel16.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel16.Top = 114.0!
        Me.DbATLabel16.Width = 78.0!
        '
        'DbATLine6
        '
        Me.DbATLine6.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine6.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine6.LineWeight = 2.0!
        Me.DbATLine6.Name = "DbATLine6"
        Me.DbATLine6.Parent = Me.PageHeader
        Me.DbATLine6.X1 = 0.0!
        Me.DbATLine6.X2 = 744.0!
        Me.DbATLine6.Y1 = 252.0!
        Me.DbATLine6.Y2 = 252.0!
        '
        'DbATLabel7
        '
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel7.Height = 18.0!
        Me.DbATLabel7.Left = 420.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.PageHeader
        Me.DbATLabel7.Text = "Horse Name"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 258.0!
        Me.DbATLabel7.Width = 228.0!
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 168.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.PageHeader
        Me.DbATLabel1.Text = "Exhibitor Name"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 258.0!
        Me.DbATLabel1.Width = 240.0!
        Me.DbATLabel1.WordWrap = False
        '
        'DbATLabel10
        '
        Me.DbATLabel10.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel10.Height = 18.0!
        Me.DbATLabel10.Left = 77.952!
        Me.DbATLabel10.Name = "DbATLabel10"
        Me.DbATLabel10.Parent = Me.PageHeader
        Me.DbATLabel10.Text = "Exh. No."
        Me.DbATLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel10.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel10.Top = 258.0!
        Me.DbATLabel10.Width = 78.096!
        Me.DbATLabel10.WordWrap = False
        '
        'DbATLabel8
        '
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel8.Height = 18.0!
        Me.DbATLabel8.Left = 660.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.PageHeader
        Me.DbATLabel8.Text = "Pay Out"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 258.0!
        Me.DbATLabel8.Width = 59.952!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Blue
        Me.DbATLabel6.Height = 18.0!
        Me.DbATLabel6.Left = 6.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.PageHeader
        Me.DbATLabel6.Text = "Place"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 258.0!
        Me.DbATLabel6.Width = 60.0!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLine3
        '
        Me.DbATLine3.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine3.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine3.LineWeight = 1.0!
        Me.DbATLine3.Name = "DbATLine3"
        Me.DbATLine3.Parent = Me.PageHeader
        Me.DbATLine3.X1 = 0.0!
        Me.DbATLine3.X2 = 744.0!
        Me.DbATLine3.Y1 = 60.0!
        Me.DbATLine3.Y2 = 60.0!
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
        Me.DbATLine4.Y1 = 282.0!
        Me.DbATLine4.Y2 = 282.0!
        '
        'ShowDate
        '
        Me.ShowDate.ForeColor = System.Drawing.Color.Black
        Me.ShowDate.Height = 18.0!
        Me.ShowDate.Left = 582.0!
        Me.ShowDate.Name = "ShowDate"
        Me.ShowDate.Parent = Me.PageHeader
        Me.ShowDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowDate.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDate.Top = 210.0!
        Me.ShowDate.Width = 120.0!
        Me.ShowDate.WordWrap = False
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Height = 18.0!
        Me.Label14.Left = 504.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Parent = Me.PageHeader
        Me.Label14.Text = "Show Date:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Top = 210.0!
        Me.Label14.Width = 90.0!
        '
        'RecCnt
        '
        Me.RecCnt.ForeColor = System.Drawing.Color.Black
        Me.RecCnt.Height = 18.0!
        Me.RecCnt.Left = 144.0!
        Me.RecCnt.Name = "RecCnt"
        Me.RecCnt.Parent = Me.PageHeader
        Me.RecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RecCnt.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecCnt.Top = 210.0!
        Me.RecCnt.Width = 60.0!
        Me.RecCnt.WordWrap = False
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Height = 18.0!
        Me.Label29.Left = 42.0!
        Me.Label29.Name = "Label29"
        Me.Label29.Parent = Me.PageHeader
        Me.Label29.Text = "Total Entries:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Top = 210.0!
        Me.Label29.Width = 102.0!
        '
        'ClsDesc
        '
        Me.ClsDesc.ForeColor = System.Drawing.Color.Black
        Me.ClsDesc.Height = 36.0!
        Me.ClsDesc.Left = 126.0!
        Me.ClsDesc.Name = "ClsDesc"
        Me.ClsDesc.Parent = Me.PageHeader
        Me.ClsDesc.Text = ""
        Me.ClsDesc.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsDesc.Top = 156.0!
        Me.ClsDesc.Width = 570.0!
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Height = 24.0!
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Parent = Me.PageHeader
        Me.Label9.Text = "Payout Sheet"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.TextFont = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Top = 84.0!
        Me.Label9.Width = 744.0!
        '
        'DbATLabel3
        '
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel3.Height = 18.0!
        Me.DbATLabel3.Left = 54.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.PageHeader
        Me.DbATLabel3.Text = "Description:"
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 156.0!
        Me.DbATLabel3.Width = 72.0!
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 24.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.PageHeader
        Me.DbATLabel2.Text = "Class"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 120.0!
        Me.DbATLabel2.Width = 48.0!
        '
        'ShoNam
        '
        Me.ShoNam.ForeColor = System.Drawing.Color.Gray
        Me.ShoNam.Height = 36.0!
        Me.ShoNam.Left = 0.0!
        Me.ShoNam.Name = "ShoNam"
        Me.ShoNam.Parent = Me.PageHeader
        Me.ShoNam.Text = ""
        Me.ShoNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShoNam.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoNam.Top = 0.0!
        Me.ShoNam.Width = 744.0!
        Me.ShoNam.WordWrap = False
        '
        'ShoCtyNsta
        '
        Me.ShoCtyNsta.ForeColor = System.Drawing.Color.Gray
        Me.ShoCtyNsta.Height = 24.0!
        Me.ShoCtyNsta.Left = 0.0!
        Me.ShoCtyNsta.Name = "ShoCtyNsta"
        Me.ShoCtyNsta.Parent = Me.PageHeader
        Me.ShoCtyNsta.Text = ""
        Me.ShoCtyNsta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShoCtyNsta.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoCtyNsta.Top = 30.0!
        Me.ShoCtyNsta.Width = 744.0!
        Me.ShoCtyNsta.WordWrap = False
        '
        'DbATLine1
        '
        Me.DbATLine1.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine1.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine1.LineWeight = 1.0!
        Me.DbATLine1.Name = "DbATLine1"
        Me.DbATLine1.Parent = Me.PageHeader
        Me.DbATLine1.X1 = 0.0!
        Me.DbATLine1.X2 = 744.0!
        Me.DbATLine1.Y1 = 256.32!
        Me.DbATLine1.Y2 = 256.32!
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
        Me.DbATLine2.X2 = 744.0!
        Me.DbATLine2.Y1 = 0.0!
        Me.DbATLine2.Y2 = 0.0!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataReports.dbATControl() {Me.PY2, Me.PY5, Me.PY4, Me.PY3, Me.PY1})
        Me.Detail.Height = 20.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'PY2
        '
        Me.PY2.CanShrink = True
        Me.PY2.Height = 18.0!
        Me.PY2.Left = 84.0!
        Me.PY2.Name = "PY2"
        Me.PY2.Parent = Me.Detail
        Me.PY2.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PY2.Top = 0.0!
        Me.PY2.Width = 72.0!
        Me.PY2.WordWrap = False
        '
        'PY5
        '
        Me.PY5.CanShrink = True
        Me.PY5.Height = 18.0!
        Me.PY5.Left = 654.0!
        Me.PY5.Name = "PY5"
        Me.PY5.OutputFormat = "#,##0.00"
        Me.PY5.Parent = Me.Detail
        Me.PY5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PY5.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PY5.Top = 0.0!
        Me.PY5.Width = 48.0!
        Me.PY5.WordWrap = False
        '
        'PY4
        '
        Me.PY4.CanShrink = True
        Me.PY4.Height = 18.0!
        Me.PY4.Left = 420.0!
        Me.PY4.Name = "PY4"
        Me.PY4.Parent = Me.Detail
        Me.PY4.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PY4.Top = 0.0!
        Me.PY4.Width = 228.0!
        Me.PY4.WordWrap = False
        '
        'PY3
        '
        Me.PY3.CanShrink = True
        Me.PY3.Height = 18.0!
        Me.PY3.Left = 168.0!
        Me.PY3.Name = "PY3"
        Me.PY3.Parent = Me.Detail
        Me.PY3.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PY3.Top = 0.0!
        Me.PY3.Width = 240.0!
        Me.PY3.WordWrap = False
        '
        'PY1
        '
        Me.PY1.CanShrink = True
        Me.PY1.Height = 18.0!
        Me.PY1.Left = 18.0!
        Me.PY1.Name = "PY1"
        Me.PY1.Parent = Me.Detail
        Me.PY1.TextFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PY1.Top = 0.0!
        Me.PY1.Width = 42.0!
        Me.PY1.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataReports.dbATControl() {Me.Fnote, Me.lblPageNo})
        Me.PageFooter.Height = 24.0!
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
        Me.lblPageNo.Left = 582.0!
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPageNo.Top = 0.0!
        Me.lblPageNo.Width = 126.0!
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
        Me.GroupFooter1.Controls.AddRange(New DataReports.dbATControl() {Me.DbATLine8, Me.DbATLine5, Me.PayTotl, Me.DbATLabel4})
        Me.GroupFooter1.Height = 60.0!
        Me.GroupFooter1.IsDirty = False
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'DbATLine8
        '
        Me.DbATLine8.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine8.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine8.LineWeight = 1.0!
        Me.DbATLine8.Name = "DbATLine8"
        Me.DbATLine8.Parent = Me.GroupFooter1
        Me.DbATLine8.X1 = 0.0!
        Me.DbATLine8.X2 = 744.0!
        Me.DbATLine8.Y1 = 30.0!
        Me.DbATLine8.Y2 = 30.0!
        '
        'DbATLine5
        '
        Me.DbATLine5.BorderBottomColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderLeftColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderRightColor = System.Drawing.Color.Transparent
        Me.DbATLine5.BorderTopColor = System.Drawing.Color.Transparent
        Me.DbATLine5.LineWeight = 1.5!
        Me.DbATLine5.Name = "DbATLine5"
        Me.DbATLine5.Parent = Me.GroupFooter1
        Me.DbATLine5.X1 = 0.0!
        Me.DbATLine5.X2 = 744.0!
        Me.DbATLine5.Y1 = 24.0!
        Me.DbATLine5.Y2 = 24.0!
        '
        'PayTotl
        '
        Me.PayTotl.ForeColor = System.Drawing.Color.Black
        Me.PayTotl.Height = 18.0!
        Me.PayTotl.Left = 648.0!
        Me.PayTotl.Name = "PayTotl"
        Me.PayTotl.Parent = Me.GroupFooter1
        Me.PayTotl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayTotl.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayTotl.Top = 36.0!
        Me.PayTotl.Width = 66.0!
        Me.PayTotl.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Gray
        Me.DbATLabel4.Height = 18.0!
        Me.DbATLabel4.Left = 492.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.GroupFooter1
        Me.DbATLabel4.Text = "Class Total Pay Out:"
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 36.0!
        Me.DbATLabel4.Width = 150.0!
        '
        'RptPayout
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New DataReports.Section() {Me.PageHeader, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region
End Class
