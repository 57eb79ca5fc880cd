<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DelMem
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
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CanCom
        '
        Me.CanCom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanCom.BackColor = System.Drawing.Color.LightGray
        Me.CanCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanCom.ForeColor = System.Drawing.Color.Black
        Me.CanCom.Location = New System.Drawing.Point(307, 157)
        Me.CanCom.Name = "CanCom"
        Me.CanCom.Size = New System.Drawing.Size(67, 23)
        Me.CanCom.TabIndex = 15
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
        Me.OKcom.Location = New System.Drawing.Point(12, 155)
        Me.OKcom.Name = "OKcom"
        Me.OKcom.Size = New System.Drawing.Size(67, 23)
        Me.OKcom.TabIndex = 13
        Me.OKcom.Text = "OK"
        Me.OKcom.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label11.Location = New System.Drawing.Point(0, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(383, 19)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "press  ALT and click OK"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label10.Location = New System.Drawing.Point(0, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(383, 19)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "If you want to continue with deleting,"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(155, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 19)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "???????????"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(155, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 19)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "???????????"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(59, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 19)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Member Name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(51, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 19)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Member Number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(383, 34)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Delete This Member ?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DelMem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(386, 191)
        Me.ControlBox = False
        Me.Controls.Add(Me.CanCom)
        Me.Controls.Add(Me.OKcom)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DelMem"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Delete Member]"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CanCom As System.Windows.Forms.Button
    Friend WithEvents OKcom As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
