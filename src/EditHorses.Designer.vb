<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditHorses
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
        Me.Grid_H = New System.Windows.Forms.DataGridView
        Me.Mnum = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Mname = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Hcnt = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DonButt = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Delete3 = New System.Windows.Forms.Button
        Me.AddNew3 = New System.Windows.Forms.Button
        CType(Me.Grid_H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid_H
        '
        Me.Grid_H.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_H.AllowDrop = True
        Me.Grid_H.AllowUserToAddRows = False
        Me.Grid_H.AllowUserToDeleteRows = False
        Me.Grid_H.AllowUserToOrderColumns = True
        Me.Grid_H.AllowUserToResizeColumns = False
        Me.Grid_H.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Chocolate
        Me.Grid_H.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_H.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SaddleBrown
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_H.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_H.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.BurlyWood
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Chocolate
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_H.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_H.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_H.Location = New System.Drawing.Point(52, 69)
        Me.Grid_H.MultiSelect = False
        Me.Grid_H.Name = "Grid_H"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_H.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_H.RowHeadersVisible = False
        Me.Grid_H.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_H.Size = New System.Drawing.Size(233, 147)
        Me.Grid_H.TabIndex = 55
        '
        'Mnum
        '
        Me.Mnum.BackColor = System.Drawing.Color.Transparent
        Me.Mnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnum.ForeColor = System.Drawing.Color.Gold
        Me.Mnum.Location = New System.Drawing.Point(117, 6)
        Me.Mnum.Name = "Mnum"
        Me.Mnum.Size = New System.Drawing.Size(97, 17)
        Me.Mnum.TabIndex = 57
        Me.Mnum.Text = "??"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(25, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 15)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Member Number"
        '
        'Mname
        '
        Me.Mname.BackColor = System.Drawing.Color.Transparent
        Me.Mname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mname.ForeColor = System.Drawing.Color.Gold
        Me.Mname.Location = New System.Drawing.Point(117, 24)
        Me.Mname.Name = "Mname"
        Me.Mname.Size = New System.Drawing.Size(172, 17)
        Me.Mname.TabIndex = 59
        Me.Mname.Text = "??"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(25, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Member Name"
        '
        'Hcnt
        '
        Me.Hcnt.BackColor = System.Drawing.Color.Transparent
        Me.Hcnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hcnt.ForeColor = System.Drawing.Color.Gold
        Me.Hcnt.Location = New System.Drawing.Point(117, 43)
        Me.Hcnt.Name = "Hcnt"
        Me.Hcnt.Size = New System.Drawing.Size(39, 17)
        Me.Hcnt.TabIndex = 61
        Me.Hcnt.Text = "??"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(25, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 15)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Total Horses"
        '
        'DonButt
        '
        Me.DonButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DonButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DonButt.ForeColor = System.Drawing.Color.Black
        Me.DonButt.Location = New System.Drawing.Point(261, 259)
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
        Me.Label5.Location = New System.Drawing.Point(28, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(282, 17)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Press Enter to accept  -  Press ESC to cancel"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Delete3
        '
        Me.Delete3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Delete3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Delete3.ForeColor = System.Drawing.Color.Black
        Me.Delete3.Location = New System.Drawing.Point(132, 259)
        Me.Delete3.Name = "Delete3"
        Me.Delete3.Size = New System.Drawing.Size(67, 23)
        Me.Delete3.TabIndex = 66
        Me.Delete3.Text = "Delete"
        '
        'AddNew3
        '
        Me.AddNew3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddNew3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddNew3.ForeColor = System.Drawing.Color.Black
        Me.AddNew3.Location = New System.Drawing.Point(12, 259)
        Me.AddNew3.Name = "AddNew3"
        Me.AddNew3.Size = New System.Drawing.Size(67, 23)
        Me.AddNew3.TabIndex = 65
        Me.AddNew3.Text = "Add"
        '
        'EditHorses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(342, 294)
        Me.ControlBox = False
        Me.Controls.Add(Me.Delete3)
        Me.Controls.Add(Me.AddNew3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DonButt)
        Me.Controls.Add(Me.Hcnt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Mname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Mnum)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Grid_H)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditHorses"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Edit Horses]"
        CType(Me.Grid_H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Grid_H As System.Windows.Forms.DataGridView
    Friend WithEvents Mnum As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Mname As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Hcnt As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DonButt As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Delete3 As System.Windows.Forms.Button
    Friend WithEvents AddNew3 As System.Windows.Forms.Button
End Class
