<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MOS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CanButt = New System.Windows.Forms.Button
        Me.Grid_MOS = New System.Windows.Forms.DataGridView
        Me.EntLst_1 = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.ClsNum = New System.Windows.Forms.Label
        Me.OkCalBut = New System.Windows.Forms.Button
        Me.EntLst_2 = New System.Windows.Forms.ListBox
        Me.EntLst_3 = New System.Windows.Forms.ListBox
        Me.ClrCel = New System.Windows.Forms.Button
        Me.J1 = New System.Windows.Forms.Label
        Me.J2 = New System.Windows.Forms.Label
        Me.J3 = New System.Windows.Forms.Label
        Me.ClasName = New System.Windows.Forms.Label
        Me.TotLab = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ClssLst2 = New System.Windows.Forms.ListBox
        Me.JudOrdr = New System.Windows.Forms.Label
        Me.CalTo = New System.Windows.Forms.TextBox
        Me.WinLstBx = New System.Windows.Forms.ListBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.WhtBox2 = New System.Windows.Forms.PictureBox
        Me.TmrWhtBx2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MOSwrksht = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.JudOrdrOnOff = New System.Windows.Forms.Label
        CType(Me.Grid_MOS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.WhtBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CanButt
        '
        Me.CanButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanButt.ForeColor = System.Drawing.Color.Black
        Me.CanButt.Location = New System.Drawing.Point(532, 506)
        Me.CanButt.Name = "CanButt"
        Me.CanButt.Size = New System.Drawing.Size(67, 23)
        Me.CanButt.TabIndex = 63
        Me.CanButt.Text = "Cancel"
        Me.ToolTip5.SetToolTip(Me.CanButt, "Cancel changes and exit")
        '
        'Grid_MOS
        '
        Me.Grid_MOS.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_MOS.AllowDrop = True
        Me.Grid_MOS.AllowUserToAddRows = False
        Me.Grid_MOS.AllowUserToDeleteRows = False
        Me.Grid_MOS.AllowUserToResizeColumns = False
        Me.Grid_MOS.AllowUserToResizeRows = False
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_MOS.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_MOS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Grid_MOS.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_MOS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_MOS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_MOS.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_MOS.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_MOS.Location = New System.Drawing.Point(147, 65)
        Me.Grid_MOS.MultiSelect = False
        Me.Grid_MOS.Name = "Grid_MOS"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_MOS.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_MOS.RowHeadersVisible = False
        Me.Grid_MOS.RowTemplate.Height = 20
        Me.Grid_MOS.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid_MOS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_MOS.ShowEditingIcon = False
        Me.Grid_MOS.Size = New System.Drawing.Size(203, 437)
        Me.Grid_MOS.TabIndex = 65
        Me.ToolTip5.SetToolTip(Me.Grid_MOS, "Drag Exhibitor numbers from list boxes and drop here")
        '
        'EntLst_1
        '
        Me.EntLst_1.BackColor = System.Drawing.Color.DarkSalmon
        Me.EntLst_1.Enabled = False
        Me.EntLst_1.ForeColor = System.Drawing.Color.Black
        Me.EntLst_1.FormattingEnabled = True
        Me.EntLst_1.Location = New System.Drawing.Point(376, 87)
        Me.EntLst_1.Name = "EntLst_1"
        Me.EntLst_1.Size = New System.Drawing.Size(65, 355)
        Me.EntLst_1.TabIndex = 74
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.ClsNum)
        Me.Panel1.Location = New System.Drawing.Point(28, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 37)
        Me.Panel1.TabIndex = 94
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 15)
        Me.Label15.TabIndex = 95
        Me.Label15.Text = "Class"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClsNum
        '
        Me.ClsNum.BackColor = System.Drawing.Color.Transparent
        Me.ClsNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsNum.ForeColor = System.Drawing.Color.Maroon
        Me.ClsNum.Location = New System.Drawing.Point(45, 10)
        Me.ClsNum.Name = "ClsNum"
        Me.ClsNum.Size = New System.Drawing.Size(34, 17)
        Me.ClsNum.TabIndex = 96
        Me.ClsNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkCalBut
        '
        Me.OkCalBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OkCalBut.Enabled = False
        Me.OkCalBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkCalBut.ForeColor = System.Drawing.Color.Black
        Me.OkCalBut.Location = New System.Drawing.Point(532, 477)
        Me.OkCalBut.Name = "OkCalBut"
        Me.OkCalBut.Size = New System.Drawing.Size(67, 23)
        Me.OkCalBut.TabIndex = 95
        Me.OkCalBut.Text = "Calculate"
        Me.ToolTip5.SetToolTip(Me.OkCalBut, "Click to calculate winners")
        '
        'EntLst_2
        '
        Me.EntLst_2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.EntLst_2.Enabled = False
        Me.EntLst_2.ForeColor = System.Drawing.Color.Black
        Me.EntLst_2.FormattingEnabled = True
        Me.EntLst_2.Location = New System.Drawing.Point(448, 87)
        Me.EntLst_2.Name = "EntLst_2"
        Me.EntLst_2.Size = New System.Drawing.Size(65, 355)
        Me.EntLst_2.TabIndex = 96
        '
        'EntLst_3
        '
        Me.EntLst_3.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.EntLst_3.Enabled = False
        Me.EntLst_3.ForeColor = System.Drawing.Color.Black
        Me.EntLst_3.FormattingEnabled = True
        Me.EntLst_3.Location = New System.Drawing.Point(519, 87)
        Me.EntLst_3.Name = "EntLst_3"
        Me.EntLst_3.Size = New System.Drawing.Size(65, 355)
        Me.EntLst_3.TabIndex = 97
        '
        'ClrCel
        '
        Me.ClrCel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClrCel.Enabled = False
        Me.ClrCel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClrCel.ForeColor = System.Drawing.Color.Black
        Me.ClrCel.Location = New System.Drawing.Point(379, 503)
        Me.ClrCel.Name = "ClrCel"
        Me.ClrCel.Size = New System.Drawing.Size(67, 23)
        Me.ClrCel.TabIndex = 98
        Me.ClrCel.Text = "Clear Cell"
        Me.ToolTip5.SetToolTip(Me.ClrCel, "Clear selected cell")
        '
        'J1
        '
        Me.J1.BackColor = System.Drawing.Color.Transparent
        Me.J1.ForeColor = System.Drawing.Color.Goldenrod
        Me.J1.Location = New System.Drawing.Point(376, 71)
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(65, 15)
        Me.J1.TabIndex = 97
        Me.J1.Text = "Judge A"
        Me.J1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J2
        '
        Me.J2.BackColor = System.Drawing.Color.Transparent
        Me.J2.ForeColor = System.Drawing.Color.Goldenrod
        Me.J2.Location = New System.Drawing.Point(444, 71)
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(65, 15)
        Me.J2.TabIndex = 99
        Me.J2.Text = "Judge B"
        Me.J2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J3
        '
        Me.J3.BackColor = System.Drawing.Color.Transparent
        Me.J3.ForeColor = System.Drawing.Color.Goldenrod
        Me.J3.Location = New System.Drawing.Point(519, 71)
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(65, 15)
        Me.J3.TabIndex = 100
        Me.J3.Text = "Judge C"
        Me.J3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClasName
        '
        Me.ClasName.BackColor = System.Drawing.Color.Transparent
        Me.ClasName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasName.ForeColor = System.Drawing.Color.Goldenrod
        Me.ClasName.Location = New System.Drawing.Point(147, 14)
        Me.ClasName.Name = "ClasName"
        Me.ClasName.Size = New System.Drawing.Size(437, 25)
        Me.ClasName.TabIndex = 97
        '
        'TotLab
        '
        Me.TotLab.BackColor = System.Drawing.Color.Transparent
        Me.TotLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.TotLab.Location = New System.Drawing.Point(146, 47)
        Me.TotLab.Name = "TotLab"
        Me.TotLab.Size = New System.Drawing.Size(204, 15)
        Me.TotLab.TabIndex = 101
        Me.TotLab.Text = "Total Riders"
        Me.TotLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotLab.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(376, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 15)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "Drag Exh. numbers from list boxes to grid"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'ClssLst2
        '
        Me.ClssLst2.BackColor = System.Drawing.Color.OldLace
        Me.ClssLst2.ForeColor = System.Drawing.Color.Black
        Me.ClssLst2.FormattingEnabled = True
        Me.ClssLst2.Location = New System.Drawing.Point(14, 48)
        Me.ClssLst2.Name = "ClssLst2"
        Me.ClssLst2.Size = New System.Drawing.Size(57, 368)
        Me.ClssLst2.TabIndex = 2
        Me.ToolTip5.SetToolTip(Me.ClssLst2, "Select a class to enter scores")
        '
        'JudOrdr
        '
        Me.JudOrdr.BackColor = System.Drawing.Color.Transparent
        Me.JudOrdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudOrdr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.JudOrdr.Location = New System.Drawing.Point(376, 54)
        Me.JudOrdr.Name = "JudOrdr"
        Me.JudOrdr.Size = New System.Drawing.Size(97, 13)
        Me.JudOrdr.TabIndex = 106
        Me.JudOrdr.Text = "Judge Order"
        Me.JudOrdr.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip5.SetToolTip(Me.JudOrdr, "Right click to rotate")
        '
        'CalTo
        '
        Me.CalTo.BackColor = System.Drawing.Color.OldLace
        Me.CalTo.ForeColor = System.Drawing.Color.Black
        Me.CalTo.Location = New System.Drawing.Point(468, 469)
        Me.CalTo.Name = "CalTo"
        Me.CalTo.Size = New System.Drawing.Size(28, 20)
        Me.CalTo.TabIndex = 108
        Me.CalTo.Text = "20"
        Me.CalTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip5.SetToolTip(Me.CalTo, "Last place to calculate to (2-20)")
        '
        'WinLstBx
        '
        Me.WinLstBx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.WinLstBx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WinLstBx.ForeColor = System.Drawing.Color.Black
        Me.WinLstBx.FormattingEnabled = True
        Me.WinLstBx.Location = New System.Drawing.Point(192, 131)
        Me.WinLstBx.Name = "WinLstBx"
        Me.WinLstBx.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.WinLstBx.Size = New System.Drawing.Size(112, 364)
        Me.WinLstBx.TabIndex = 109
        Me.ToolTip5.SetToolTip(Me.WinLstBx, "MOS Place Results")
        Me.WinLstBx.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ClssLst2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(28, 69)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(89, 437)
        Me.Panel2.TabIndex = 103
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Firebrick
        Me.Label5.Location = New System.Drawing.Point(-1, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 18)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Class"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Location = New System.Drawing.Point(-1, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 18)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Select"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WhtBox2
        '
        Me.WhtBox2.Location = New System.Drawing.Point(4, 320)
        Me.WhtBox2.Name = "WhtBox2"
        Me.WhtBox2.Size = New System.Drawing.Size(33, 29)
        Me.WhtBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WhtBox2.TabIndex = 105
        Me.WhtBox2.TabStop = False
        Me.WhtBox2.Visible = False
        '
        'TmrWhtBx2
        '
        Me.TmrWhtBx2.Interval = 50
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label1.Location = New System.Drawing.Point(376, 471)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "Calculate to place"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(161, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 15)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Place Results"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(164, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(172, 15)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "Results were recorded"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'MOSwrksht
        '
        Me.MOSwrksht.Enabled = False
        Me.MOSwrksht.Location = New System.Drawing.Point(174, 509)
        Me.MOSwrksht.Name = "MOSwrksht"
        Me.MOSwrksht.Size = New System.Drawing.Size(144, 22)
        Me.MOSwrksht.TabIndex = 112
        Me.MOSwrksht.Text = "Print MOS worksheet"
        Me.MOSwrksht.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MOSwrksht.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(495, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "Auto-Rotate"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'JudOrdrOnOff
        '
        Me.JudOrdrOnOff.AccessibleDescription = ""
        Me.JudOrdrOnOff.BackColor = System.Drawing.Color.Transparent
        Me.JudOrdrOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudOrdrOnOff.ForeColor = System.Drawing.Color.Crimson
        Me.JudOrdrOnOff.Location = New System.Drawing.Point(554, 54)
        Me.JudOrdrOnOff.Name = "JudOrdrOnOff"
        Me.JudOrdrOnOff.Size = New System.Drawing.Size(30, 13)
        Me.JudOrdrOnOff.TabIndex = 114
        Me.JudOrdrOnOff.Text = "OFF"
        Me.JudOrdrOnOff.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(617, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.JudOrdrOnOff)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.MOSwrksht)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.WinLstBx)
        Me.Controls.Add(Me.CalTo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.JudOrdr)
        Me.Controls.Add(Me.WhtBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TotLab)
        Me.Controls.Add(Me.ClasName)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.J1)
        Me.Controls.Add(Me.ClrCel)
        Me.Controls.Add(Me.EntLst_3)
        Me.Controls.Add(Me.EntLst_2)
        Me.Controls.Add(Me.OkCalBut)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EntLst_1)
        Me.Controls.Add(Me.Grid_MOS)
        Me.Controls.Add(Me.CanButt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MOS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [MOS Enter Judge's Scores]"
        CType(Me.Grid_MOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.WhtBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CanButt As System.Windows.Forms.Button
    Friend WithEvents Grid_MOS As System.Windows.Forms.DataGridView
    Friend WithEvents EntLst_1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ClsNum As System.Windows.Forms.Label
    Friend WithEvents OkCalBut As System.Windows.Forms.Button
    Friend WithEvents EntLst_2 As System.Windows.Forms.ListBox
    Friend WithEvents EntLst_3 As System.Windows.Forms.ListBox
    Friend WithEvents ClrCel As System.Windows.Forms.Button
    Friend WithEvents J1 As System.Windows.Forms.Label
    Friend WithEvents J2 As System.Windows.Forms.Label
    Friend WithEvents J3 As System.Windows.Forms.Label
    Friend WithEvents ClasName As System.Windows.Forms.Label
    Friend WithEvents TotLab As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip5 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ClssLst2 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WhtBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrWhtBx2 As System.Windows.Forms.Timer
    Friend WithEvents JudOrdr As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CalTo As System.Windows.Forms.TextBox
    Friend WithEvents WinLstBx As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MOSwrksht As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents JudOrdrOnOff As System.Windows.Forms.Label

End Class
