<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindMemNamDlg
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
        Me.OKBut = New System.Windows.Forms.Button
        Me.CanBut = New System.Windows.Forms.Button
        Me.Grid_FM = New System.Windows.Forms.DataGridView
        Me.Label5 = New System.Windows.Forms.Label
        Me.FindNamBx = New System.Windows.Forms.TextBox
        Me.FndBut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.Grid_FM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OKBut
        '
        Me.OKBut.BackColor = System.Drawing.Color.LightGray
        Me.OKBut.Enabled = False
        Me.OKBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBut.ForeColor = System.Drawing.Color.Black
        Me.OKBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OKBut.Location = New System.Drawing.Point(110, 311)
        Me.OKBut.Name = "OKBut"
        Me.OKBut.Size = New System.Drawing.Size(58, 22)
        Me.OKBut.TabIndex = 62
        Me.OKBut.Text = "&OK"
        Me.OKBut.UseVisualStyleBackColor = False
        '
        'CanBut
        '
        Me.CanBut.BackColor = System.Drawing.Color.LightGray
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CanBut.Location = New System.Drawing.Point(201, 311)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(58, 22)
        Me.CanBut.TabIndex = 63
        Me.CanBut.Text = "&Cancel"
        Me.CanBut.UseVisualStyleBackColor = False
        '
        'Grid_FM
        '
        Me.Grid_FM.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_FM.AllowUserToAddRows = False
        Me.Grid_FM.AllowUserToDeleteRows = False
        Me.Grid_FM.AllowUserToOrderColumns = True
        Me.Grid_FM.AllowUserToResizeColumns = False
        Me.Grid_FM.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Chocolate
        Me.Grid_FM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_FM.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.SaddleBrown
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_FM.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_FM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Chocolate
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_FM.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_FM.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_FM.Location = New System.Drawing.Point(25, 91)
        Me.Grid_FM.MultiSelect = False
        Me.Grid_FM.Name = "Grid_FM"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_FM.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_FM.RowHeadersVisible = False
        Me.Grid_FM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_FM.Size = New System.Drawing.Size(233, 207)
        Me.Grid_FM.TabIndex = 64
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(22, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(191, 17)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "Select a member name"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FindNamBx
        '
        Me.FindNamBx.AcceptsReturn = True
        Me.FindNamBx.BackColor = System.Drawing.Color.Bisque
        Me.FindNamBx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FindNamBx.ForeColor = System.Drawing.Color.SaddleBrown
        Me.FindNamBx.Location = New System.Drawing.Point(20, 26)
        Me.FindNamBx.Name = "FindNamBx"
        Me.FindNamBx.Size = New System.Drawing.Size(165, 20)
        Me.FindNamBx.TabIndex = 0
        '
        'FndBut
        '
        Me.FndBut.BackColor = System.Drawing.Color.LightGray
        Me.FndBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FndBut.ForeColor = System.Drawing.Color.Black
        Me.FndBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FndBut.Location = New System.Drawing.Point(191, 25)
        Me.FndBut.Name = "FndBut"
        Me.FndBut.Size = New System.Drawing.Size(58, 22)
        Me.FndBut.TabIndex = 77
        Me.FndBut.Text = "Find"
        Me.FndBut.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label1.Location = New System.Drawing.Point(17, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 17)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Enter name to find"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FindMemNamDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(280, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FndBut)
        Me.Controls.Add(Me.FindNamBx)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Grid_FM)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.OKBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(295, 175)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FindMemNamDlg"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Find Member Name]"
        CType(Me.Grid_FM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OKBut As System.Windows.Forms.Button
    Friend WithEvents CanBut As System.Windows.Forms.Button
    Friend WithEvents Grid_FM As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FindNamBx As System.Windows.Forms.TextBox
    Friend WithEvents FndBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
