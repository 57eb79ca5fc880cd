<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrgDataBELTADOR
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
        Me.OKBut = New System.Windows.Forms.Button
        Me.CanButt = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.OTxtNa = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.OTxtAd1 = New System.Windows.Forms.TextBox
        Me.OTxtAd2 = New System.Windows.Forms.TextBox
        Me.OTxtCt = New System.Windows.Forms.TextBox
        Me.OTxtSt = New System.Windows.Forms.TextBox
        Me.OTxtZp = New System.Windows.Forms.TextBox
        Me.OTxtPh = New System.Windows.Forms.TextBox
        Me.OTxtFx = New System.Windows.Forms.TextBox
        Me.OTxtEm = New System.Windows.Forms.TextBox
        Me.OTxtMf = New System.Windows.Forms.TextBox
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LogoPic = New System.Windows.Forms.PictureBox
        Me.SetLogo = New System.Windows.Forms.Button
        Me.LogoErrLbl = New System.Windows.Forms.Label
        Me.OpenLogoDlg = New System.Windows.Forms.OpenFileDialog
        Me.LogoChkBx = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RegDeclare = New System.Windows.Forms.Label
        Me.RegToVal = New System.Windows.Forms.Label
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OKBut
        '
        Me.OKBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBut.ForeColor = System.Drawing.Color.Black
        Me.OKBut.Location = New System.Drawing.Point(309, 394)
        Me.OKBut.Name = "OKBut"
        Me.OKBut.Size = New System.Drawing.Size(67, 23)
        Me.OKBut.TabIndex = 11
        Me.OKBut.Text = "OK"
        '
        'CanButt
        '
        Me.CanButt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanButt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanButt.ForeColor = System.Drawing.Color.Black
        Me.CanButt.Location = New System.Drawing.Point(394, 394)
        Me.CanButt.Name = "CanButt"
        Me.CanButt.Size = New System.Drawing.Size(67, 23)
        Me.CanButt.TabIndex = 12
        Me.CanButt.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 15)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Organization Name    (50 Chars)"
        '
        'OTxtNa
        '
        Me.OTxtNa.AcceptsReturn = True
        Me.OTxtNa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtNa.ForeColor = System.Drawing.Color.Black
        Me.OTxtNa.Location = New System.Drawing.Point(27, 28)
        Me.OTxtNa.Name = "OTxtNa"
        Me.OTxtNa.Size = New System.Drawing.Size(416, 20)
        Me.OTxtNa.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(174, 15)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Address 1   (40 Chars)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 15)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Address 2   (40 Chars)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 15)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "City   (30 Chars)"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(174, 15)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "State / Providence   (30 Chars)"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 214)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(174, 15)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Zip Code   (15 Chars)"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(174, 15)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Phone  (20 Chars)"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 15)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Fax  (20 Chars)"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(12, 337)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(174, 15)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Email  (40 Chars)"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 378)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(174, 15)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Membership Fee"
        '
        'OTxtAd1
        '
        Me.OTxtAd1.AcceptsReturn = True
        Me.OTxtAd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtAd1.ForeColor = System.Drawing.Color.Black
        Me.OTxtAd1.Location = New System.Drawing.Point(27, 68)
        Me.OTxtAd1.Name = "OTxtAd1"
        Me.OTxtAd1.Size = New System.Drawing.Size(416, 20)
        Me.OTxtAd1.TabIndex = 2
        '
        'OTxtAd2
        '
        Me.OTxtAd2.AcceptsReturn = True
        Me.OTxtAd2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtAd2.ForeColor = System.Drawing.Color.Black
        Me.OTxtAd2.Location = New System.Drawing.Point(27, 109)
        Me.OTxtAd2.Name = "OTxtAd2"
        Me.OTxtAd2.Size = New System.Drawing.Size(416, 20)
        Me.OTxtAd2.TabIndex = 3
        '
        'OTxtCt
        '
        Me.OTxtCt.AcceptsReturn = True
        Me.OTxtCt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtCt.ForeColor = System.Drawing.Color.Black
        Me.OTxtCt.Location = New System.Drawing.Point(27, 150)
        Me.OTxtCt.Name = "OTxtCt"
        Me.OTxtCt.Size = New System.Drawing.Size(182, 20)
        Me.OTxtCt.TabIndex = 4
        '
        'OTxtSt
        '
        Me.OTxtSt.AcceptsReturn = True
        Me.OTxtSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtSt.ForeColor = System.Drawing.Color.Black
        Me.OTxtSt.Location = New System.Drawing.Point(27, 191)
        Me.OTxtSt.Name = "OTxtSt"
        Me.OTxtSt.Size = New System.Drawing.Size(182, 20)
        Me.OTxtSt.TabIndex = 5
        '
        'OTxtZp
        '
        Me.OTxtZp.AcceptsReturn = True
        Me.OTxtZp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtZp.ForeColor = System.Drawing.Color.Black
        Me.OTxtZp.Location = New System.Drawing.Point(27, 232)
        Me.OTxtZp.Name = "OTxtZp"
        Me.OTxtZp.Size = New System.Drawing.Size(182, 20)
        Me.OTxtZp.TabIndex = 6
        '
        'OTxtPh
        '
        Me.OTxtPh.AcceptsReturn = True
        Me.OTxtPh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtPh.ForeColor = System.Drawing.Color.Black
        Me.OTxtPh.Location = New System.Drawing.Point(27, 273)
        Me.OTxtPh.Name = "OTxtPh"
        Me.OTxtPh.Size = New System.Drawing.Size(182, 20)
        Me.OTxtPh.TabIndex = 7
        '
        'OTxtFx
        '
        Me.OTxtFx.AcceptsReturn = True
        Me.OTxtFx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtFx.ForeColor = System.Drawing.Color.Black
        Me.OTxtFx.Location = New System.Drawing.Point(27, 314)
        Me.OTxtFx.Name = "OTxtFx"
        Me.OTxtFx.Size = New System.Drawing.Size(182, 20)
        Me.OTxtFx.TabIndex = 8
        '
        'OTxtEm
        '
        Me.OTxtEm.AcceptsReturn = True
        Me.OTxtEm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtEm.ForeColor = System.Drawing.Color.Black
        Me.OTxtEm.Location = New System.Drawing.Point(27, 355)
        Me.OTxtEm.Name = "OTxtEm"
        Me.OTxtEm.Size = New System.Drawing.Size(349, 20)
        Me.OTxtEm.TabIndex = 9
        '
        'OTxtMf
        '
        Me.OTxtMf.AcceptsReturn = True
        Me.OTxtMf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OTxtMf.ForeColor = System.Drawing.Color.Black
        Me.OTxtMf.Location = New System.Drawing.Point(27, 396)
        Me.OTxtMf.Name = "OTxtMf"
        Me.OTxtMf.Size = New System.Drawing.Size(96, 20)
        Me.OTxtMf.TabIndex = 10
        Me.OTxtMf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ErrorProvider4
        '
        Me.ErrorProvider4.ContainerControl = Me
        '
        'LogoPic
        '
        Me.LogoPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPic.Location = New System.Drawing.Point(273, 188)
        Me.LogoPic.Name = "LogoPic"
        Me.LogoPic.Size = New System.Drawing.Size(152, 114)
        Me.LogoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPic.TabIndex = 31
        Me.LogoPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LogoPic, "Logo that appears on reports")
        '
        'SetLogo
        '
        Me.SetLogo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SetLogo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetLogo.ForeColor = System.Drawing.Color.Black
        Me.SetLogo.Location = New System.Drawing.Point(273, 311)
        Me.SetLogo.Name = "SetLogo"
        Me.SetLogo.Size = New System.Drawing.Size(77, 23)
        Me.SetLogo.TabIndex = 32
        Me.SetLogo.Text = "Report Logo"
        Me.ToolTip1.SetToolTip(Me.SetLogo, "Browse for Logo picture")
        '
        'LogoErrLbl
        '
        Me.LogoErrLbl.ForeColor = System.Drawing.Color.Sienna
        Me.LogoErrLbl.Location = New System.Drawing.Point(287, 227)
        Me.LogoErrLbl.Name = "LogoErrLbl"
        Me.LogoErrLbl.Size = New System.Drawing.Size(127, 41)
        Me.LogoErrLbl.TabIndex = 33
        Me.LogoErrLbl.Text = "Logo file not found or corrupt"
        Me.LogoErrLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LogoErrLbl.Visible = False
        '
        'OpenLogoDlg
        '
        Me.OpenLogoDlg.FileName = "OpenLogoDlg"
        '
        'LogoChkBx
        '
        Me.LogoChkBx.AutoSize = True
        Me.LogoChkBx.ForeColor = System.Drawing.Color.Black
        Me.LogoChkBx.Location = New System.Drawing.Point(356, 315)
        Me.LogoChkBx.Name = "LogoChkBx"
        Me.LogoChkBx.Size = New System.Drawing.Size(72, 17)
        Me.LogoChkBx.TabIndex = 34
        Me.LogoChkBx.Text = "Use Logo"
        Me.ToolTip1.SetToolTip(Me.LogoChkBx, "Use logo on reports")
        Me.LogoChkBx.UseVisualStyleBackColor = True
        '
        'RegDeclare
        '
        Me.RegDeclare.BackColor = System.Drawing.Color.Transparent
        Me.RegDeclare.ForeColor = System.Drawing.Color.Maroon
        Me.RegDeclare.Location = New System.Drawing.Point(235, 138)
        Me.RegDeclare.Name = "RegDeclare"
        Me.RegDeclare.Size = New System.Drawing.Size(214, 15)
        Me.RegDeclare.TabIndex = 67
        Me.RegDeclare.Text = "Registered to:"
        Me.RegDeclare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegToVal
        '
        Me.RegToVal.BackColor = System.Drawing.Color.Transparent
        Me.RegToVal.ForeColor = System.Drawing.Color.Maroon
        Me.RegToVal.Location = New System.Drawing.Point(235, 155)
        Me.RegToVal.Name = "RegToVal"
        Me.RegToVal.Size = New System.Drawing.Size(214, 15)
        Me.RegToVal.TabIndex = 68
        Me.RegToVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OrgDataBELTADOR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(473, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.RegToVal)
        Me.Controls.Add(Me.RegDeclare)
        Me.Controls.Add(Me.LogoChkBx)
        Me.Controls.Add(Me.LogoErrLbl)
        Me.Controls.Add(Me.SetLogo)
        Me.Controls.Add(Me.LogoPic)
        Me.Controls.Add(Me.OTxtMf)
        Me.Controls.Add(Me.OTxtEm)
        Me.Controls.Add(Me.OTxtFx)
        Me.Controls.Add(Me.OTxtPh)
        Me.Controls.Add(Me.OTxtZp)
        Me.Controls.Add(Me.OTxtSt)
        Me.Controls.Add(Me.OTxtCt)
        Me.Controls.Add(Me.OTxtAd2)
        Me.Controls.Add(Me.OTxtAd1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.OTxtNa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CanButt)
        Me.Controls.Add(Me.OKBut)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OrgDataBELTADOR"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Organization Detail]"
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OKBut As System.Windows.Forms.Button
    Friend WithEvents CanButt As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OTxtNa As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents OTxtAd1 As System.Windows.Forms.TextBox
    Friend WithEvents OTxtAd2 As System.Windows.Forms.TextBox
    Friend WithEvents OTxtCt As System.Windows.Forms.TextBox
    Friend WithEvents OTxtSt As System.Windows.Forms.TextBox
    Friend WithEvents OTxtZp As System.Windows.Forms.TextBox
    Friend WithEvents OTxtPh As System.Windows.Forms.TextBox
    Friend WithEvents OTxtFx As System.Windows.Forms.TextBox
    Friend WithEvents OTxtEm As System.Windows.Forms.TextBox
    Friend WithEvents OTxtMf As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents LogoPic As System.Windows.Forms.PictureBox
    Friend WithEvents SetLogo As System.Windows.Forms.Button
    Friend WithEvents LogoErrLbl As System.Windows.Forms.Label
    Friend WithEvents OpenLogoDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LogoChkBx As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RegToVal As System.Windows.Forms.Label
    Friend WithEvents RegDeclare As System.Windows.Forms.Label
End Class
