<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditClasses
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.OkBut = New System.Windows.Forms.Button
        Me.ImportBut = New System.Windows.Forms.Button
        Me.ClearAllBut = New System.Windows.Forms.Button
        Me.ExportBut = New System.Windows.Forms.Button
        Me.L3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Grid_C = New System.Windows.Forms.DataGridView
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog
        Me.CanButt = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.ToolTip6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label2Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Grid_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkBut
        '
        Me.OkBut.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.OkBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBut.ForeColor = System.Drawing.Color.Black
        Me.OkBut.Location = New System.Drawing.Point(649, 525)
        Me.OkBut.Name = "OkBut"
        Me.OkBut.Size = New System.Drawing.Size(67, 23)
        Me.OkBut.TabIndex = 1
        Me.OkBut.Text = "OK"
        Me.ToolTip6.SetToolTip(Me.OkBut, "Accept changes")
        '
        'ImportBut
        '
        Me.ImportBut.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ImportBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportBut.ForeColor = System.Drawing.Color.Black
        Me.ImportBut.Location = New System.Drawing.Point(318, 525)
        Me.ImportBut.Name = "ImportBut"
        Me.ImportBut.Size = New System.Drawing.Size(67, 23)
        Me.ImportBut.TabIndex = 2
        Me.ImportBut.Text = "Import "
        Me.ToolTip6.SetToolTip(Me.ImportBut, "Import from Excel spread sheet")
        '
        'ClearAllBut
        '
        Me.ClearAllBut.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ClearAllBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearAllBut.ForeColor = System.Drawing.Color.Black
        Me.ClearAllBut.Location = New System.Drawing.Point(46, 525)
        Me.ClearAllBut.Name = "ClearAllBut"
        Me.ClearAllBut.Size = New System.Drawing.Size(67, 23)
        Me.ClearAllBut.TabIndex = 3
        Me.ClearAllBut.Text = "Clear All"
        Me.ToolTip6.SetToolTip(Me.ClearAllBut, "Clear all class names")
        '
        'ExportBut
        '
        Me.ExportBut.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExportBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportBut.ForeColor = System.Drawing.Color.Black
        Me.ExportBut.Location = New System.Drawing.Point(391, 525)
        Me.ExportBut.Name = "ExportBut"
        Me.ExportBut.Size = New System.Drawing.Size(67, 23)
        Me.ExportBut.TabIndex = 4
        Me.ExportBut.Text = "Export"
        Me.ToolTip6.SetToolTip(Me.ExportBut, "Export to Excel exsisting spread sheet")
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L3.Location = New System.Drawing.Point(14, 7)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(252, 31)
        Me.L3.TabIndex = 5
        Me.L3.Text = "Enter new value in the blue cells"
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(354, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Press Enter to accept  -  Press ESC to cancel"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_C
        '
        Me.Grid_C.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_C.AllowUserToAddRows = False
        Me.Grid_C.AllowUserToDeleteRows = False
        Me.Grid_C.AllowUserToOrderColumns = True
        Me.Grid_C.AllowUserToResizeColumns = False
        Me.Grid_C.AllowUserToResizeRows = False
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.Grid_C.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.Grid_C.BackgroundColor = System.Drawing.Color.Gray
        Me.Grid_C.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_C.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.Grid_C.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_C.DefaultCellStyle = DataGridViewCellStyle27
        Me.Grid_C.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.Grid_C.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_C.Location = New System.Drawing.Point(17, 58)
        Me.Grid_C.MultiSelect = False
        Me.Grid_C.Name = "Grid_C"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_C.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.Grid_C.RowHeadersVisible = False
        Me.Grid_C.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_C.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_C.ShowEditingIcon = False
        Me.Grid_C.Size = New System.Drawing.Size(800, 439)
        Me.Grid_C.TabIndex = 15
        '
        'ErrorProvider3
        '
        Me.ErrorProvider3.ContainerControl = Me
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Title = "Export Excel Class File"
        '
        'CanButt
        '
        Me.CanButt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CanButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanButt.ForeColor = System.Drawing.Color.Black
        Me.CanButt.Location = New System.Drawing.Point(735, 525)
        Me.CanButt.Name = "CanButt"
        Me.CanButt.Size = New System.Drawing.Size(67, 23)
        Me.CanButt.TabIndex = 27
        Me.CanButt.Text = "Cancel"
        Me.ToolTip6.SetToolTip(Me.CanButt, "Cancel changes")
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label24.Location = New System.Drawing.Point(419, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 15)
        Me.Label24.TabIndex = 68
        Me.Label24.Text = "100 Chars"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(202, 506)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 36)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Sheet names must" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "not contain spaces"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'Label2Timer
        '
        Me.Label2Timer.Interval = 2000
        '
        'EditClasses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(838, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.CanButt)
        Me.Controls.Add(Me.Grid_C)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.ExportBut)
        Me.Controls.Add(Me.ClearAllBut)
        Me.Controls.Add(Me.ImportBut)
        Me.Controls.Add(Me.OkBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditClasses"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Edit Classes]"
        CType(Me.Grid_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OkBut As System.Windows.Forms.Button
    Friend WithEvents ImportBut As System.Windows.Forms.Button
    Friend WithEvents ClearAllBut As System.Windows.Forms.Button
    Friend WithEvents ExportBut As System.Windows.Forms.Button
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grid_C As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CanButt As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ToolTip6 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label2Timer As System.Windows.Forms.Timer
End Class
