<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditWinners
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
        Me.DoneBut = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ClssLst = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.L3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Desig = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Grid_3 = New System.Windows.Forms.DataGridView
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.IsTimedLst = New System.Windows.Forms.ListBox
        Me.SortCB = New System.Windows.Forms.CheckBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.TotRidr = New System.Windows.Forms.Label
        Me.Grid3Timr = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.Grid_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoneBut
        '
        Me.DoneBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DoneBut.ForeColor = System.Drawing.Color.Black
        Me.DoneBut.Location = New System.Drawing.Point(376, 399)
        Me.DoneBut.Name = "DoneBut"
        Me.DoneBut.Size = New System.Drawing.Size(67, 23)
        Me.DoneBut.TabIndex = 0
        Me.DoneBut.Text = "Done"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ClssLst)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(89, 380)
        Me.Panel1.TabIndex = 1
        '
        'ClssLst
        '
        Me.ClssLst.BackColor = System.Drawing.Color.OldLace
        Me.ClssLst.ForeColor = System.Drawing.Color.Black
        Me.ClssLst.FormattingEnabled = True
        Me.ClssLst.Location = New System.Drawing.Point(14, 48)
        Me.ClssLst.Name = "ClssLst"
        Me.ClssLst.Size = New System.Drawing.Size(57, 316)
        Me.ClssLst.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Firebrick
        Me.Label2.Location = New System.Drawing.Point(-1, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Class"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(-1, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 18)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Select"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Firebrick
        Me.L3.Location = New System.Drawing.Point(78, 1)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(39, 23)
        Me.L3.TabIndex = 4
        Me.L3.Text = "No."
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(12, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 15)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "This is class:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Desig
        '
        Me.Desig.BackColor = System.Drawing.Color.Transparent
        Me.Desig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Desig.ForeColor = System.Drawing.Color.Gold
        Me.Desig.Location = New System.Drawing.Point(373, 49)
        Me.Desig.Name = "Desig"
        Me.Desig.Size = New System.Drawing.Size(49, 16)
        Me.Desig.TabIndex = 35
        Me.Desig.Text = "Blank"
        Me.Desig.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(190, 392)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 15)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "ESC to cancel cell edit"
        '
        'Grid_3
        '
        Me.Grid_3.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_3.AllowUserToAddRows = False
        Me.Grid_3.AllowUserToDeleteRows = False
        Me.Grid_3.AllowUserToOrderColumns = True
        Me.Grid_3.AllowUserToResizeColumns = False
        Me.Grid_3.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.OldLace
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Maroon
        Me.Grid_3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_3.BackgroundColor = System.Drawing.Color.DimGray
        Me.Grid_3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Firebrick
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.OldLace
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_3.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_3.Location = New System.Drawing.Point(123, 68)
        Me.Grid_3.MultiSelect = False
        Me.Grid_3.Name = "Grid_3"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_3.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_3.RowHeadersVisible = False
        Me.Grid_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid_3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_3.Size = New System.Drawing.Size(319, 311)
        Me.Grid_3.TabIndex = 54
        '
        'ErrorProvider5
        '
        Me.ErrorProvider5.ContainerControl = Me
        '
        'IsTimedLst
        '
        Me.IsTimedLst.BackColor = System.Drawing.Color.OldLace
        Me.IsTimedLst.FormattingEnabled = True
        Me.IsTimedLst.Location = New System.Drawing.Point(90, 68)
        Me.IsTimedLst.Name = "IsTimedLst"
        Me.IsTimedLst.Size = New System.Drawing.Size(27, 316)
        Me.IsTimedLst.TabIndex = 35
        Me.IsTimedLst.Visible = False
        '
        'SortCB
        '
        Me.SortCB.AutoSize = True
        Me.SortCB.BackColor = System.Drawing.Color.Transparent
        Me.SortCB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.SortCB.Location = New System.Drawing.Point(295, 35)
        Me.SortCB.Name = "SortCB"
        Me.SortCB.Size = New System.Drawing.Size(61, 30)
        Me.SortCB.TabIndex = 55
        Me.SortCB.Text = "Sort by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Results"
        Me.SortCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SortCB.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TotRidr)
        Me.Panel4.Controls.Add(Me.L3)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(123, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(130, 47)
        Me.Panel4.TabIndex = 99
        '
        'TotRidr
        '
        Me.TotRidr.BackColor = System.Drawing.Color.Transparent
        Me.TotRidr.ForeColor = System.Drawing.Color.DimGray
        Me.TotRidr.Location = New System.Drawing.Point(12, 26)
        Me.TotRidr.Name = "TotRidr"
        Me.TotRidr.Size = New System.Drawing.Size(110, 15)
        Me.TotRidr.TabIndex = 102
        Me.TotRidr.Text = "Total Riders"
        Me.TotRidr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid3Timr
        '
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(373, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Enter"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EditWinners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(459, 431)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.SortCB)
        Me.Controls.Add(Me.IsTimedLst)
        Me.Controls.Add(Me.Grid_3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Desig)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DoneBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditWinners"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Horse Show Assistant  [Edit Winners]"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Grid_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DoneBut As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ClssLst As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Desig As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Grid_3 As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents IsTimedLst As System.Windows.Forms.ListBox
    Friend WithEvents SortCB As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TotRidr As System.Windows.Forms.Label
    Friend WithEvents Grid3Timr As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
