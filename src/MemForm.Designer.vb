<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemForm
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DoneBut = New System.Windows.Forms.Button()
        Me.UpdBut = New System.Windows.Forms.Button()
        Me.OKBut = New System.Windows.Forms.Button()
        Me.CanBut = New System.Windows.Forms.Button()
        Me.Grid_M = New System.Windows.Forms.DataGridView()
        Me.ExhCntLb = New System.Windows.Forms.Label()
        Me.Labela = New System.Windows.Forms.Label()
        Me.AddNew2 = New System.Windows.Forms.Button()
        Me.Delete2 = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.LstMemNo = New System.Windows.Forms.Label()
        Me.EditH = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.AgeLbl = New System.Windows.Forms.Label()
        Me.Tbth = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tbal = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tdat = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tpt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Ti = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Tu = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tg = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Te = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tp = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Tz = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Ts = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Ta2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Ta1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tn = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tm = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FindNumBx = New System.Windows.Forms.TextBox()
        Me.FindNumBut = New System.Windows.Forms.Button()
        Me.FindNamBut = New System.Windows.Forms.Button()
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerfadeOut = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Grid_M, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DoneBut
        '
        Me.DoneBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DoneBut.ForeColor = System.Drawing.Color.Black
        Me.DoneBut.Location = New System.Drawing.Point(684, 513)
        Me.DoneBut.Name = "DoneBut"
        Me.DoneBut.Size = New System.Drawing.Size(67, 23)
        Me.DoneBut.TabIndex = 27
        Me.DoneBut.Text = "Done"
        '
        'UpdBut
        '
        Me.UpdBut.Enabled = False
        Me.UpdBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdBut.ForeColor = System.Drawing.Color.Black
        Me.UpdBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UpdBut.Location = New System.Drawing.Point(376, 457)
        Me.UpdBut.Name = "UpdBut"
        Me.UpdBut.Size = New System.Drawing.Size(58, 22)
        Me.UpdBut.TabIndex = 19
        Me.UpdBut.Text = "&Update"
        Me.ToolTip4.SetToolTip(Me.UpdBut, "Accept member data update")
        '
        'OKBut
        '
        Me.OKBut.Enabled = False
        Me.OKBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBut.ForeColor = System.Drawing.Color.Black
        Me.OKBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OKBut.Location = New System.Drawing.Point(305, 457)
        Me.OKBut.Name = "OKBut"
        Me.OKBut.Size = New System.Drawing.Size(58, 22)
        Me.OKBut.TabIndex = 18
        Me.OKBut.Text = "&OK"
        Me.ToolTip4.SetToolTip(Me.OKBut, "Accept new member entry")
        '
        'CanBut
        '
        Me.CanBut.Enabled = False
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CanBut.Location = New System.Drawing.Point(447, 457)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(58, 22)
        Me.CanBut.TabIndex = 20
        Me.CanBut.Text = "&Cancel"
        Me.ToolTip4.SetToolTip(Me.CanBut, "Cancel changes")
        Me.CanBut.UseCompatibleTextRendering = True
        '
        'Grid_M
        '
        Me.Grid_M.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_M.AllowUserToAddRows = False
        Me.Grid_M.AllowUserToDeleteRows = False
        Me.Grid_M.AllowUserToResizeColumns = False
        Me.Grid_M.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Chocolate
        Me.Grid_M.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_M.BackgroundColor = System.Drawing.Color.Black
        Me.Grid_M.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.SaddleBrown
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_M.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_M.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Chocolate
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_M.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_M.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_M.Location = New System.Drawing.Point(20, 12)
        Me.Grid_M.MultiSelect = False
        Me.Grid_M.Name = "Grid_M"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_M.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_M.RowHeadersVisible = False
        Me.Grid_M.RowTemplate.Height = 20
        Me.Grid_M.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_M.ShowEditingIcon = False
        Me.Grid_M.Size = New System.Drawing.Size(263, 438)
        Me.Grid_M.TabIndex = 32
        '
        'ExhCntLb
        '
        Me.ExhCntLb.BackColor = System.Drawing.Color.Transparent
        Me.ExhCntLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhCntLb.ForeColor = System.Drawing.Color.Black
        Me.ExhCntLb.Location = New System.Drawing.Point(679, 460)
        Me.ExhCntLb.Name = "ExhCntLb"
        Me.ExhCntLb.Size = New System.Drawing.Size(61, 19)
        Me.ExhCntLb.TabIndex = 34
        Me.ExhCntLb.Text = "??"
        Me.ExhCntLb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labela
        '
        Me.Labela.BackColor = System.Drawing.Color.Transparent
        Me.Labela.ForeColor = System.Drawing.Color.ForestGreen
        Me.Labela.Location = New System.Drawing.Point(596, 460)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(84, 19)
        Me.Labela.TabIndex = 33
        Me.Labela.Text = "Total Members:"
        Me.Labela.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AddNew2
        '
        Me.AddNew2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddNew2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddNew2.ForeColor = System.Drawing.Color.Black
        Me.AddNew2.Location = New System.Drawing.Point(305, 513)
        Me.AddNew2.Name = "AddNew2"
        Me.AddNew2.Size = New System.Drawing.Size(67, 23)
        Me.AddNew2.TabIndex = 30
        Me.AddNew2.Text = "Add New"
        Me.ToolTip4.SetToolTip(Me.AddNew2, "Add a new member")
        '
        'Delete2
        '
        Me.Delete2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Delete2.Enabled = False
        Me.Delete2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Delete2.ForeColor = System.Drawing.Color.Black
        Me.Delete2.Location = New System.Drawing.Point(378, 513)
        Me.Delete2.Name = "Delete2"
        Me.Delete2.Size = New System.Drawing.Size(67, 23)
        Me.Delete2.TabIndex = 31
        Me.Delete2.Text = "Delete"
        Me.ToolTip4.SetToolTip(Me.Delete2, "Delete an existing member")
        '
        'Reset
        '
        Me.Reset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset.ForeColor = System.Drawing.Color.Black
        Me.Reset.Location = New System.Drawing.Point(526, 513)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(105, 23)
        Me.Reset.TabIndex = 32
        Me.Reset.Text = "Reset Membership"
        Me.ToolTip4.SetToolTip(Me.Reset, "Reset membership values")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Pic2)
        Me.GroupBox1.Controls.Add(Me.LstMemNo)
        Me.GroupBox1.Controls.Add(Me.EditH)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.AgeLbl)
        Me.GroupBox1.Controls.Add(Me.Tbth)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Tbal)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Tdat)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Tpt)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Ti)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Tu)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Tg)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Te)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Tp)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Tz)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Ts)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tc)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Ta2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Ta1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Tn)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tm)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(305, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 439)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Member Information"
        '
        'Pic2
        '
        Me.Pic2.Location = New System.Drawing.Point(82, 62)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(33, 29)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 53
        Me.Pic2.TabStop = False
        Me.Pic2.Visible = False
        '
        'LstMemNo
        '
        Me.LstMemNo.ForeColor = System.Drawing.Color.Cyan
        Me.LstMemNo.Location = New System.Drawing.Point(354, 16)
        Me.LstMemNo.Name = "LstMemNo"
        Me.LstMemNo.Size = New System.Drawing.Size(84, 19)
        Me.LstMemNo.TabIndex = 53
        Me.LstMemNo.Text = "- - - "
        Me.LstMemNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EditH
        '
        Me.EditH.Enabled = False
        Me.EditH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditH.ForeColor = System.Drawing.Color.Black
        Me.EditH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EditH.Location = New System.Drawing.Point(97, 331)
        Me.EditH.Name = "EditH"
        Me.EditH.Size = New System.Drawing.Size(58, 22)
        Me.EditH.TabIndex = 13
        Me.EditH.Text = "Edit"
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label28.Location = New System.Drawing.Point(378, 233)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 15)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "50 Chars"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label23.Location = New System.Drawing.Point(378, 108)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 15)
        Me.Label23.TabIndex = 71
        Me.Label23.Text = "50 Chars"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label22.Location = New System.Drawing.Point(378, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 15)
        Me.Label22.TabIndex = 70
        Me.Label22.Text = "50 Chars"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label34.Location = New System.Drawing.Point(191, 408)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 15)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "Currency"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label33.Location = New System.Drawing.Point(192, 383)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 15)
        Me.Label33.TabIndex = 68
        Me.Label33.Text = "Date"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label32.Location = New System.Drawing.Point(191, 358)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 15)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "Number"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label31.Location = New System.Drawing.Point(268, 308)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 15)
        Me.Label31.TabIndex = 66
        Me.Label31.Text = "25 Chars"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label30.Location = New System.Drawing.Point(268, 283)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 15)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "25 Chars"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label29.Location = New System.Drawing.Point(268, 258)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 15)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "25 Chars"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label27.Location = New System.Drawing.Point(268, 208)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(51, 15)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "25 Chars"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label26.Location = New System.Drawing.Point(268, 183)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 15)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "25 Chars"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label25.Location = New System.Drawing.Point(268, 158)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 15)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "20 Chars"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label24.Location = New System.Drawing.Point(268, 133)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 15)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "25 Chars"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label21.Location = New System.Drawing.Point(378, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 15)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "30 Chars"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label20.Location = New System.Drawing.Point(248, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 15)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "15 Chars"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AgeLbl
        '
        Me.AgeLbl.ForeColor = System.Drawing.Color.DarkCyan
        Me.AgeLbl.Location = New System.Drawing.Point(328, 410)
        Me.AgeLbl.Name = "AgeLbl"
        Me.AgeLbl.Size = New System.Drawing.Size(69, 16)
        Me.AgeLbl.TabIndex = 54
        Me.AgeLbl.Text = "----"
        Me.AgeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tbth
        '
        Me.Tbth.AcceptsReturn = True
        Me.Tbth.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Tbth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tbth.Enabled = False
        Me.Tbth.Location = New System.Drawing.Point(328, 387)
        Me.Tbth.Name = "Tbth"
        Me.Tbth.Size = New System.Drawing.Size(69, 20)
        Me.Tbth.TabIndex = 17
        Me.Tbth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Sienna
        Me.Label18.Location = New System.Drawing.Point(330, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 16)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Birth Date"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tbal
        '
        Me.Tbal.AcceptsReturn = True
        Me.Tbal.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Tbal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tbal.Enabled = False
        Me.Tbal.Location = New System.Drawing.Point(97, 408)
        Me.Tbal.Name = "Tbal"
        Me.Tbal.Size = New System.Drawing.Size(89, 20)
        Me.Tbal.TabIndex = 16
        Me.Tbal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Sienna
        Me.Label17.Location = New System.Drawing.Point(16, 408)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 15)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Balance Due"
        '
        'Tdat
        '
        Me.Tdat.AcceptsReturn = True
        Me.Tdat.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Tdat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tdat.Enabled = False
        Me.Tdat.Location = New System.Drawing.Point(97, 383)
        Me.Tdat.Name = "Tdat"
        Me.Tdat.Size = New System.Drawing.Size(89, 20)
        Me.Tdat.TabIndex = 15
        Me.Tdat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Sienna
        Me.Label16.Location = New System.Drawing.Point(16, 383)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 15)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "Start Date"
        '
        'Tpt
        '
        Me.Tpt.AcceptsReturn = True
        Me.Tpt.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Tpt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tpt.Enabled = False
        Me.Tpt.Location = New System.Drawing.Point(97, 358)
        Me.Tpt.Name = "Tpt"
        Me.Tpt.Size = New System.Drawing.Size(89, 20)
        Me.Tpt.TabIndex = 14
        Me.Tpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Sienna
        Me.Label15.Location = New System.Drawing.Point(16, 358)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 15)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Points"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Sienna
        Me.Label14.Location = New System.Drawing.Point(16, 333)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 15)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Horse Names"
        '
        'Ti
        '
        Me.Ti.AcceptsReturn = True
        Me.Ti.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Ti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ti.Enabled = False
        Me.Ti.Location = New System.Drawing.Point(97, 305)
        Me.Ti.Name = "Ti"
        Me.Ti.Size = New System.Drawing.Size(165, 20)
        Me.Ti.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Sienna
        Me.Label12.Location = New System.Drawing.Point(16, 308)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 15)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "Misc. ID"
        '
        'Tu
        '
        Me.Tu.AcceptsReturn = True
        Me.Tu.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Tu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tu.Enabled = False
        Me.Tu.Location = New System.Drawing.Point(97, 280)
        Me.Tu.Name = "Tu"
        Me.Tu.Size = New System.Drawing.Size(165, 20)
        Me.Tu.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Sienna
        Me.Label11.Location = New System.Drawing.Point(16, 283)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 15)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Amateur No."
        '
        'Tg
        '
        Me.Tg.AcceptsReturn = True
        Me.Tg.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Tg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tg.Enabled = False
        Me.Tg.Location = New System.Drawing.Point(97, 255)
        Me.Tg.Name = "Tg"
        Me.Tg.Size = New System.Drawing.Size(165, 20)
        Me.Tg.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Sienna
        Me.Label10.Location = New System.Drawing.Point(16, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 15)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Reg. No."
        '
        'Te
        '
        Me.Te.AcceptsReturn = True
        Me.Te.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Te.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Te.Enabled = False
        Me.Te.Location = New System.Drawing.Point(97, 230)
        Me.Te.Name = "Te"
        Me.Te.Size = New System.Drawing.Size(278, 20)
        Me.Te.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Sienna
        Me.Label9.Location = New System.Drawing.Point(16, 233)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 15)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Email"
        '
        'Tp
        '
        Me.Tp.AcceptsReturn = True
        Me.Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Tp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tp.Enabled = False
        Me.Tp.Location = New System.Drawing.Point(97, 205)
        Me.Tp.Name = "Tp"
        Me.Tp.Size = New System.Drawing.Size(165, 20)
        Me.Tp.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Sienna
        Me.Label8.Location = New System.Drawing.Point(16, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 15)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Phone"
        '
        'Tz
        '
        Me.Tz.AcceptsReturn = True
        Me.Tz.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Tz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tz.Enabled = False
        Me.Tz.Location = New System.Drawing.Point(97, 180)
        Me.Tz.Name = "Tz"
        Me.Tz.Size = New System.Drawing.Size(165, 20)
        Me.Tz.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Sienna
        Me.Label7.Location = New System.Drawing.Point(16, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 15)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Zip"
        '
        'Ts
        '
        Me.Ts.AcceptsReturn = True
        Me.Ts.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ts.Enabled = False
        Me.Ts.Location = New System.Drawing.Point(97, 155)
        Me.Ts.Name = "Ts"
        Me.Ts.Size = New System.Drawing.Size(165, 20)
        Me.Ts.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Sienna
        Me.Label6.Location = New System.Drawing.Point(16, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 15)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "State"
        '
        'Tc
        '
        Me.Tc.AcceptsReturn = True
        Me.Tc.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Tc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tc.Enabled = False
        Me.Tc.Location = New System.Drawing.Point(97, 130)
        Me.Tc.Name = "Tc"
        Me.Tc.Size = New System.Drawing.Size(165, 20)
        Me.Tc.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Sienna
        Me.Label5.Location = New System.Drawing.Point(16, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "City"
        '
        'Ta2
        '
        Me.Ta2.AcceptsReturn = True
        Me.Ta2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Ta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ta2.Enabled = False
        Me.Ta2.Location = New System.Drawing.Point(97, 105)
        Me.Ta2.Name = "Ta2"
        Me.Ta2.Size = New System.Drawing.Size(278, 20)
        Me.Ta2.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Sienna
        Me.Label4.Location = New System.Drawing.Point(16, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Address 2"
        '
        'Ta1
        '
        Me.Ta1.AcceptsReturn = True
        Me.Ta1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Ta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ta1.Enabled = False
        Me.Ta1.Location = New System.Drawing.Point(97, 80)
        Me.Ta1.Name = "Ta1"
        Me.Ta1.Size = New System.Drawing.Size(278, 20)
        Me.Ta1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Sienna
        Me.Label3.Location = New System.Drawing.Point(16, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 15)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Address 1"
        '
        'Tn
        '
        Me.Tn.AcceptsReturn = True
        Me.Tn.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Tn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tn.Enabled = False
        Me.Tn.Location = New System.Drawing.Point(97, 55)
        Me.Tn.Name = "Tn"
        Me.Tn.Size = New System.Drawing.Size(278, 20)
        Me.Tn.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Sienna
        Me.Label2.Location = New System.Drawing.Point(16, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Name"
        '
        'Tm
        '
        Me.Tm.AcceptsReturn = True
        Me.Tm.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Tm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tm.Enabled = False
        Me.Tm.Location = New System.Drawing.Point(97, 30)
        Me.Tm.Name = "Tm"
        Me.Tm.Size = New System.Drawing.Size(145, 20)
        Me.Tm.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Sienna
        Me.Label1.Location = New System.Drawing.Point(16, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 15)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Member No."
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FindNumBx)
        Me.Panel1.Controls.Add(Me.FindNumBut)
        Me.Panel1.Location = New System.Drawing.Point(20, 460)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 39)
        Me.Panel1.TabIndex = 52
        '
        'FindNumBx
        '
        Me.FindNumBx.AcceptsReturn = True
        Me.FindNumBx.BackColor = System.Drawing.Color.Bisque
        Me.FindNumBx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FindNumBx.Enabled = False
        Me.FindNumBx.ForeColor = System.Drawing.Color.SaddleBrown
        Me.FindNumBx.Location = New System.Drawing.Point(8, 8)
        Me.FindNumBx.Name = "FindNumBx"
        Me.FindNumBx.Size = New System.Drawing.Size(124, 20)
        Me.FindNumBx.TabIndex = 73
        Me.ToolTip4.SetToolTip(Me.FindNumBx, "Member number to find")
        '
        'FindNumBut
        '
        Me.FindNumBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FindNumBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindNumBut.ForeColor = System.Drawing.Color.Black
        Me.FindNumBut.Location = New System.Drawing.Point(138, 7)
        Me.FindNumBut.Name = "FindNumBut"
        Me.FindNumBut.Size = New System.Drawing.Size(118, 23)
        Me.FindNumBut.TabIndex = 54
        Me.FindNumBut.Text = "< Find Mem Number"
        Me.FindNumBut.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip4.SetToolTip(Me.FindNumBut, "Find Member Number entered in text box")
        '
        'FindNamBut
        '
        Me.FindNamBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FindNamBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindNamBut.ForeColor = System.Drawing.Color.Black
        Me.FindNamBut.Location = New System.Drawing.Point(96, 513)
        Me.FindNamBut.Name = "FindNamBut"
        Me.FindNamBut.Size = New System.Drawing.Size(103, 23)
        Me.FindNamBut.TabIndex = 74
        Me.FindNamBut.Text = "Find Mem Name"
        Me.FindNamBut.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip4.SetToolTip(Me.FindNamBut, "Search for member name")
        '
        'ErrorProvider8
        '
        Me.ErrorProvider8.ContainerControl = Me
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'TimerfadeOut
        '
        Me.TimerfadeOut.Interval = 25
        '
        'MemForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(770, 552)
        Me.ControlBox = False
        Me.Controls.Add(Me.FindNamBut)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Delete2)
        Me.Controls.Add(Me.AddNew2)
        Me.Controls.Add(Me.ExhCntLb)
        Me.Controls.Add(Me.Labela)
        Me.Controls.Add(Me.Grid_M)
        Me.Controls.Add(Me.UpdBut)
        Me.Controls.Add(Me.OKBut)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.DoneBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MemForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Membership]"
        CType(Me.Grid_M, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoneBut As System.Windows.Forms.Button
    Friend WithEvents UpdBut As System.Windows.Forms.Button
    Friend WithEvents OKBut As System.Windows.Forms.Button
    Friend WithEvents CanBut As System.Windows.Forms.Button
    Friend WithEvents Grid_M As System.Windows.Forms.DataGridView
    Friend WithEvents ExhCntLb As System.Windows.Forms.Label
    Friend WithEvents Labela As System.Windows.Forms.Label
    Friend WithEvents AddNew2 As System.Windows.Forms.Button
    Friend WithEvents Delete2 As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FindNumBut As System.Windows.Forms.Button
    Friend WithEvents Tm As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tbth As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Tbal As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Tdat As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Tpt As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Ti As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Tu As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tg As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Te As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tp As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tz As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Ts As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Ta2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Ta1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tn As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AgeLbl As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents EditH As System.Windows.Forms.Button
    Friend WithEvents LstMemNo As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider8 As System.Windows.Forms.ErrorProvider
    Friend WithEvents FindNumBx As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents FindNamBut As System.Windows.Forms.Button
    Friend WithEvents TimerfadeOut As System.Windows.Forms.Timer
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip

End Class
