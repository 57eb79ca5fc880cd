<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayOutFrm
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.FillIterate = New System.Windows.Forms.Button
        Me.FillRow = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ClrBut = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Grid_Pay = New System.Windows.Forms.DataGridView
        Me.CanButt = New System.Windows.Forms.Button
        Me.OkButt = New System.Windows.Forms.Button
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.MinMultiP = New System.Windows.Forms.TextBox
        Me.MinExh = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.InterValu = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.Grid_Pay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FillIterate
        '
        Me.FillIterate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FillIterate.BackColor = System.Drawing.Color.LightGray
        Me.FillIterate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FillIterate.ForeColor = System.Drawing.Color.Black
        Me.FillIterate.Location = New System.Drawing.Point(700, 176)
        Me.FillIterate.Name = "FillIterate"
        Me.FillIterate.Size = New System.Drawing.Size(51, 41)
        Me.FillIterate.TabIndex = 33
        Me.FillIterate.Text = "Iterate Row"
        Me.ToolTip2.SetToolTip(Me.FillIterate, "Interate the selected cell value by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "one to all cells towards the right")
        Me.FillIterate.UseVisualStyleBackColor = False
        '
        'FillRow
        '
        Me.FillRow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FillRow.BackColor = System.Drawing.Color.LightGray
        Me.FillRow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FillRow.ForeColor = System.Drawing.Color.Black
        Me.FillRow.Location = New System.Drawing.Point(700, 61)
        Me.FillRow.Name = "FillRow"
        Me.FillRow.Size = New System.Drawing.Size(51, 41)
        Me.FillRow.TabIndex = 32
        Me.FillRow.Text = "Fill Row"
        Me.ToolTip2.SetToolTip(Me.FillRow, "Copy the selected cell value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to all cells towards the right")
        Me.FillRow.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(432, 509)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(250, 19)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Enter to accept  |  ESC to cancel cell edit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(432, 492)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 19)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Click in a cell to edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClrBut
        '
        Me.ClrBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClrBut.BackColor = System.Drawing.Color.LightGray
        Me.ClrBut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ClrBut.ForeColor = System.Drawing.Color.Black
        Me.ClrBut.Location = New System.Drawing.Point(700, 313)
        Me.ClrBut.Name = "ClrBut"
        Me.ClrBut.Size = New System.Drawing.Size(51, 41)
        Me.ClrBut.TabIndex = 24
        Me.ClrBut.Text = "Clear All"
        Me.ToolTip2.SetToolTip(Me.ClrBut, "Fill all cells with zeros")
        Me.ClrBut.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(260, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 19)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = " Number of Exhibitors"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grid_Pay
        '
        Me.Grid_Pay.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_Pay.AllowUserToAddRows = False
        Me.Grid_Pay.AllowUserToDeleteRows = False
        Me.Grid_Pay.AllowUserToResizeColumns = False
        Me.Grid_Pay.AllowUserToResizeRows = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.AliceBlue
        Me.Grid_Pay.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Pay.BackgroundColor = System.Drawing.Color.Teal
        Me.Grid_Pay.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Pay.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Pay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Pay.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Pay.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_Pay.Location = New System.Drawing.Point(23, 31)
        Me.Grid_Pay.MultiSelect = False
        Me.Grid_Pay.Name = "Grid_Pay"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Pay.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Pay.RowHeadersVisible = False
        Me.Grid_Pay.RowTemplate.Height = 20
        Me.Grid_Pay.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Pay.ShowEditingIcon = False
        Me.Grid_Pay.Size = New System.Drawing.Size(663, 448)
        Me.Grid_Pay.TabIndex = 27
        '
        'CanButt
        '
        Me.CanButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanButt.BackColor = System.Drawing.Color.LightGray
        Me.CanButt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanButt.ForeColor = System.Drawing.Color.Black
        Me.CanButt.Location = New System.Drawing.Point(700, 502)
        Me.CanButt.Name = "CanButt"
        Me.CanButt.Size = New System.Drawing.Size(51, 23)
        Me.CanButt.TabIndex = 26
        Me.CanButt.Text = "Cancel"
        Me.CanButt.UseVisualStyleBackColor = False
        '
        'OkButt
        '
        Me.OkButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OkButt.BackColor = System.Drawing.Color.LightGray
        Me.OkButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkButt.ForeColor = System.Drawing.Color.Black
        Me.OkButt.Location = New System.Drawing.Point(700, 473)
        Me.OkButt.Name = "OkButt"
        Me.OkButt.Size = New System.Drawing.Size(51, 23)
        Me.OkButt.TabIndex = 25
        Me.OkButt.Text = "OK"
        Me.OkButt.UseVisualStyleBackColor = False
        '
        'ErrorProvider7
        '
        Me.ErrorProvider7.ContainerControl = Me
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.ForeColor = System.Drawing.Color.Gold
        Me.RB2.Location = New System.Drawing.Point(4, 25)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(118, 17)
        Me.RB2.TabIndex = 2
        Me.RB2.Text = "Percent of entry fee"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Checked = True
        Me.RB1.ForeColor = System.Drawing.Color.DimGray
        Me.RB1.Location = New System.Drawing.Point(4, 7)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(112, 17)
        Me.RB1.TabIndex = 1
        Me.RB1.TabStop = True
        Me.RB1.Text = "Actual dollar value"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'MinMultiP
        '
        Me.MinMultiP.ForeColor = System.Drawing.Color.Black
        Me.MinMultiP.Location = New System.Drawing.Point(121, 25)
        Me.MinMultiP.Name = "MinMultiP"
        Me.MinMultiP.Size = New System.Drawing.Size(37, 20)
        Me.MinMultiP.TabIndex = 43
        Me.MinMultiP.Text = "0"
        Me.MinMultiP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MinExh
        '
        Me.MinExh.ForeColor = System.Drawing.Color.Black
        Me.MinExh.Location = New System.Drawing.Point(121, 2)
        Me.MinExh.Name = "MinExh"
        Me.MinExh.Size = New System.Drawing.Size(37, 20)
        Me.MinExh.TabIndex = 42
        Me.MinExh.Text = "0"
        Me.MinExh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 19)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "If below multiply by"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 19)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Minimum Exhibitors"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InterValu
        '
        Me.InterValu.AcceptsTab = True
        Me.InterValu.ForeColor = System.Drawing.Color.Black
        Me.InterValu.Location = New System.Drawing.Point(707, 221)
        Me.InterValu.Name = "InterValu"
        Me.InterValu.Size = New System.Drawing.Size(37, 20)
        Me.InterValu.TabIndex = 43
        Me.InterValu.Text = "1.0"
        Me.InterValu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(701, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 19)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Amount"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.RB1)
        Me.Panel2.Controls.Add(Me.RB2)
        Me.Panel2.Location = New System.Drawing.Point(42, 484)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(130, 51)
        Me.Panel2.TabIndex = 37
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.MinMultiP)
        Me.Panel1.Controls.Add(Me.MinExh)
        Me.Panel1.Location = New System.Drawing.Point(216, 484)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(176, 51)
        Me.Panel1.TabIndex = 45
        '
        'PayOutFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(764, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.InterValu)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FillIterate)
        Me.Controls.Add(Me.FillRow)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Grid_Pay)
        Me.Controls.Add(Me.CanButt)
        Me.Controls.Add(Me.OkButt)
        Me.Controls.Add(Me.ClrBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayOutFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Pay Out Setup]"
        CType(Me.Grid_Pay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FillIterate As System.Windows.Forms.Button
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents FillRow As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ClrBut As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Grid_Pay As System.Windows.Forms.DataGridView
    Friend WithEvents CanButt As System.Windows.Forms.Button
    Friend WithEvents OkButt As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider7 As System.Windows.Forms.ErrorProvider
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents MinMultiP As System.Windows.Forms.TextBox
    Friend WithEvents MinExh As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InterValu As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
