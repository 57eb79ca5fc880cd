<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegFrm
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
        Me.CanCom = New System.Windows.Forms.Button
        Me.OKcom = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RegKeyBx = New System.Windows.Forms.TextBox
        Me.RegNamBx = New System.Windows.Forms.TextBox
        Me.UnReg = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CanCom
        '
        Me.CanCom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanCom.BackColor = System.Drawing.Color.LightGray
        Me.CanCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanCom.ForeColor = System.Drawing.Color.Black
        Me.CanCom.Location = New System.Drawing.Point(421, 90)
        Me.CanCom.Name = "CanCom"
        Me.CanCom.Size = New System.Drawing.Size(67, 23)
        Me.CanCom.TabIndex = 3
        Me.CanCom.Text = "Cancel"
        Me.CanCom.UseVisualStyleBackColor = False
        '
        'OKcom
        '
        Me.OKcom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKcom.BackColor = System.Drawing.Color.LightGray
        Me.OKcom.Enabled = False
        Me.OKcom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKcom.ForeColor = System.Drawing.Color.Black
        Me.OKcom.Location = New System.Drawing.Point(348, 90)
        Me.OKcom.Name = "OKcom"
        Me.OKcom.Size = New System.Drawing.Size(67, 23)
        Me.OKcom.TabIndex = 2
        Me.OKcom.Text = "OK"
        Me.OKcom.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label3.Location = New System.Drawing.Point(11, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 19)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Register Key:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label2.Location = New System.Drawing.Point(3, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 19)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Register Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RegKeyBx
        '
        Me.RegKeyBx.AcceptsReturn = True
        Me.RegKeyBx.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.RegKeyBx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegKeyBx.ForeColor = System.Drawing.Color.Black
        Me.RegKeyBx.Location = New System.Drawing.Point(100, 52)
        Me.RegKeyBx.Name = "RegKeyBx"
        Me.RegKeyBx.Size = New System.Drawing.Size(388, 20)
        Me.RegKeyBx.TabIndex = 1
        '
        'RegNamBx
        '
        Me.RegNamBx.AcceptsReturn = True
        Me.RegNamBx.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.RegNamBx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegNamBx.ForeColor = System.Drawing.Color.Black
        Me.RegNamBx.Location = New System.Drawing.Point(100, 21)
        Me.RegNamBx.Name = "RegNamBx"
        Me.RegNamBx.Size = New System.Drawing.Size(327, 20)
        Me.RegNamBx.TabIndex = 0
        '
        'UnReg
        '
        Me.UnReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnReg.BackColor = System.Drawing.Color.LightGray
        Me.UnReg.Enabled = False
        Me.UnReg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnReg.ForeColor = System.Drawing.Color.Black
        Me.UnReg.Location = New System.Drawing.Point(10, 90)
        Me.UnReg.Name = "UnReg"
        Me.UnReg.Size = New System.Drawing.Size(67, 23)
        Me.UnReg.TabIndex = 5
        Me.UnReg.TabStop = False
        Me.UnReg.Text = "Unregister"
        Me.UnReg.UseVisualStyleBackColor = False
        '
        'RegFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(503, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.UnReg)
        Me.Controls.Add(Me.RegKeyBx)
        Me.Controls.Add(Me.RegNamBx)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CanCom)
        Me.Controls.Add(Me.OKcom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Register]"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CanCom As System.Windows.Forms.Button
    Friend WithEvents OKcom As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RegKeyBx As System.Windows.Forms.TextBox
    Friend WithEvents RegNamBx As System.Windows.Forms.TextBox
    Friend WithEvents UnReg As System.Windows.Forms.Button

End Class
