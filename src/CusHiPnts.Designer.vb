<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CusHiPnts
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
        Me.DoneBut = New System.Windows.Forms.Button
        Me.Clear = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.L3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Chosen = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabDesc = New System.Windows.Forms.Label
        Me.SelAll = New System.Windows.Forms.Button
        Me.DescTxt = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoneBut
        '
        Me.DoneBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DoneBut.ForeColor = System.Drawing.Color.Black
        Me.DoneBut.Location = New System.Drawing.Point(422, 392)
        Me.DoneBut.Name = "DoneBut"
        Me.DoneBut.Size = New System.Drawing.Size(67, 23)
        Me.DoneBut.TabIndex = 1
        Me.DoneBut.Text = "Done"
        '
        'Clear
        '
        Me.Clear.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Clear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clear.ForeColor = System.Drawing.Color.Black
        Me.Clear.Location = New System.Drawing.Point(12, 392)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(56, 23)
        Me.Clear.TabIndex = 2
        Me.Clear.Text = "Clear All"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(210, 371)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(190, 46)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Some classes may be disabled," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Maroon) - The class has NOT " & _
            "Ended" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Gray) - The class is not in use"
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L3.Location = New System.Drawing.Point(9, 9)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(242, 22)
        Me.L3.TabIndex = 13
        Me.L3.Text = "Select all classes for the virtual division"
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Sienna
        Me.Panel1.Controls.Add(Me.Chosen)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(398, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(91, 25)
        Me.Panel1.TabIndex = 14
        '
        'Chosen
        '
        Me.Chosen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chosen.ForeColor = System.Drawing.Color.Khaki
        Me.Chosen.Location = New System.Drawing.Point(58, 5)
        Me.Chosen.Name = "Chosen"
        Me.Chosen.Size = New System.Drawing.Size(27, 16)
        Me.Chosen.TabIndex = 16
        Me.Chosen.Text = "??"
        Me.Chosen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Selected"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabDesc
        '
        Me.LabDesc.BackColor = System.Drawing.Color.LightGray
        Me.LabDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabDesc.ForeColor = System.Drawing.Color.Black
        Me.LabDesc.Location = New System.Drawing.Point(27, 297)
        Me.LabDesc.Name = "LabDesc"
        Me.LabDesc.Size = New System.Drawing.Size(456, 58)
        Me.LabDesc.TabIndex = 15
        Me.LabDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SelAll
        '
        Me.SelAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelAll.ForeColor = System.Drawing.Color.Black
        Me.SelAll.Location = New System.Drawing.Point(74, 392)
        Me.SelAll.Name = "SelAll"
        Me.SelAll.Size = New System.Drawing.Size(62, 23)
        Me.SelAll.TabIndex = 16
        Me.SelAll.Text = "Select All"
        '
        'DescTxt
        '
        Me.DescTxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DescTxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DescTxt.ForeColor = System.Drawing.Color.Black
        Me.DescTxt.Location = New System.Drawing.Point(142, 392)
        Me.DescTxt.Name = "DescTxt"
        Me.DescTxt.Size = New System.Drawing.Size(46, 23)
        Me.DescTxt.TabIndex = 17
        Me.DescTxt.Text = "Desc."
        '
        'CusHiPnts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(509, 428)
        Me.ControlBox = False
        Me.Controls.Add(Me.DescTxt)
        Me.Controls.Add(Me.SelAll)
        Me.Controls.Add(Me.LabDesc)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.DoneBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CusHiPnts"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "0"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoneBut As System.Windows.Forms.Button
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Chosen As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabDesc As System.Windows.Forms.Label
    Friend WithEvents SelAll As System.Windows.Forms.Button
    Friend WithEvents DescTxt As System.Windows.Forms.Button
End Class
