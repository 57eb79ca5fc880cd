<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayOutSht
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
        Me.OKbut = New System.Windows.Forms.Button()
        Me.CopBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SkpPP2 = New System.Windows.Forms.CheckBox()
        Me.L3 = New System.Windows.Forms.Label()
        Me.DoneBut = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LstPayLbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabDesc = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OKbut
        '
        Me.OKbut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKbut.BackColor = System.Drawing.Color.LightGray
        Me.OKbut.Enabled = False
        Me.OKbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKbut.ForeColor = System.Drawing.Color.Black
        Me.OKbut.Location = New System.Drawing.Point(341, 388)
        Me.OKbut.Name = "OKbut"
        Me.OKbut.Size = New System.Drawing.Size(67, 23)
        Me.OKbut.TabIndex = 31
        Me.OKbut.Text = "OK"
        Me.OKbut.UseVisualStyleBackColor = False
        '
        'CopBox2
        '
        Me.CopBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CopBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CopBox2.ForeColor = System.Drawing.Color.Black
        Me.CopBox2.Location = New System.Drawing.Point(60, 394)
        Me.CopBox2.Name = "CopBox2"
        Me.CopBox2.Size = New System.Drawing.Size(27, 20)
        Me.CopBox2.TabIndex = 29
        Me.CopBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(17, 396)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 15)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Copies"
        '
        'SkpPP2
        '
        Me.SkpPP2.AutoSize = True
        Me.SkpPP2.BackColor = System.Drawing.Color.Transparent
        Me.SkpPP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.SkpPP2.Location = New System.Drawing.Point(20, 368)
        Me.SkpPP2.Name = "SkpPP2"
        Me.SkpPP2.Size = New System.Drawing.Size(112, 17)
        Me.SkpPP2.TabIndex = 28
        Me.SkpPP2.Text = "Skip Print Preview"
        Me.SkpPP2.UseVisualStyleBackColor = False
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L3.Location = New System.Drawing.Point(9, 9)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(210, 22)
        Me.L3.TabIndex = 26
        Me.L3.Text = "Select a class for the Payout sheet"
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DoneBut
        '
        Me.DoneBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DoneBut.BackColor = System.Drawing.Color.LightGray
        Me.DoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DoneBut.ForeColor = System.Drawing.Color.Black
        Me.DoneBut.Location = New System.Drawing.Point(422, 388)
        Me.DoneBut.Name = "DoneBut"
        Me.DoneBut.Size = New System.Drawing.Size(67, 23)
        Me.DoneBut.TabIndex = 25
        Me.DoneBut.Text = "Cancel"
        Me.DoneBut.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(144, 372)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(191, 44)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Some classes may be disabled," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Dark Violet) - Not ended / " & _
            "no winners" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Gray) - The class is not in use"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LstPayLbl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(338, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(151, 25)
        Me.Panel1.TabIndex = 33
        '
        'LstPayLbl
        '
        Me.LstPayLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstPayLbl.ForeColor = System.Drawing.Color.Black
        Me.LstPayLbl.Location = New System.Drawing.Point(119, 4)
        Me.LstPayLbl.Name = "LstPayLbl"
        Me.LstPayLbl.Size = New System.Drawing.Size(27, 16)
        Me.LstPayLbl.TabIndex = 16
        Me.LstPayLbl.Text = "??"
        Me.LstPayLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Last payout selected was"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabDesc
        '
        Me.LabDesc.BackColor = System.Drawing.Color.LightGray
        Me.LabDesc.ForeColor = System.Drawing.Color.Black
        Me.LabDesc.Location = New System.Drawing.Point(26, 297)
        Me.LabDesc.Name = "LabDesc"
        Me.LabDesc.Size = New System.Drawing.Size(456, 58)
        Me.LabDesc.TabIndex = 34
        Me.LabDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PayOutSht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = Global.GARVEBEX.My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(509, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabDesc)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OKbut)
        Me.Controls.Add(Me.CopBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SkpPP2)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.DoneBut)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayOutSht"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Pay Out Sheet]"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OKbut As System.Windows.Forms.Button
    Friend WithEvents CopBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SkpPP2 As System.Windows.Forms.CheckBox
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents DoneBut As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LstPayLbl As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabDesc As System.Windows.Forms.Label
End Class
