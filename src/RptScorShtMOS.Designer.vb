Partial Class RptScorShtMOS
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

    'Required by the Forms Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New dbAutoTrack.DataReports.PageHeader
        Me.DbATPicture1 = New dbAutoTrack.DataReports.dbATPicture
        Me.Pic3 = New dbAutoTrack.DataReports.dbATPicture
        Me.Pic1 = New dbAutoTrack.DataReports.dbATPicture
        Me.DbATLabel8 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel7 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel6 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel5 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel4 = New dbAutoTrack.DataReports.dbATLabel
        Me.DbATLabel3 = New dbAutoTrack.DataReports.dbATLabel
        Me.L40 = New dbAutoTrack.DataReports.dbATLabel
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
        Me.Pic2 = New dbAutoTrack.DataReports.dbATPicture
        Me.DbATLabel9 = New dbAutoTrack.DataReports.dbATLabel
        Me.Detail = New dbAutoTrack.DataReports.Detail
        Me.LabMos1 = New dbAutoTrack.DataReports.dbATLabel
        Me.MosTok = New dbAutoTrack.DataReports.dbATTextBox
        Me.Mos2 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Mos3 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Mos4 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Mos5 = New dbAutoTrack.DataReports.dbATTextBox
        Me.Mos6 = New dbAutoTrack.DataReports.dbATTextBox
        Me.PageFooter = New dbAutoTrack.DataReports.PageFooter
        Me.Fnote = New dbAutoTrack.DataReports.dbATLabel
        Me.lblPageNo = New dbAutoTrack.DataReports.dbATLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.DbATPicture1, Me.Pic3, Me.Pic1, Me.DbATLabel8, Me.DbATLabel7, Me.DbATLabel6, Me.DbATLabel5, Me.DbATLabel4, Me.DbATLabel3, Me.L40, Me.DbATLabel2, Me.DbATLabel1, Me.DbATLine3, Me.DbATLine2, Me.L41, Me.L42, Me.Label9, Me.L31, Me.L33, Me.Label29, Me.L28, Me.Label14, Me.L27, Me.DbATLine1, Me.Pic2, Me.DbATLabel9})
        Me.PageHeader.Height = 379.0!
        Me.PageHeader.IsDirty = False
        Me.PageHeader.Name = "PageHeader"
        '
        'DbATPicture1
        '
        Me.DbATPicture1.DataField = ""
        Me.DbATPicture1.Height = 9.6!
        Me.DbATPicture1.Image = My.Resources.Resources.StarSM
        Me.DbATPicture1.Left = 621.12!
        Me.DbATPicture1.Name = "DbATPicture1"
        Me.DbATPicture1.Parent = Me.PageHeader
        Me.DbATPicture1.Top = 328.32!
        Me.DbATPicture1.Width = 9.6!
        '
        'Pic3
        '
        Me.Pic3.DataField = ""
        Me.Pic3.Height = 18.0!
        Me.Pic3.Image = My.Resources.Resources.Star
        Me.Pic3.Left = 336.0!
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Parent = Me.PageHeader
        Me.Pic3.Top = 324.0!
        Me.Pic3.Visible = False
        Me.Pic3.Width = 18.048!
        '
        'Pic1
        '
        Me.Pic1.DataField = ""
        Me.Pic1.Height = 18.0!
        Me.Pic1.Image = My.Resources.Resources.Star
        Me.Pic1.Left = 144.0!
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Parent = Me.PageHeader
        Me.Pic1.Top = 324.0!
        Me.Pic1.Visible = False
        Me.Pic1.Width = 18.048!
        '
        'DbATLabel8
        '
        Me.DbATLabel8.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel8.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel8.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel8.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel8.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel8.Height = 29.952!
        Me.DbATLabel8.Left = 402.0!
        Me.DbATLabel8.Name = "DbATLabel8"
        Me.DbATLabel8.Parent = Me.PageHeader
        Me.DbATLabel8.Text = "Final"
        Me.DbATLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel8.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel8.Top = 348.0!
        Me.DbATLabel8.Width = 96.0!
        Me.DbATLabel8.WordWrap = False
        '
        'DbATLabel7
        '
        Me.DbATLabel7.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel7.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel7.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel7.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel7.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel7.Height = 29.952!
        Me.DbATLabel7.Left = 300.0!
        Me.DbATLabel7.Name = "DbATLabel7"
        Me.DbATLabel7.Parent = Me.PageHeader
        Me.DbATLabel7.Text = "Judge C"
        Me.DbATLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel7.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel7.Top = 348.0!
        Me.DbATLabel7.Width = 96.0!
        Me.DbATLabel7.WordWrap = False
        '
        'DbATLabel6
        '
        Me.DbATLabel6.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel6.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel6.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel6.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel6.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel6.Height = 29.952!
        Me.DbATLabel6.Left = 108.0!
        Me.DbATLabel6.Name = "DbATLabel6"
        Me.DbATLabel6.Parent = Me.PageHeader
        Me.DbATLabel6.Text = "Judge A"
        Me.DbATLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel6.Top = 348.0!
        Me.DbATLabel6.Width = 96.0!
        Me.DbATLabel6.WordWrap = False
        '
        'DbATLabel5
        '
        Me.DbATLabel5.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel5.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel5.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel5.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel5.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel5.Height = 29.952!
        Me.DbATLabel5.Left = 498.0!
        Me.DbATLabel5.Name = "DbATLabel5"
        Me.DbATLabel5.Parent = Me.PageHeader
        Me.DbATLabel5.Text = "Votes"
        Me.DbATLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel5.Top = 348.0!
        Me.DbATLabel5.Width = 144.0!
        Me.DbATLabel5.WordWrap = False
        '
        'DbATLabel4
        '
        Me.DbATLabel4.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel4.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel4.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel4.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel4.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel4.Height = 29.952!
        Me.DbATLabel4.Left = 72.0!
        Me.DbATLabel4.Name = "DbATLabel4"
        Me.DbATLabel4.Parent = Me.PageHeader
        Me.DbATLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel4.Top = 348.0!
        Me.DbATLabel4.Width = 36.0!
        Me.DbATLabel4.WordWrap = False
        '
        'DbATLabel3
        '
        Me.DbATLabel3.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel3.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel3.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel3.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.DbATLabel3.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel3.Height = 29.952!
        Me.DbATLabel3.Left = 204.0!
        Me.DbATLabel3.Name = "DbATLabel3"
        Me.DbATLabel3.Parent = Me.PageHeader
        Me.DbATLabel3.Text = "Judge B"
        Me.DbATLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbATLabel3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel3.Top = 348.0!
        Me.DbATLabel3.Width = 96.0!
        Me.DbATLabel3.WordWrap = False
        '
        'L40
        '
        Me.L40.ForeColor = System.Drawing.Color.Gray
        Me.L40.Height = 36.0!
        Me.L40.Left = 0.0!
        Me.L40.Name = "L40"
        Me.L40.Parent = Me.PageHeader
        Me.L40.Text = ""
        Me.L40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L40.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L40.Top = 0.0!
        Me.L40.Width = 744.0!
        Me.L40.WordWrap = False
        '
        'DbATLabel2
        '
        Me.DbATLabel2.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel2.Height = 18.0!
        Me.DbATLabel2.Left = 18.0!
        Me.DbATLabel2.Name = "DbATLabel2"
        Me.DbATLabel2.Parent = Me.PageHeader
        Me.DbATLabel2.Text = "Class"
        Me.DbATLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel2.TextFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel2.Top = 168.0!
        Me.DbATLabel2.Width = 48.0!
        '
        'DbATLabel1
        '
        Me.DbATLabel1.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel1.Height = 18.0!
        Me.DbATLabel1.Left = 42.0!
        Me.DbATLabel1.Name = "DbATLabel1"
        Me.DbATLabel1.Parent = Me.PageHeader
        Me.DbATLabel1.Text = "Description:"
        Me.DbATLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel1.Top = 210.0!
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
        Me.DbATLine3.X2 = 744.0!
        Me.DbATLine3.Y1 = 300.0!
        Me.DbATLine3.Y2 = 300.0!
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
        Me.DbATLine2.Y1 = 294.0!
        Me.DbATLine2.Y2 = 294.0!
        '
        'L41
        '
        Me.L41.ForeColor = System.Drawing.Color.Gray
        Me.L41.Height = 18.0!
        Me.L41.Left = 0.0!
        Me.L41.Name = "L41"
        Me.L41.Parent = Me.PageHeader
        Me.L41.Text = "L41"
        Me.L41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L41.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L41.Top = 36.0!
        Me.L41.Width = 738.0!
        Me.L41.WordWrap = False
        '
        'L42
        '
        Me.L42.ForeColor = System.Drawing.Color.Gray
        Me.L42.Height = 18.0!
        Me.L42.Left = 0.0!
        Me.L42.Name = "L42"
        Me.L42.Parent = Me.PageHeader
        Me.L42.Text = "L42"
        Me.L42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L42.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L42.Top = 54.0!
        Me.L42.Width = 738.0!
        Me.L42.WordWrap = False
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Height = 36.0!
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Parent = Me.PageHeader
        Me.Label9.Text = "MOS Worksheet"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.TextFont = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Top = 114.0!
        Me.Label9.Width = 738.0!
        '
        'L31
        '
        Me.L31.ForeColor = System.Drawing.Color.Black
        Me.L31.Height = 30.0!
        Me.L31.Left = 72.0!
        Me.L31.Name = "L31"
        Me.L31.Parent = Me.PageHeader
        Me.L31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L31.TextFont = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L31.Top = 162.0!
        Me.L31.Width = 60.0!
        Me.L31.WordWrap = False
        '
        'L33
        '
        Me.L33.ForeColor = System.Drawing.Color.Black
        Me.L33.Height = 42.0!
        Me.L33.Left = 138.0!
        Me.L33.Name = "L33"
        Me.L33.Parent = Me.PageHeader
        Me.L33.Text = ""
        Me.L33.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L33.Top = 210.0!
        Me.L33.Width = 570.0!
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Height = 18.0!
        Me.Label29.Left = 42.0!
        Me.Label29.Name = "Label29"
        Me.Label29.Parent = Me.PageHeader
        Me.Label29.Text = "Total Entries:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Top = 264.0!
        Me.Label29.Width = 102.0!
        '
        'L28
        '
        Me.L28.ForeColor = System.Drawing.Color.Black
        Me.L28.Height = 18.0!
        Me.L28.Left = 144.0!
        Me.L28.Name = "L28"
        Me.L28.Parent = Me.PageHeader
        Me.L28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L28.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L28.Top = 264.0!
        Me.L28.Width = 60.0!
        Me.L28.WordWrap = False
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Height = 18.0!
        Me.Label14.Left = 474.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Parent = Me.PageHeader
        Me.Label14.Text = "Show Date:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Top = 258.0!
        Me.Label14.Width = 90.0!
        '
        'L27
        '
        Me.L27.ForeColor = System.Drawing.Color.Black
        Me.L27.Height = 18.0!
        Me.L27.Left = 558.0!
        Me.L27.Name = "L27"
        Me.L27.Parent = Me.PageHeader
        Me.L27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L27.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L27.Top = 258.0!
        Me.L27.Width = 174.0!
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
        Me.DbATLine1.X1 = 6.0!
        Me.DbATLine1.X2 = 750.0!
        Me.DbATLine1.Y1 = 318.0!
        Me.DbATLine1.Y2 = 318.0!
        '
        'Pic2
        '
        Me.Pic2.DataField = ""
        Me.Pic2.Height = 18.0!
        Me.Pic2.Image = My.Resources.Resources.Star
        Me.Pic2.Left = 240.0!
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Parent = Me.PageHeader
        Me.Pic2.Top = 324.0!
        Me.Pic2.Visible = False
        Me.Pic2.Width = 18.048!
        '
        'DbATLabel9
        '
        Me.DbATLabel9.ForeColor = System.Drawing.Color.Black
        Me.DbATLabel9.Height = 12.0!
        Me.DbATLabel9.Left = 630.0!
        Me.DbATLabel9.Name = "DbATLabel9"
        Me.DbATLabel9.Parent = Me.PageHeader
        Me.DbATLabel9.Text = "= Call Judge"
        Me.DbATLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbATLabel9.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbATLabel9.Top = 324.0!
        Me.DbATLabel9.Width = 60.0!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New dbAutoTrack.DataReports.dbATControl() {Me.LabMos1, Me.MosTok, Me.Mos2, Me.Mos3, Me.Mos4, Me.Mos5, Me.Mos6})
        Me.Detail.Height = 31.0!
        Me.Detail.IsDirty = False
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'LabMos1
        '
        Me.LabMos1.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.LabMos1.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.LabMos1.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.LabMos1.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.LabMos1.ForeColor = System.Drawing.Color.Black
        Me.LabMos1.Height = 29.952!
        Me.LabMos1.Left = 72.0!
        Me.LabMos1.Name = "LabMos1"
        Me.LabMos1.Parent = Me.Detail
        Me.LabMos1.Text = "Line"
        Me.LabMos1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabMos1.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabMos1.Top = 0.0!
        Me.LabMos1.Width = 36.0!
        Me.LabMos1.WordWrap = False
        '
        'MosTok
        '
        Me.MosTok.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.MosTok.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.MosTok.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.MosTok.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.MosTok.CanShrink = True
        Me.MosTok.Height = 30.0!
        Me.MosTok.Left = 660.0!
        Me.MosTok.Name = "MosTok"
        Me.MosTok.Parent = Me.Detail
        Me.MosTok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MosTok.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MosTok.Top = 0.0!
        Me.MosTok.Visible = False
        Me.MosTok.Width = 36.0!
        Me.MosTok.WordWrap = False
        '
        'Mos2
        '
        Me.Mos2.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos2.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos2.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos2.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos2.CanShrink = True
        Me.Mos2.Height = 30.0!
        Me.Mos2.Left = 108.0!
        Me.Mos2.Name = "Mos2"
        Me.Mos2.Parent = Me.Detail
        Me.Mos2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Mos2.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mos2.Top = 0.0!
        Me.Mos2.Width = 96.0!
        Me.Mos2.WordWrap = False
        '
        'Mos3
        '
        Me.Mos3.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos3.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos3.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos3.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos3.CanShrink = True
        Me.Mos3.Height = 30.0!
        Me.Mos3.Left = 204.0!
        Me.Mos3.Name = "Mos3"
        Me.Mos3.Parent = Me.Detail
        Me.Mos3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Mos3.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mos3.Top = 0.0!
        Me.Mos3.Width = 96.0!
        Me.Mos3.WordWrap = False
        '
        'Mos4
        '
        Me.Mos4.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos4.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos4.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos4.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos4.CanShrink = True
        Me.Mos4.Height = 30.0!
        Me.Mos4.Left = 300.0!
        Me.Mos4.Name = "Mos4"
        Me.Mos4.Parent = Me.Detail
        Me.Mos4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Mos4.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mos4.Top = 0.0!
        Me.Mos4.Width = 96.0!
        Me.Mos4.WordWrap = False
        '
        'Mos5
        '
        Me.Mos5.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos5.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos5.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos5.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos5.CanShrink = True
        Me.Mos5.Height = 30.0!
        Me.Mos5.Left = 402.0!
        Me.Mos5.Name = "Mos5"
        Me.Mos5.Parent = Me.Detail
        Me.Mos5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Mos5.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mos5.Top = 0.0!
        Me.Mos5.Width = 96.0!
        Me.Mos5.WordWrap = False
        '
        'Mos6
        '
        Me.Mos6.BorderBottomStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos6.BorderLeftStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos6.BorderRightStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos6.BorderTopStyle = dbAutoTrack.DataReports.BorderLineStyle.Solid
        Me.Mos6.CanShrink = True
        Me.Mos6.Height = 30.0!
        Me.Mos6.Left = 498.0!
        Me.Mos6.Name = "Mos6"
        Me.Mos6.Parent = Me.Detail
        Me.Mos6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Mos6.TextFont = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mos6.Top = 0.0!
        Me.Mos6.Width = 144.0!
        Me.Mos6.WordWrap = False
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
        Me.lblPageNo.Left = 612.0!
        Me.lblPageNo.Name = "lblPageNo"
        Me.lblPageNo.Parent = Me.PageFooter
        Me.lblPageNo.Top = 0.0!
        Me.lblPageNo.Width = 114.0!
        '
        'RptScorShtMOS
        '
        Me.ReportWidth = 744.0!
        Me.Sections.AddRange(New dbAutoTrack.DataReports.Section() {Me.PageHeader, Me.Detail, Me.PageFooter})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As dbAutoTrack.DataReports.PageHeader

    Private WithEvents Detail As dbAutoTrack.DataReports.Detail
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
    Friend WithEvents Mos6 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents DbATLabel2 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents lblPageNo As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents L40 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Fnote As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel3 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel8 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel7 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel6 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel5 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATLabel4 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents Mos5 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Mos4 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Mos3 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Mos2 As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents MosTok As dbAutoTrack.DataReports.dbATTextBox
    Friend WithEvents Pic3 As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Pic1 As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents Pic2 As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents LabMos1 As dbAutoTrack.DataReports.dbATLabel
    Friend WithEvents DbATPicture1 As dbAutoTrack.DataReports.dbATPicture
    Friend WithEvents DbATLabel9 As dbAutoTrack.DataReports.dbATLabel
    Private WithEvents PageFooter As dbAutoTrack.DataReports.PageFooter
End Class
