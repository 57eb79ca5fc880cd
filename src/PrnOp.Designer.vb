<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrnOp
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
        Me.CanBut = New System.Windows.Forms.Button
        Me.OkBut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SelNam = New System.Windows.Forms.ListBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TitShet = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Opt14 = New System.Windows.Forms.RadioButton
        Me.Opt17 = New System.Windows.Forms.RadioButton
        Me.Opt16 = New System.Windows.Forms.RadioButton
        Me.Opt9 = New System.Windows.Forms.RadioButton
        Me.Opt13 = New System.Windows.Forms.RadioButton
        Me.Opt12 = New System.Windows.Forms.RadioButton
        Me.Opt8 = New System.Windows.Forms.RadioButton
        Me.Opt11 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.ChkMem = New System.Windows.Forms.CheckBox
        Me.Opt7 = New System.Windows.Forms.RadioButton
        Me.Opt6 = New System.Windows.Forms.RadioButton
        Me.Opt5 = New System.Windows.Forms.RadioButton
        Me.Opt4 = New System.Windows.Forms.RadioButton
        Me.Opt3 = New System.Windows.Forms.RadioButton
        Me.Opt2 = New System.Windows.Forms.RadioButton
        Me.Opt1 = New System.Windows.Forms.RadioButton
        Me.SelNumBox = New System.Windows.Forms.ComboBox
        Me.ShadRows = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CanBut
        '
        Me.CanBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.Location = New System.Drawing.Point(411, 394)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(67, 23)
        Me.CanBut.TabIndex = 4
        Me.CanBut.Text = "Cancel"
        '
        'OkBut
        '
        Me.OkBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OkBut.Enabled = False
        Me.OkBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBut.ForeColor = System.Drawing.Color.Black
        Me.OkBut.Location = New System.Drawing.Point(327, 394)
        Me.OkBut.Name = "OkBut"
        Me.OkBut.Size = New System.Drawing.Size(67, 23)
        Me.OkBut.TabIndex = 3
        Me.OkBut.Text = "OK"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(177, 21)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Blank"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(205, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 15)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "Exh. No. / Member"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(324, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 15)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Exhibitor Name"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SelNam
        '
        Me.SelNam.BackColor = System.Drawing.Color.DarkGray
        Me.SelNam.Enabled = False
        Me.SelNam.FormattingEnabled = True
        Me.SelNam.Location = New System.Drawing.Point(327, 34)
        Me.SelNam.Name = "SelNam"
        Me.SelNam.Size = New System.Drawing.Size(153, 108)
        Me.SelNam.Sorted = True
        Me.SelNam.TabIndex = 64
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.Location = New System.Drawing.Point(356, 55)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(92, 20)
        Me.Text1.TabIndex = 65
        Me.Text1.Text = "0"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Text1.Visible = False
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.ForeColor = System.Drawing.Color.Black
        Me.Text2.Location = New System.Drawing.Point(356, 98)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(92, 20)
        Me.Text2.TabIndex = 66
        Me.Text2.Text = "100"
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Text2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(356, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "To"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Visible = False
        '
        'TitShet
        '
        Me.TitShet.BackColor = System.Drawing.Color.Transparent
        Me.TitShet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.TitShet.Location = New System.Drawing.Point(357, 161)
        Me.TitShet.Name = "TitShet"
        Me.TitShet.Size = New System.Drawing.Size(99, 30)
        Me.TitShet.TabIndex = 68
        Me.TitShet.Text = "Print title sheet with report"
        Me.TitShet.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(312, 359)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(171, 21)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Not All Classes Are Ended !"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Opt14)
        Me.Panel1.Controls.Add(Me.Opt17)
        Me.Panel1.Controls.Add(Me.Opt16)
        Me.Panel1.Controls.Add(Me.Opt9)
        Me.Panel1.Controls.Add(Me.Opt13)
        Me.Panel1.Controls.Add(Me.Opt12)
        Me.Panel1.Controls.Add(Me.Opt8)
        Me.Panel1.Controls.Add(Me.Opt11)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ChkMem)
        Me.Panel1.Controls.Add(Me.Opt7)
        Me.Panel1.Controls.Add(Me.Opt6)
        Me.Panel1.Controls.Add(Me.Opt5)
        Me.Panel1.Controls.Add(Me.Opt4)
        Me.Panel1.Controls.Add(Me.Opt3)
        Me.Panel1.Controls.Add(Me.Opt2)
        Me.Panel1.Controls.Add(Me.Opt1)
        Me.Panel1.Location = New System.Drawing.Point(8, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(181, 390)
        Me.Panel1.TabIndex = 70
        '
        'Opt14
        '
        Me.Opt14.ForeColor = System.Drawing.Color.Black
        Me.Opt14.Location = New System.Drawing.Point(14, 358)
        Me.Opt14.Name = "Opt14"
        Me.Opt14.Size = New System.Drawing.Size(153, 17)
        Me.Opt14.TabIndex = 85
        Me.Opt14.Text = "MOS Class Result Report"
        Me.Opt14.UseVisualStyleBackColor = True
        '
        'Opt17
        '
        Me.Opt17.ForeColor = System.Drawing.Color.Black
        Me.Opt17.Location = New System.Drawing.Point(14, 128)
        Me.Opt17.Name = "Opt17"
        Me.Opt17.Size = New System.Drawing.Size(128, 17)
        Me.Opt17.TabIndex = 74
        Me.Opt17.Text = "Member High Points"
        Me.Opt17.UseVisualStyleBackColor = True
        '
        'Opt16
        '
        Me.Opt16.ForeColor = System.Drawing.Color.Black
        Me.Opt16.Location = New System.Drawing.Point(14, 335)
        Me.Opt16.Name = "Opt16"
        Me.Opt16.Size = New System.Drawing.Size(153, 17)
        Me.Opt16.TabIndex = 84
        Me.Opt16.Text = "Custom High Points Report"
        Me.Opt16.UseVisualStyleBackColor = True
        '
        'Opt9
        '
        Me.Opt9.ForeColor = System.Drawing.Color.Black
        Me.Opt9.Location = New System.Drawing.Point(14, 312)
        Me.Opt9.Name = "Opt9"
        Me.Opt9.Size = New System.Drawing.Size(135, 17)
        Me.Opt9.TabIndex = 83
        Me.Opt9.Text = "Class Payout Report"
        Me.Opt9.UseVisualStyleBackColor = True
        '
        'Opt13
        '
        Me.Opt13.ForeColor = System.Drawing.Color.Black
        Me.Opt13.Location = New System.Drawing.Point(14, 289)
        Me.Opt13.Name = "Opt13"
        Me.Opt13.Size = New System.Drawing.Size(135, 17)
        Me.Opt13.TabIndex = 82
        Me.Opt13.Text = "Cancelled Class Report"
        Me.Opt13.UseVisualStyleBackColor = True
        '
        'Opt12
        '
        Me.Opt12.ForeColor = System.Drawing.Color.Black
        Me.Opt12.Location = New System.Drawing.Point(14, 266)
        Me.Opt12.Name = "Opt12"
        Me.Opt12.Size = New System.Drawing.Size(135, 17)
        Me.Opt12.TabIndex = 81
        Me.Opt12.Text = "Division Points Report"
        Me.Opt12.UseVisualStyleBackColor = True
        '
        'Opt8
        '
        Me.Opt8.ForeColor = System.Drawing.Color.Black
        Me.Opt8.Location = New System.Drawing.Point(14, 220)
        Me.Opt8.Name = "Opt8"
        Me.Opt8.Size = New System.Drawing.Size(128, 17)
        Me.Opt8.TabIndex = 79
        Me.Opt8.Text = "Grounds Fees Report"
        Me.Opt8.UseVisualStyleBackColor = True
        '
        'Opt11
        '
        Me.Opt11.ForeColor = System.Drawing.Color.Black
        Me.Opt11.Location = New System.Drawing.Point(14, 243)
        Me.Opt11.Name = "Opt11"
        Me.Opt11.Size = New System.Drawing.Size(128, 17)
        Me.Opt11.TabIndex = 80
        Me.Opt11.Text = "Division Callout"
        Me.Opt11.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 15)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Type of Report"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ChkMem
        '
        Me.ChkMem.Enabled = False
        Me.ChkMem.ForeColor = System.Drawing.Color.Black
        Me.ChkMem.Location = New System.Drawing.Point(105, 194)
        Me.ChkMem.Name = "ChkMem"
        Me.ChkMem.Size = New System.Drawing.Size(69, 30)
        Me.ChkMem.TabIndex = 78
        Me.ChkMem.Text = "Members Only"
        Me.ChkMem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkMem.UseVisualStyleBackColor = True
        '
        'Opt7
        '
        Me.Opt7.ForeColor = System.Drawing.Color.Black
        Me.Opt7.Location = New System.Drawing.Point(14, 197)
        Me.Opt7.Name = "Opt7"
        Me.Opt7.Size = New System.Drawing.Size(128, 17)
        Me.Opt7.TabIndex = 77
        Me.Opt7.Text = "Show Callout"
        Me.Opt7.UseVisualStyleBackColor = True
        '
        'Opt6
        '
        Me.Opt6.ForeColor = System.Drawing.Color.Black
        Me.Opt6.Location = New System.Drawing.Point(14, 174)
        Me.Opt6.Name = "Opt6"
        Me.Opt6.Size = New System.Drawing.Size(128, 17)
        Me.Opt6.TabIndex = 76
        Me.Opt6.Text = "Member Age Group"
        Me.Opt6.UseVisualStyleBackColor = True
        '
        'Opt5
        '
        Me.Opt5.ForeColor = System.Drawing.Color.Black
        Me.Opt5.Location = New System.Drawing.Point(14, 151)
        Me.Opt5.Name = "Opt5"
        Me.Opt5.Size = New System.Drawing.Size(128, 17)
        Me.Opt5.TabIndex = 75
        Me.Opt5.Text = "Member Profile"
        Me.Opt5.UseVisualStyleBackColor = True
        '
        'Opt4
        '
        Me.Opt4.ForeColor = System.Drawing.Color.Black
        Me.Opt4.Location = New System.Drawing.Point(14, 105)
        Me.Opt4.Name = "Opt4"
        Me.Opt4.Size = New System.Drawing.Size(128, 17)
        Me.Opt4.TabIndex = 73
        Me.Opt4.Text = "Member Roster"
        Me.Opt4.UseVisualStyleBackColor = True
        '
        'Opt3
        '
        Me.Opt3.ForeColor = System.Drawing.Color.Black
        Me.Opt3.Location = New System.Drawing.Point(14, 82)
        Me.Opt3.Name = "Opt3"
        Me.Opt3.Size = New System.Drawing.Size(128, 17)
        Me.Opt3.TabIndex = 72
        Me.Opt3.Text = "Exhibitor Report"
        Me.Opt3.UseVisualStyleBackColor = True
        '
        'Opt2
        '
        Me.Opt2.ForeColor = System.Drawing.Color.Black
        Me.Opt2.Location = New System.Drawing.Point(14, 59)
        Me.Opt2.Name = "Opt2"
        Me.Opt2.Size = New System.Drawing.Size(128, 17)
        Me.Opt2.TabIndex = 71
        Me.Opt2.Text = "Class List Report"
        Me.Opt2.UseVisualStyleBackColor = True
        '
        'Opt1
        '
        Me.Opt1.ForeColor = System.Drawing.Color.Black
        Me.Opt1.Location = New System.Drawing.Point(14, 36)
        Me.Opt1.Name = "Opt1"
        Me.Opt1.Size = New System.Drawing.Size(128, 17)
        Me.Opt1.TabIndex = 70
        Me.Opt1.Text = "End of Show Report"
        Me.Opt1.UseVisualStyleBackColor = True
        '
        'SelNumBox
        '
        Me.SelNumBox.BackColor = System.Drawing.Color.DarkGray
        Me.SelNumBox.DropDownHeight = 200
        Me.SelNumBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SelNumBox.ForeColor = System.Drawing.Color.Black
        Me.SelNumBox.FormattingEnabled = True
        Me.SelNumBox.IntegralHeight = False
        Me.SelNumBox.Location = New System.Drawing.Point(208, 35)
        Me.SelNumBox.Name = "SelNumBox"
        Me.SelNumBox.Size = New System.Drawing.Size(84, 382)
        Me.SelNumBox.TabIndex = 71
        '
        'ShadRows
        '
        Me.ShadRows.BackColor = System.Drawing.Color.Transparent
        Me.ShadRows.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ShadRows.Location = New System.Drawing.Point(357, 202)
        Me.ShadRows.Name = "ShadRows"
        Me.ShadRows.Size = New System.Drawing.Size(101, 30)
        Me.ShadRows.TabIndex = 73
        Me.ShadRows.Text = "Shade alternate rows on reports"
        Me.ShadRows.UseVisualStyleBackColor = False
        '
        'PrnOp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(490, 435)
        Me.ControlBox = False
        Me.Controls.Add(Me.ShadRows)
        Me.Controls.Add(Me.SelNumBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TitShet)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.SelNam)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.OkBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrnOp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Reports]"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CanBut As System.Windows.Forms.Button
    Friend WithEvents OkBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SelNam As System.Windows.Forms.ListBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TitShet As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkMem As System.Windows.Forms.CheckBox
    Friend WithEvents Opt7 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt6 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt5 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt4 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt3 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt2 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt1 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt11 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt8 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt12 As System.Windows.Forms.RadioButton
    Friend WithEvents SelNumBox As System.Windows.Forms.ComboBox
    Friend WithEvents Opt13 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt9 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt16 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt17 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt14 As System.Windows.Forms.RadioButton
    Friend WithEvents ShadRows As System.Windows.Forms.CheckBox
End Class
