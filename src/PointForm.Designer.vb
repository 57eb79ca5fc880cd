<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PointForm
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ClrBut = New System.Windows.Forms.Button
        Me.OkButt = New System.Windows.Forms.Button
        Me.CanButt = New System.Windows.Forms.Button
        Me.Grid_Pnt = New System.Windows.Forms.DataGridView
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FillRow = New System.Windows.Forms.Button
        Me.FillIterate = New System.Windows.Forms.Button
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.InterValu2 = New System.Windows.Forms.TextBox
        CType(Me.Grid_Pnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClrBut
        '
        Me.ClrBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClrBut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ClrBut.ForeColor = System.Drawing.Color.Black
        Me.ClrBut.Location = New System.Drawing.Point(695, 361)
        Me.ClrBut.Name = "ClrBut"
        Me.ClrBut.Size = New System.Drawing.Size(51, 41)
        Me.ClrBut.TabIndex = 0
        Me.ClrBut.Text = "Clear All"
        Me.ToolTip3.SetToolTip(Me.ClrBut, "Fill all cells with zeros")
        '
        'OkButt
        '
        Me.OkButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OkButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkButt.ForeColor = System.Drawing.Color.Black
        Me.OkButt.Location = New System.Drawing.Point(601, 502)
        Me.OkButt.Name = "OkButt"
        Me.OkButt.Size = New System.Drawing.Size(67, 23)
        Me.OkButt.TabIndex = 1
        Me.OkButt.Text = "OK"
        '
        'CanButt
        '
        Me.CanButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanButt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanButt.ForeColor = System.Drawing.Color.Black
        Me.CanButt.Location = New System.Drawing.Point(685, 502)
        Me.CanButt.Name = "CanButt"
        Me.CanButt.Size = New System.Drawing.Size(67, 23)
        Me.CanButt.TabIndex = 2
        Me.CanButt.Text = "Cancel"
        '
        'Grid_Pnt
        '
        Me.Grid_Pnt.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_Pnt.AllowUserToAddRows = False
        Me.Grid_Pnt.AllowUserToDeleteRows = False
        Me.Grid_Pnt.AllowUserToResizeColumns = False
        Me.Grid_Pnt.AllowUserToResizeRows = False
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.AliceBlue
        Me.Grid_Pnt.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_Pnt.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Grid_Pnt.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Pnt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Pnt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Pnt.DefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_Pnt.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_Pnt.Location = New System.Drawing.Point(22, 31)
        Me.Grid_Pnt.MultiSelect = False
        Me.Grid_Pnt.Name = "Grid_Pnt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Pnt.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_Pnt.RowHeadersVisible = False
        Me.Grid_Pnt.RowTemplate.Height = 20
        Me.Grid_Pnt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Pnt.ShowEditingIcon = False
        Me.Grid_Pnt.Size = New System.Drawing.Size(663, 448)
        Me.Grid_Pnt.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(259, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 19)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = " Number of Exhibitors"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(100, 502)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 19)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Click in a cell to edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(250, 502)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 19)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Enter to accept"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(375, 504)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 19)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "ESC to cancel cell edit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorProvider6
        '
        Me.ErrorProvider6.ContainerControl = Me
        '
        'FillRow
        '
        Me.FillRow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FillRow.ForeColor = System.Drawing.Color.Black
        Me.FillRow.Location = New System.Drawing.Point(695, 109)
        Me.FillRow.Name = "FillRow"
        Me.FillRow.Size = New System.Drawing.Size(51, 41)
        Me.FillRow.TabIndex = 22
        Me.FillRow.Text = "Fill Row"
        Me.ToolTip3.SetToolTip(Me.FillRow, "Copy the selected cell value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to all cells towards the right")
        Me.FillRow.UseVisualStyleBackColor = True
        '
        'FillIterate
        '
        Me.FillIterate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FillIterate.ForeColor = System.Drawing.Color.Black
        Me.FillIterate.Location = New System.Drawing.Point(695, 224)
        Me.FillIterate.Name = "FillIterate"
        Me.FillIterate.Size = New System.Drawing.Size(51, 41)
        Me.FillIterate.TabIndex = 23
        Me.FillIterate.Text = "Iterate Row"
        Me.ToolTip3.SetToolTip(Me.FillIterate, "Interate the selected cell value by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "one to all cells towards the right")
        Me.FillIterate.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(697, 289)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 19)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Amount"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InterValu2
        '
        Me.InterValu2.AcceptsTab = True
        Me.InterValu2.ForeColor = System.Drawing.Color.Black
        Me.InterValu2.Location = New System.Drawing.Point(703, 268)
        Me.InterValu2.Name = "InterValu2"
        Me.InterValu2.Size = New System.Drawing.Size(37, 20)
        Me.InterValu2.TabIndex = 45
        Me.InterValu2.Text = "1.0"
        Me.InterValu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PointForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(764, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.InterValu2)
        Me.Controls.Add(Me.FillIterate)
        Me.Controls.Add(Me.FillRow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Grid_Pnt)
        Me.Controls.Add(Me.CanButt)
        Me.Controls.Add(Me.OkButt)
        Me.Controls.Add(Me.ClrBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PointForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Points Setup]"
        CType(Me.Grid_Pnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClrBut As System.Windows.Forms.Button
    Friend WithEvents OkButt As System.Windows.Forms.Button
    Friend WithEvents CanButt As System.Windows.Forms.Button
    Friend WithEvents Grid_Pnt As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents FillRow As System.Windows.Forms.Button
    Friend WithEvents FillIterate As System.Windows.Forms.Button
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents InterValu2 As System.Windows.Forms.TextBox
End Class
