<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResetFrm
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CanCom = New System.Windows.Forms.Button
        Me.OKcom = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 34)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Reset Membership"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(295, 19)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "press  ALT and click OK"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(295, 19)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "If you want to continue with reset,"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CanCom
        '
        Me.CanCom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanCom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanCom.ForeColor = System.Drawing.Color.Black
        Me.CanCom.Location = New System.Drawing.Point(218, 196)
        Me.CanCom.Name = "CanCom"
        Me.CanCom.Size = New System.Drawing.Size(67, 23)
        Me.CanCom.TabIndex = 30
        Me.CanCom.Text = "Cancel"
        '
        'OKcom
        '
        Me.OKcom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKcom.Enabled = False
        Me.OKcom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKcom.ForeColor = System.Drawing.Color.Black
        Me.OKcom.Location = New System.Drawing.Point(12, 196)
        Me.OKcom.Name = "OKcom"
        Me.OKcom.Size = New System.Drawing.Size(67, 23)
        Me.OKcom.TabIndex = 29
        Me.OKcom.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Check3)
        Me.GroupBox1.Controls.Add(Me.Check2)
        Me.GroupBox1.Controls.Add(Me.Check1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(70, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 97)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "What to reset"
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.ForeColor = System.Drawing.Color.Black
        Me.Check3.Location = New System.Drawing.Point(18, 67)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(127, 17)
        Me.Check3.TabIndex = 2
        Me.Check3.Text = "Reset fees + balance"
        Me.Check3.UseVisualStyleBackColor = True
        '
        'Check2
        '
        Me.Check2.AutoSize = True
        Me.Check2.ForeColor = System.Drawing.Color.Black
        Me.Check2.Location = New System.Drawing.Point(18, 44)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(77, 17)
        Me.Check2.TabIndex = 1
        Me.Check2.Text = "Reset fees"
        Me.Check2.UseVisualStyleBackColor = True
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.ForeColor = System.Drawing.Color.Black
        Me.Check1.Location = New System.Drawing.Point(18, 21)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(120, 17)
        Me.Check1.TabIndex = 0
        Me.Check1.Text = "Reset points to zero"
        Me.Check1.UseVisualStyleBackColor = True
        '
        'ResetFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(297, 231)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CanCom)
        Me.Controls.Add(Me.OKcom)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResetFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Reset Membership]"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CanCom As System.Windows.Forms.Button
    Friend WithEvents OKcom As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check3 As System.Windows.Forms.CheckBox
End Class
