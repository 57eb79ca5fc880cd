<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckOut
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DonButt = New System.Windows.Forms.Button
        Me.Grid_Fee = New System.Windows.Forms.DataGridView
        Me.GndFeeTot = New System.Windows.Forms.Label
        Me.ClasCnt = New System.Windows.Forms.Label
        Me.IT2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ReceiptButt = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Grid_Cls = New System.Windows.Forms.DataGridView
        Me.Label5 = New System.Windows.Forms.Label
        Me.ClsTot = New System.Windows.Forms.Label
        Me.FeeCnt = New System.Windows.Forms.Label
        Me.PaidXtraCBx = New System.Windows.Forms.CheckBox
        Me.PaidClasCBx = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ExNum = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.SheetTot = New System.Windows.Forms.Label
        Me.UptPaid = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Unpaid = New System.Windows.Forms.Label
        Me.ExhNoClsCB = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.WhtBox3 = New System.Windows.Forms.PictureBox
        Me.TmrWhtBx3 = New System.Windows.Forms.Timer(Me.components)
        Me.PayCnt = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PayTot = New System.Windows.Forms.Label
        Me.Grid_Pay = New System.Windows.Forms.DataGridView
        Me.IT3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.BalAmt = New System.Windows.Forms.Label
        Me.TmrFlsh1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotAllEnded = New System.Windows.Forms.Label
        Me.TmrFlsh2 = New System.Windows.Forms.Timer(Me.components)
        Me.IT1 = New System.Windows.Forms.Label
        CType(Me.Grid_Fee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Cls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.WhtBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Pay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DonButt
        '
        Me.DonButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DonButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DonButt.ForeColor = System.Drawing.Color.Black
        Me.DonButt.Location = New System.Drawing.Point(568, 483)
        Me.DonButt.Name = "DonButt"
        Me.DonButt.Size = New System.Drawing.Size(67, 23)
        Me.DonButt.TabIndex = 63
        Me.DonButt.Text = "Done"
        '
        'Grid_Fee
        '
        Me.Grid_Fee.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_Fee.AllowUserToAddRows = False
        Me.Grid_Fee.AllowUserToDeleteRows = False
        Me.Grid_Fee.AllowUserToResizeColumns = False
        Me.Grid_Fee.AllowUserToResizeRows = False
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_Fee.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Fee.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fee.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Fee.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Fee.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Fee.ImeMode = System.Windows.Forms.ImeMode.HangulFull
        Me.Grid_Fee.Location = New System.Drawing.Point(30, 224)
        Me.Grid_Fee.MultiSelect = False
        Me.Grid_Fee.Name = "Grid_Fee"
        Me.Grid_Fee.ReadOnly = True
        Me.Grid_Fee.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fee.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Fee.RowHeadersVisible = False
        Me.Grid_Fee.RowTemplate.Height = 20
        Me.Grid_Fee.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_Fee.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Fee.ShowEditingIcon = False
        Me.Grid_Fee.Size = New System.Drawing.Size(293, 97)
        Me.Grid_Fee.TabIndex = 65
        Me.Grid_Fee.TabStop = False
        '
        'GndFeeTot
        '
        Me.GndFeeTot.BackColor = System.Drawing.Color.Transparent
        Me.GndFeeTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GndFeeTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.GndFeeTot.Location = New System.Drawing.Point(281, 325)
        Me.GndFeeTot.Name = "GndFeeTot"
        Me.GndFeeTot.Size = New System.Drawing.Size(61, 17)
        Me.GndFeeTot.TabIndex = 71
        Me.GndFeeTot.Text = "0.00"
        Me.GndFeeTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClasCnt
        '
        Me.ClasCnt.AutoSize = True
        Me.ClasCnt.BackColor = System.Drawing.Color.Transparent
        Me.ClasCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ClasCnt.Location = New System.Drawing.Point(99, 58)
        Me.ClasCnt.Name = "ClasCnt"
        Me.ClasCnt.Size = New System.Drawing.Size(32, 16)
        Me.ClasCnt.TabIndex = 80
        Me.ClasCnt.Text = "000"
        Me.ClasCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IT2
        '
        Me.IT2.BackColor = System.Drawing.Color.Transparent
        Me.IT2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.IT2.Location = New System.Drawing.Point(247, 206)
        Me.IT2.Name = "IT2"
        Me.IT2.Size = New System.Drawing.Size(41, 15)
        Me.IT2.TabIndex = 79
        Me.IT2.Text = "Items"
        Me.IT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(165, 326)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Total Grounds Fees"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReceiptButt
        '
        Me.ReceiptButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReceiptButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReceiptButt.ForeColor = System.Drawing.Color.Black
        Me.ReceiptButt.Location = New System.Drawing.Point(464, 483)
        Me.ReceiptButt.Name = "ReceiptButt"
        Me.ReceiptButt.Size = New System.Drawing.Size(79, 23)
        Me.ReceiptButt.TabIndex = 82
        Me.ReceiptButt.Text = "Print Receipt"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(27, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 15)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "Grounds Fees"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(27, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Class Fees"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Cls
        '
        Me.Grid_Cls.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_Cls.AllowUserToAddRows = False
        Me.Grid_Cls.AllowUserToDeleteRows = False
        Me.Grid_Cls.AllowUserToResizeColumns = False
        Me.Grid_Cls.AllowUserToResizeRows = False
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_Cls.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Cls.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Cls.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Cls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Cls.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Cls.ImeMode = System.Windows.Forms.ImeMode.HangulFull
        Me.Grid_Cls.Location = New System.Drawing.Point(30, 76)
        Me.Grid_Cls.MultiSelect = False
        Me.Grid_Cls.Name = "Grid_Cls"
        Me.Grid_Cls.ReadOnly = True
        Me.Grid_Cls.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Cls.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Cls.RowHeadersVisible = False
        Me.Grid_Cls.RowTemplate.Height = 20
        Me.Grid_Cls.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_Cls.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Cls.ShowEditingIcon = False
        Me.Grid_Cls.Size = New System.Drawing.Size(573, 117)
        Me.Grid_Cls.TabIndex = 84
        Me.Grid_Cls.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(457, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 15)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Total Class Fees"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClsTot
        '
        Me.ClsTot.BackColor = System.Drawing.Color.Transparent
        Me.ClsTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ClsTot.Location = New System.Drawing.Point(549, 197)
        Me.ClsTot.Name = "ClsTot"
        Me.ClsTot.Size = New System.Drawing.Size(61, 17)
        Me.ClsTot.TabIndex = 86
        Me.ClsTot.Text = "0.00"
        Me.ClsTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FeeCnt
        '
        Me.FeeCnt.AutoSize = True
        Me.FeeCnt.BackColor = System.Drawing.Color.Transparent
        Me.FeeCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeeCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.FeeCnt.Location = New System.Drawing.Point(115, 205)
        Me.FeeCnt.Name = "FeeCnt"
        Me.FeeCnt.Size = New System.Drawing.Size(32, 16)
        Me.FeeCnt.TabIndex = 90
        Me.FeeCnt.Text = "000"
        Me.FeeCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaidXtraCBx
        '
        Me.PaidXtraCBx.AutoSize = True
        Me.PaidXtraCBx.BackColor = System.Drawing.Color.Transparent
        Me.PaidXtraCBx.Enabled = False
        Me.PaidXtraCBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidXtraCBx.ForeColor = System.Drawing.Color.DodgerBlue
        Me.PaidXtraCBx.Location = New System.Drawing.Point(183, 487)
        Me.PaidXtraCBx.Name = "PaidXtraCBx"
        Me.PaidXtraCBx.Size = New System.Drawing.Size(126, 19)
        Me.PaidXtraCBx.TabIndex = 91
        Me.PaidXtraCBx.Text = "Mark Fees Paid"
        Me.PaidXtraCBx.UseVisualStyleBackColor = False
        '
        'PaidClasCBx
        '
        Me.PaidClasCBx.AutoSize = True
        Me.PaidClasCBx.BackColor = System.Drawing.Color.Transparent
        Me.PaidClasCBx.Enabled = False
        Me.PaidClasCBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidClasCBx.ForeColor = System.Drawing.Color.DodgerBlue
        Me.PaidClasCBx.Location = New System.Drawing.Point(30, 487)
        Me.PaidClasCBx.Name = "PaidClasCBx"
        Me.PaidClasCBx.Size = New System.Drawing.Size(145, 19)
        Me.PaidClasCBx.TabIndex = 92
        Me.PaidClasCBx.Text = "Mark Classes Paid"
        Me.PaidClasCBx.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ExNum)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(193, 40)
        Me.Panel1.TabIndex = 93
        '
        'ExNum
        '
        Me.ExNum.BackColor = System.Drawing.Color.Transparent
        Me.ExNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExNum.ForeColor = System.Drawing.Color.Maroon
        Me.ExNum.Location = New System.Drawing.Point(97, 11)
        Me.ExNum.Name = "ExNum"
        Me.ExNum.Size = New System.Drawing.Size(85, 19)
        Me.ExNum.TabIndex = 95
        Me.ExNum.Text = "1234567"
        Me.ExNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(7, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 15)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "Exhibitor Number"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.SheetTot)
        Me.Panel2.Location = New System.Drawing.Point(509, 286)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(108, 49)
        Me.Panel2.TabIndex = 94
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 16)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Total Fees"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SheetTot
        '
        Me.SheetTot.BackColor = System.Drawing.Color.Transparent
        Me.SheetTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SheetTot.ForeColor = System.Drawing.Color.Blue
        Me.SheetTot.Location = New System.Drawing.Point(5, 22)
        Me.SheetTot.Name = "SheetTot"
        Me.SheetTot.Size = New System.Drawing.Size(98, 17)
        Me.SheetTot.TabIndex = 95
        Me.SheetTot.Text = "0.00"
        Me.SheetTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UptPaid
        '
        Me.UptPaid.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UptPaid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UptPaid.ForeColor = System.Drawing.Color.Red
        Me.UptPaid.Location = New System.Drawing.Point(372, 483)
        Me.UptPaid.Name = "UptPaid"
        Me.UptPaid.Size = New System.Drawing.Size(67, 23)
        Me.UptPaid.TabIndex = 95
        Me.UptPaid.Text = "Update"
        Me.UptPaid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UptPaid.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Unpaid)
        Me.Panel3.Location = New System.Drawing.Point(509, 344)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(108, 49)
        Me.Panel3.TabIndex = 97
        Me.Panel3.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 16)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Unpaid Fees"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unpaid
        '
        Me.Unpaid.BackColor = System.Drawing.Color.Transparent
        Me.Unpaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unpaid.ForeColor = System.Drawing.Color.Red
        Me.Unpaid.Location = New System.Drawing.Point(5, 22)
        Me.Unpaid.Name = "Unpaid"
        Me.Unpaid.Size = New System.Drawing.Size(98, 17)
        Me.Unpaid.TabIndex = 95
        Me.Unpaid.Text = "0.00"
        Me.Unpaid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExhNoClsCB
        '
        Me.ExhNoClsCB.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ExhNoClsCB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExhNoClsCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExhNoClsCB.Enabled = False
        Me.ExhNoClsCB.ForeColor = System.Drawing.Color.Black
        Me.ExhNoClsCB.FormattingEnabled = True
        Me.ExhNoClsCB.Location = New System.Drawing.Point(497, 33)
        Me.ExhNoClsCB.Name = "ExhNoClsCB"
        Me.ExhNoClsCB.Size = New System.Drawing.Size(94, 21)
        Me.ExhNoClsCB.TabIndex = 97
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(460, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(175, 15)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Exhibitors with Grounds Fees only"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WhtBox3
        '
        Me.WhtBox3.Location = New System.Drawing.Point(220, 13)
        Me.WhtBox3.Name = "WhtBox3"
        Me.WhtBox3.Size = New System.Drawing.Size(33, 29)
        Me.WhtBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WhtBox3.TabIndex = 106
        Me.WhtBox3.TabStop = False
        Me.WhtBox3.Visible = False
        '
        'TmrWhtBx3
        '
        Me.TmrWhtBx3.Interval = 50
        '
        'PayCnt
        '
        Me.PayCnt.AutoSize = True
        Me.PayCnt.BackColor = System.Drawing.Color.Transparent
        Me.PayCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PayCnt.Location = New System.Drawing.Point(80, 339)
        Me.PayCnt.Name = "PayCnt"
        Me.PayCnt.Size = New System.Drawing.Size(32, 16)
        Me.PayCnt.TabIndex = 112
        Me.PayCnt.Text = "000"
        Me.PayCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(27, 339)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 15)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Payouts"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(199, 459)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 15)
        Me.Label11.TabIndex = 110
        Me.Label11.Text = "Total Payouts"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayTot
        '
        Me.PayTot.BackColor = System.Drawing.Color.Transparent
        Me.PayTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.PayTot.Location = New System.Drawing.Point(301, 458)
        Me.PayTot.Name = "PayTot"
        Me.PayTot.Size = New System.Drawing.Size(61, 17)
        Me.PayTot.TabIndex = 108
        Me.PayTot.Text = "0.00"
        Me.PayTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Pay
        '
        Me.Grid_Pay.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_Pay.AllowUserToAddRows = False
        Me.Grid_Pay.AllowUserToDeleteRows = False
        Me.Grid_Pay.AllowUserToResizeColumns = False
        Me.Grid_Pay.AllowUserToResizeRows = False
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_Pay.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_Pay.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Pay.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Pay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Pay.DefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Pay.ImeMode = System.Windows.Forms.ImeMode.HangulFull
        Me.Grid_Pay.Location = New System.Drawing.Point(30, 358)
        Me.Grid_Pay.MultiSelect = False
        Me.Grid_Pay.Name = "Grid_Pay"
        Me.Grid_Pay.ReadOnly = True
        Me.Grid_Pay.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Pay.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_Pay.RowHeadersVisible = False
        Me.Grid_Pay.RowTemplate.Height = 20
        Me.Grid_Pay.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_Pay.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Pay.ShowEditingIcon = False
        Me.Grid_Pay.Size = New System.Drawing.Size(319, 97)
        Me.Grid_Pay.TabIndex = 107
        Me.Grid_Pay.TabStop = False
        '
        'IT3
        '
        Me.IT3.BackColor = System.Drawing.Color.Transparent
        Me.IT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.IT3.Location = New System.Drawing.Point(247, 340)
        Me.IT3.Name = "IT3"
        Me.IT3.Size = New System.Drawing.Size(41, 15)
        Me.IT3.TabIndex = 109
        Me.IT3.Text = "Items"
        Me.IT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.BalAmt)
        Me.Panel4.Location = New System.Drawing.Point(509, 402)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(108, 49)
        Me.Panel4.TabIndex = 113
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(5, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 16)
        Me.Label9.TabIndex = 96
        Me.Label9.Text = "Balance"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BalAmt
        '
        Me.BalAmt.BackColor = System.Drawing.Color.Transparent
        Me.BalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalAmt.ForeColor = System.Drawing.Color.Green
        Me.BalAmt.Location = New System.Drawing.Point(5, 22)
        Me.BalAmt.Name = "BalAmt"
        Me.BalAmt.Size = New System.Drawing.Size(98, 17)
        Me.BalAmt.TabIndex = 95
        Me.BalAmt.Text = "0.00"
        Me.BalAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TmrFlsh1
        '
        Me.TmrFlsh1.Interval = 500
        '
        'NotAllEnded
        '
        Me.NotAllEnded.BackColor = System.Drawing.Color.DarkGray
        Me.NotAllEnded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotAllEnded.ForeColor = System.Drawing.Color.Maroon
        Me.NotAllEnded.Location = New System.Drawing.Point(370, 381)
        Me.NotAllEnded.Name = "NotAllEnded"
        Me.NotAllEnded.Size = New System.Drawing.Size(89, 60)
        Me.NotAllEnded.TabIndex = 114
        Me.NotAllEnded.Text = "Classes in red are open." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Payouts are NOT up to date."
        Me.NotAllEnded.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NotAllEnded.Visible = False
        '
        'TmrFlsh2
        '
        Me.TmrFlsh2.Interval = 200
        '
        'IT1
        '
        Me.IT1.BackColor = System.Drawing.Color.Transparent
        Me.IT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.IT1.Location = New System.Drawing.Point(247, 59)
        Me.IT1.Name = "IT1"
        Me.IT1.Size = New System.Drawing.Size(41, 15)
        Me.IT1.TabIndex = 115
        Me.IT1.Text = "Items"
        Me.IT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(654, 517)
        Me.ControlBox = False
        Me.Controls.Add(Me.IT1)
        Me.Controls.Add(Me.NotAllEnded)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PayCnt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.IT3)
        Me.Controls.Add(Me.PayTot)
        Me.Controls.Add(Me.Grid_Pay)
        Me.Controls.Add(Me.WhtBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ExhNoClsCB)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.UptPaid)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PaidClasCBx)
        Me.Controls.Add(Me.PaidXtraCBx)
        Me.Controls.Add(Me.FeeCnt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ClsTot)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Grid_Cls)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ReceiptButt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClasCnt)
        Me.Controls.Add(Me.IT2)
        Me.Controls.Add(Me.GndFeeTot)
        Me.Controls.Add(Me.Grid_Fee)
        Me.Controls.Add(Me.DonButt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CheckOut"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [CheckOut]"
        CType(Me.Grid_Fee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Cls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.WhtBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Pay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DonButt As System.Windows.Forms.Button
    Friend WithEvents Grid_Fee As System.Windows.Forms.DataGridView
    Friend WithEvents GndFeeTot As System.Windows.Forms.Label
    Friend WithEvents ClasCnt As System.Windows.Forms.Label
    Friend WithEvents IT2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReceiptButt As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Grid_Cls As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ClsTot As System.Windows.Forms.Label
    Friend WithEvents FeeCnt As System.Windows.Forms.Label
    Friend WithEvents PaidXtraCBx As System.Windows.Forms.CheckBox
    Friend WithEvents PaidClasCBx As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExNum As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SheetTot As System.Windows.Forms.Label
    Friend WithEvents UptPaid As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Unpaid As System.Windows.Forms.Label
    Friend WithEvents ExhNoClsCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents WhtBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrWhtBx3 As System.Windows.Forms.Timer
    Friend WithEvents PayCnt As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PayTot As System.Windows.Forms.Label
    Friend WithEvents Grid_Pay As System.Windows.Forms.DataGridView
    Friend WithEvents IT3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BalAmt As System.Windows.Forms.Label
    Friend WithEvents TmrFlsh1 As System.Windows.Forms.Timer
    Friend WithEvents NotAllEnded As System.Windows.Forms.Label
    Friend WithEvents TmrFlsh2 As System.Windows.Forms.Timer
    Friend WithEvents IT1 As System.Windows.Forms.Label
End Class
