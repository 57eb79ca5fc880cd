<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditDivs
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
        Me.Label15 = New System.Windows.Forms.Label
        Me.DonButt = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Grid_Div = New System.Windows.Forms.DataGridView
        Me.Label24 = New System.Windows.Forms.Label
        CType(Me.Grid_Div, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(52, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(236, 16)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Edit Division names for this show"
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
        Me.Label5.Location = New System.Drawing.Point(52, 398)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 40)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Press Enter to accept" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press ESC to cancel"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Div
        '
        Me.Grid_Div.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_Div.AllowUserToAddRows = False
        Me.Grid_Div.AllowUserToDeleteRows = False
        Me.Grid_Div.AllowUserToResizeColumns = False
        Me.Grid_Div.AllowUserToResizeRows = False
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_Div.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Div.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Grid_Div.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Div.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Div.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Div.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Div.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_Div.Location = New System.Drawing.Point(30, 54)
        Me.Grid_Div.MultiSelect = False
        Me.Grid_Div.Name = "Grid_Div"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Div.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Div.RowHeadersVisible = False
        Me.Grid_Div.RowTemplate.Height = 20
        Me.Grid_Div.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_Div.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Div.ShowEditingIcon = False
        Me.Grid_Div.Size = New System.Drawing.Size(283, 337)
        Me.Grid_Div.TabIndex = 65
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(100, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 15)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "50 Chars"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EditDivs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = Global.GARVEBEX.My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(342, 457)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Grid_Div)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DonButt)
        Me.Controls.Add(Me.Label15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditDivs"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Edit Divisions]"
        CType(Me.Grid_Div, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DonButt As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Grid_Div As System.Windows.Forms.DataGridView
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
