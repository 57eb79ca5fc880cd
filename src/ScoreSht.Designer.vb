<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScoreSht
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
        Me.L3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LstClsLbl = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SkpPP = New System.Windows.Forms.CheckBox
        Me.CopBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.OKbut = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabDesc = New System.Windows.Forms.Label
        Me.HidNamCB = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.DoneBut.TabIndex = 1
        Me.DoneBut.Text = "Done"
        Me.DoneBut.UseVisualStyleBackColor = False
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L3.Location = New System.Drawing.Point(9, 9)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(202, 22)
        Me.L3.TabIndex = 13
        Me.L3.Text = "Select a class for the Score sheet"
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.LstClsLbl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(314, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(175, 25)
        Me.Panel1.TabIndex = 14
        '
        'LstClsLbl
        '
        Me.LstClsLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstClsLbl.ForeColor = System.Drawing.Color.LightCyan
        Me.LstClsLbl.Location = New System.Drawing.Point(143, 4)
        Me.LstClsLbl.Name = "LstClsLbl"
        Me.LstClsLbl.Size = New System.Drawing.Size(27, 16)
        Me.LstClsLbl.TabIndex = 16
        Me.LstClsLbl.Text = "??"
        Me.LstClsLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightCyan
        Me.Label1.Location = New System.Drawing.Point(5, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Last score sheet selected was"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SkpPP
        '
        Me.SkpPP.AutoSize = True
        Me.SkpPP.BackColor = System.Drawing.Color.Transparent
        Me.SkpPP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.SkpPP.Location = New System.Drawing.Point(20, 368)
        Me.SkpPP.Name = "SkpPP"
        Me.SkpPP.Size = New System.Drawing.Size(112, 17)
        Me.SkpPP.TabIndex = 15
        Me.SkpPP.Text = "Skip Print Preview"
        Me.SkpPP.UseVisualStyleBackColor = False
        '
        'CopBox
        '
        Me.CopBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CopBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CopBox.ForeColor = System.Drawing.Color.Black
        Me.CopBox.Location = New System.Drawing.Point(60, 394)
        Me.CopBox.Name = "CopBox"
        Me.CopBox.Size = New System.Drawing.Size(27, 20)
        Me.CopBox.TabIndex = 21
        Me.CopBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(17, 396)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 15)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Copies"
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
        Me.OKbut.TabIndex = 23
        Me.OKbut.Text = "OK"
        Me.OKbut.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.LightCyan
        Me.Label10.Location = New System.Drawing.Point(154, 372)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(159, 44)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Some classes may be disabled," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(D" & _
            "ark Blue) - No exhibitors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Gr" & _
            "ay) - The class is not in use"
        '
        'LabDesc
        '
        Me.LabDesc.BackColor = System.Drawing.Color.LightGray
        Me.LabDesc.ForeColor = System.Drawing.Color.Black
        Me.LabDesc.Location = New System.Drawing.Point(26, 297)
        Me.LabDesc.Name = "LabDesc"
        Me.LabDesc.Size = New System.Drawing.Size(456, 58)
        Me.LabDesc.TabIndex = 35
        Me.LabDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HidNamCB
        '
        Me.HidNamCB.AutoSize = True
        Me.HidNamCB.BackColor = System.Drawing.Color.Transparent
        Me.HidNamCB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.HidNamCB.Location = New System.Drawing.Point(378, 365)
        Me.HidNamCB.Name = "HidNamCB"
        Me.HidNamCB.Size = New System.Drawing.Size(82, 17)
        Me.HidNamCB.TabIndex = 36
        Me.HidNamCB.Text = "Hide names"
        Me.HidNamCB.UseVisualStyleBackColor = False
        '
        'ScoreSht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = Global.GARVEBEX.My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(509, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.HidNamCB)
        Me.Controls.Add(Me.LabDesc)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OKbut)
        Me.Controls.Add(Me.CopBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SkpPP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.DoneBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ScoreSht"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Horse Show Assistant  [Score Sheet]"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DoneBut As System.Windows.Forms.Button
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LstClsLbl As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SkpPP As System.Windows.Forms.CheckBox
    Friend WithEvents CopBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OKbut As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabDesc As System.Windows.Forms.Label
    Friend WithEvents HidNamCB As System.Windows.Forms.CheckBox
End Class
