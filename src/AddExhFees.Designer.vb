<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddExhFees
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DonButt = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Grid_AF = New System.Windows.Forms.DataGridView
        Me.FeeTot = New System.Windows.Forms.Label
        Me.CB1 = New System.Windows.Forms.ComboBox
        Me.AmtLst = New System.Windows.Forms.ListBox
        Me.AddRow = New System.Windows.Forms.Button
        Me.IDLst = New System.Windows.Forms.ListBox
        Me.DescLst = New System.Windows.Forms.ListBox
        Me.DelRow = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ItemCnt = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ExNum = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.Grid_AF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DonButt
        '
        Me.DonButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DonButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DonButt.ForeColor = System.Drawing.Color.Black
        Me.DonButt.Location = New System.Drawing.Point(344, 503)
        Me.DonButt.Name = "DonButt"
        Me.DonButt.Size = New System.Drawing.Size(67, 23)
        Me.DonButt.TabIndex = 63
        Me.DonButt.Text = "Done"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Chocolate
        Me.Label5.Location = New System.Drawing.Point(-1, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(424, 25)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Press Enter to accept  |  Press ESC to cancel"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grid_AF
        '
        Me.Grid_AF.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_AF.AllowUserToAddRows = False
        Me.Grid_AF.AllowUserToDeleteRows = False
        Me.Grid_AF.AllowUserToResizeColumns = False
        Me.Grid_AF.AllowUserToResizeRows = False
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_AF.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_AF.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Grid_AF.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_AF.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_AF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_AF.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_AF.ImeMode = System.Windows.Forms.ImeMode.HangulFull
        Me.Grid_AF.Location = New System.Drawing.Point(45, 127)
        Me.Grid_AF.MultiSelect = False
        Me.Grid_AF.Name = "Grid_AF"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_AF.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_AF.RowHeadersVisible = False
        Me.Grid_AF.RowTemplate.Height = 20
        Me.Grid_AF.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_AF.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_AF.ShowEditingIcon = False
        Me.Grid_AF.Size = New System.Drawing.Size(328, 309)
        Me.Grid_AF.TabIndex = 65
        '
        'FeeTot
        '
        Me.FeeTot.BackColor = System.Drawing.Color.Transparent
        Me.FeeTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FeeTot.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.FeeTot.Location = New System.Drawing.Point(309, 442)
        Me.FeeTot.Name = "FeeTot"
        Me.FeeTot.Size = New System.Drawing.Size(61, 17)
        Me.FeeTot.TabIndex = 71
        Me.FeeTot.Text = "0.00"
        Me.FeeTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB1
        '
        Me.CB1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CB1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1.FormattingEnabled = True
        Me.CB1.Location = New System.Drawing.Point(344, 20)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(57, 21)
        Me.CB1.TabIndex = 73
        Me.CB1.Visible = False
        '
        'AmtLst
        '
        Me.AmtLst.FormattingEnabled = True
        Me.AmtLst.Location = New System.Drawing.Point(7, 156)
        Me.AmtLst.Name = "AmtLst"
        Me.AmtLst.Size = New System.Drawing.Size(27, 147)
        Me.AmtLst.TabIndex = 74
        Me.AmtLst.Visible = False
        '
        'AddRow
        '
        Me.AddRow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddRow.ForeColor = System.Drawing.Color.Black
        Me.AddRow.Location = New System.Drawing.Point(229, 503)
        Me.AddRow.Name = "AddRow"
        Me.AddRow.Size = New System.Drawing.Size(67, 23)
        Me.AddRow.TabIndex = 75
        Me.AddRow.Text = "Add Row"
        '
        'IDLst
        '
        Me.IDLst.FormattingEnabled = True
        Me.IDLst.Location = New System.Drawing.Point(7, 324)
        Me.IDLst.Name = "IDLst"
        Me.IDLst.Size = New System.Drawing.Size(27, 147)
        Me.IDLst.TabIndex = 76
        Me.IDLst.Visible = False
        '
        'DescLst
        '
        Me.DescLst.FormattingEnabled = True
        Me.DescLst.Location = New System.Drawing.Point(384, 127)
        Me.DescLst.Name = "DescLst"
        Me.DescLst.Size = New System.Drawing.Size(27, 147)
        Me.DescLst.TabIndex = 77
        Me.DescLst.Visible = False
        '
        'DelRow
        '
        Me.DelRow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DelRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelRow.ForeColor = System.Drawing.Color.Black
        Me.DelRow.Location = New System.Drawing.Point(47, 503)
        Me.DelRow.Name = "DelRow"
        Me.DelRow.Size = New System.Drawing.Size(67, 23)
        Me.DelRow.TabIndex = 78
        Me.DelRow.Text = "Delete"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(268, 443)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 15)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Total"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ItemCnt)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ExNum)
        Me.Panel1.Location = New System.Drawing.Point(34, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(269, 60)
        Me.Panel1.TabIndex = 94
        '
        'ItemCnt
        '
        Me.ItemCnt.BackColor = System.Drawing.Color.Transparent
        Me.ItemCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCnt.ForeColor = System.Drawing.Color.Maroon
        Me.ItemCnt.Location = New System.Drawing.Point(52, 34)
        Me.ItemCnt.Name = "ItemCnt"
        Me.ItemCnt.Size = New System.Drawing.Size(53, 17)
        Me.ItemCnt.TabIndex = 98
        Me.ItemCnt.Text = "??"
        Me.ItemCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(10, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 15)
        Me.Label15.TabIndex = 95
        Me.Label15.Text = "Exhibitor Number"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "Items"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExNum
        '
        Me.ExNum.BackColor = System.Drawing.Color.Transparent
        Me.ExNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExNum.ForeColor = System.Drawing.Color.Maroon
        Me.ExNum.Location = New System.Drawing.Point(108, 7)
        Me.ExNum.Name = "ExNum"
        Me.ExNum.Size = New System.Drawing.Size(96, 19)
        Me.ExNum.TabIndex = 96
        Me.ExNum.Text = "??"
        Me.ExNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Chocolate
        Me.Label3.Location = New System.Drawing.Point(79, 443)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 39)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "White rows are marked as paid and cannot be changed or deleted."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddExhFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = Global.GARVEBEX.My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(423, 534)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DelRow)
        Me.Controls.Add(Me.DescLst)
        Me.Controls.Add(Me.IDLst)
        Me.Controls.Add(Me.AddRow)
        Me.Controls.Add(Me.AmtLst)
        Me.Controls.Add(Me.CB1)
        Me.Controls.Add(Me.FeeTot)
        Me.Controls.Add(Me.Grid_AF)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DonButt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddExhFees"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Add Grounds Fees]"
        CType(Me.Grid_AF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DonButt As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Grid_AF As System.Windows.Forms.DataGridView
    Friend WithEvents FeeTot As System.Windows.Forms.Label
    Friend WithEvents CB1 As System.Windows.Forms.ComboBox
    Friend WithEvents AmtLst As System.Windows.Forms.ListBox
    Friend WithEvents AddRow As System.Windows.Forms.Button
    Friend WithEvents IDLst As System.Windows.Forms.ListBox
    Friend WithEvents DescLst As System.Windows.Forms.ListBox
    Friend WithEvents DelRow As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ItemCnt As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ExNum As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
