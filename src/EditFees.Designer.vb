<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditFees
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label15 = New System.Windows.Forms.Label
        Me.DonButt = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Grid_F = New System.Windows.Forms.DataGridView
        Me.Label24 = New System.Windows.Forms.Label
        CType(Me.Grid_F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(52, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(236, 26)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Edit grounds fees for this show"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DonButt
        '
        Me.DonButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DonButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DonButt.ForeColor = System.Drawing.Color.Black
        Me.DonButt.Location = New System.Drawing.Point(254, 417)
        Me.DonButt.Name = "DonButt"
        Me.DonButt.Size = New System.Drawing.Size(67, 23)
        Me.DonButt.TabIndex = 63
        Me.DonButt.Text = "Done"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(52, 404)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 40)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Press Enter to accept" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press ESC to cancel"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_F
        '
        Me.Grid_F.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_F.AllowUserToAddRows = False
        Me.Grid_F.AllowUserToDeleteRows = False
        Me.Grid_F.AllowUserToResizeColumns = False
        Me.Grid_F.AllowUserToResizeRows = False
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_F.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_F.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Grid_F.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_F.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_F.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_F.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_F.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_F.Location = New System.Drawing.Point(75, 62)
        Me.Grid_F.MultiSelect = False
        Me.Grid_F.Name = "Grid_F"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_F.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_F.RowHeadersVisible = False
        Me.Grid_F.RowTemplate.Height = 20
        Me.Grid_F.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid_F.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_F.ShowEditingIcon = False
        Me.Grid_F.Size = New System.Drawing.Size(193, 337)
        Me.Grid_F.TabIndex = 65
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(121, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 15)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "20 Chars"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EditFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(342, 457)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Grid_F)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DonButt)
        Me.Controls.Add(Me.Label15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditFees"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Edit Grounds Fees]"
        CType(Me.Grid_F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DonButt As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Grid_F As System.Windows.Forms.DataGridView
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
