<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DelExh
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
        Me.OKcom = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Alllbl1 = New System.Windows.Forms.Label()
        Me.Alllbl2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CanCom = New System.Windows.Forms.Button()
        Me.SkpCanPP = New System.Windows.Forms.CheckBox()
        Me.ReprtChk = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OKcom
        '
        Me.OKcom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKcom.Enabled = False
        Me.OKcom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKcom.ForeColor = System.Drawing.Color.Black
        Me.OKcom.Location = New System.Drawing.Point(30, 304)
        Me.OKcom.Name = "OKcom"
        Me.OKcom.Size = New System.Drawing.Size(67, 23)
        Me.OKcom.TabIndex = 0
        Me.OKcom.Text = "OK"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.Location = New System.Drawing.Point(-2, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(383, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Delete This Entry ?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(62, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Exhibitor Number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(70, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 19)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Exhibitor Name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(70, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 19)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Class Entry:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(179, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 19)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "???????????"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label6.Location = New System.Drawing.Point(179, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "???????????"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label7.Location = New System.Drawing.Point(179, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 19)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "???????????"
        '
        'Alllbl1
        '
        Me.Alllbl1.BackColor = System.Drawing.Color.Transparent
        Me.Alllbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alllbl1.ForeColor = System.Drawing.Color.Red
        Me.Alllbl1.Location = New System.Drawing.Point(179, 75)
        Me.Alllbl1.Name = "Alllbl1"
        Me.Alllbl1.Size = New System.Drawing.Size(31, 19)
        Me.Alllbl1.TabIndex = 8
        Me.Alllbl1.Text = "All"
        Me.Alllbl1.Visible = False
        '
        'Alllbl2
        '
        Me.Alllbl2.BackColor = System.Drawing.Color.Transparent
        Me.Alllbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alllbl2.ForeColor = System.Drawing.Color.Red
        Me.Alllbl2.Location = New System.Drawing.Point(179, 94)
        Me.Alllbl2.Name = "Alllbl2"
        Me.Alllbl2.Size = New System.Drawing.Size(31, 19)
        Me.Alllbl2.TabIndex = 9
        Me.Alllbl2.Text = "All"
        Me.Alllbl2.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(-1, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(382, 19)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "If you want to continue with deleting,"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(-1, 262)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(382, 19)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "press  ALT and click OK"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CanCom
        '
        Me.CanCom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanCom.ForeColor = System.Drawing.Color.Black
        Me.CanCom.Location = New System.Drawing.Point(285, 304)
        Me.CanCom.Name = "CanCom"
        Me.CanCom.Size = New System.Drawing.Size(67, 23)
        Me.CanCom.TabIndex = 1
        Me.CanCom.Text = "Cancel"
        '
        'SkpCanPP
        '
        Me.SkpCanPP.AutoSize = True
        Me.SkpCanPP.BackColor = System.Drawing.Color.Transparent
        Me.SkpCanPP.ForeColor = System.Drawing.Color.Goldenrod
        Me.SkpCanPP.Location = New System.Drawing.Point(134, 316)
        Me.SkpCanPP.Name = "SkpCanPP"
        Me.SkpCanPP.Size = New System.Drawing.Size(112, 17)
        Me.SkpCanPP.TabIndex = 16
        Me.SkpCanPP.Text = "Skip Print Preview"
        Me.SkpCanPP.UseVisualStyleBackColor = False
        '
        'ReprtChk
        '
        Me.ReprtChk.BackColor = System.Drawing.Color.Transparent
        Me.ReprtChk.ForeColor = System.Drawing.Color.Goldenrod
        Me.ReprtChk.Location = New System.Drawing.Point(134, 294)
        Me.ReprtChk.Name = "ReprtChk"
        Me.ReprtChk.Size = New System.Drawing.Size(89, 19)
        Me.ReprtChk.TabIndex = 13
        Me.ReprtChk.Text = "Show Report"
        Me.ReprtChk.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(106, 117)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(159, 123)
        Me.Panel1.TabIndex = 17
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Option2)
        Me.GroupBox1.Controls.Add(Me.Option1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(148, 111)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.Location = New System.Drawing.Point(36, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 25)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Does not affect Ended classes."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option2
        '
        Me.Option2.ForeColor = System.Drawing.Color.Black
        Me.Option2.Location = New System.Drawing.Point(16, 42)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(128, 45)
        Me.Option2.TabIndex = 1
        Me.Option2.Text = "Delete all entries for this Exh. Number"
        Me.Option2.UseVisualStyleBackColor = True
        '
        'Option1
        '
        Me.Option1.Checked = True
        Me.Option1.ForeColor = System.Drawing.Color.Black
        Me.Option1.Location = New System.Drawing.Point(16, 19)
        Me.Option1.Name = "Option1"
        Me.Option1.Size = New System.Drawing.Size(128, 17)
        Me.Option1.TabIndex = 0
        Me.Option1.TabStop = True
        Me.Option1.Text = "Delete one entry"
        Me.Option1.UseVisualStyleBackColor = True
        '
        'DelExh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(380, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SkpCanPP)
        Me.Controls.Add(Me.ReprtChk)
        Me.Controls.Add(Me.CanCom)
        Me.Controls.Add(Me.OKcom)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Alllbl2)
        Me.Controls.Add(Me.Alllbl1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DelExh"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Horse Show Assistant  [Delete Entry]"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OKcom As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Alllbl1 As System.Windows.Forms.Label
    Friend WithEvents Alllbl2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CanCom As System.Windows.Forms.Button
    Friend WithEvents SkpCanPP As System.Windows.Forms.CheckBox
    Friend WithEvents ReprtChk As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Option2 As System.Windows.Forms.RadioButton
    Friend WithEvents Option1 As System.Windows.Forms.RadioButton
End Class
