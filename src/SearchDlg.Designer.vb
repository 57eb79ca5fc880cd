<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchDlg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchDlg))
        Me.OKcom = New System.Windows.Forms.Button
        Me.CanCom = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SrchTxt = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PicBox1 = New System.Windows.Forms.PictureBox
        Me.EmailChk = New System.Windows.Forms.CheckBox
        Me.MiscChk = New System.Windows.Forms.CheckBox
        Me.AmatChk = New System.Windows.Forms.CheckBox
        Me.OwnStaChk = New System.Windows.Forms.CheckBox
        Me.OwnNamChk = New System.Windows.Forms.CheckBox
        Me.ExhPhChk = New System.Windows.Forms.CheckBox
        Me.MemChk = New System.Windows.Forms.CheckBox
        Me.ClasChk = New System.Windows.Forms.CheckBox
        Me.RegChk = New System.Windows.Forms.CheckBox
        Me.HorNamChk = New System.Windows.Forms.CheckBox
        Me.ExhNumChk = New System.Windows.Forms.CheckBox
        Me.ExhNameChk = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OKcom
        '
        Me.OKcom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKcom.Enabled = False
        Me.OKcom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKcom.ForeColor = System.Drawing.Color.Black
        Me.OKcom.Location = New System.Drawing.Point(30, 288)
        Me.OKcom.Name = "OKcom"
        Me.OKcom.Size = New System.Drawing.Size(67, 23)
        Me.OKcom.TabIndex = 1
        Me.OKcom.Text = "OK"
        '
        'CanCom
        '
        Me.CanCom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanCom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanCom.ForeColor = System.Drawing.Color.Black
        Me.CanCom.Location = New System.Drawing.Point(203, 288)
        Me.CanCom.Name = "CanCom"
        Me.CanCom.Size = New System.Drawing.Size(67, 23)
        Me.CanCom.TabIndex = 2
        Me.CanCom.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(15, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 19)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Do not use wildcards    ' * '"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SrchTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(15, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(278, 89)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enter text for search"
        '
        'SrchTxt
        '
        Me.SrchTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchTxt.ForeColor = System.Drawing.Color.Black
        Me.SrchTxt.Location = New System.Drawing.Point(15, 30)
        Me.SrchTxt.Name = "SrchTxt"
        Me.SrchTxt.Size = New System.Drawing.Size(248, 22)
        Me.SrchTxt.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PicBox1)
        Me.GroupBox2.Controls.Add(Me.EmailChk)
        Me.GroupBox2.Controls.Add(Me.MiscChk)
        Me.GroupBox2.Controls.Add(Me.AmatChk)
        Me.GroupBox2.Controls.Add(Me.OwnStaChk)
        Me.GroupBox2.Controls.Add(Me.OwnNamChk)
        Me.GroupBox2.Controls.Add(Me.ExhPhChk)
        Me.GroupBox2.Controls.Add(Me.MemChk)
        Me.GroupBox2.Controls.Add(Me.ClasChk)
        Me.GroupBox2.Controls.Add(Me.RegChk)
        Me.GroupBox2.Controls.Add(Me.HorNamChk)
        Me.GroupBox2.Controls.Add(Me.ExhNumChk)
        Me.GroupBox2.Controls.Add(Me.ExhNameChk)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(19, 107)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(273, 166)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select the fields to search"
        '
        'PicBox1
        '
        Me.PicBox1.Image = CType(resources.GetObject("PicBox1.Image"), System.Drawing.Image)
        Me.PicBox1.Location = New System.Drawing.Point(91, 116)
        Me.PicBox1.Name = "PicBox1"
        Me.PicBox1.Size = New System.Drawing.Size(16, 16)
        Me.PicBox1.TabIndex = 21
        Me.PicBox1.TabStop = False
        Me.PicBox1.Visible = False
        '
        'EmailChk
        '
        Me.EmailChk.AutoSize = True
        Me.EmailChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailChk.ForeColor = System.Drawing.Color.Black
        Me.EmailChk.Location = New System.Drawing.Point(165, 139)
        Me.EmailChk.Name = "EmailChk"
        Me.EmailChk.Size = New System.Drawing.Size(51, 17)
        Me.EmailChk.TabIndex = 30
        Me.EmailChk.Text = "Email"
        Me.EmailChk.UseVisualStyleBackColor = True
        '
        'MiscChk
        '
        Me.MiscChk.AutoSize = True
        Me.MiscChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiscChk.ForeColor = System.Drawing.Color.Black
        Me.MiscChk.Location = New System.Drawing.Point(165, 116)
        Me.MiscChk.Name = "MiscChk"
        Me.MiscChk.Size = New System.Drawing.Size(62, 17)
        Me.MiscChk.TabIndex = 29
        Me.MiscChk.Text = "Misc ID"
        Me.MiscChk.UseVisualStyleBackColor = True
        '
        'AmatChk
        '
        Me.AmatChk.AutoSize = True
        Me.AmatChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmatChk.ForeColor = System.Drawing.Color.Black
        Me.AmatChk.Location = New System.Drawing.Point(165, 93)
        Me.AmatChk.Name = "AmatChk"
        Me.AmatChk.Size = New System.Drawing.Size(85, 17)
        Me.AmatChk.TabIndex = 28
        Me.AmatChk.Text = "Amateur No."
        Me.AmatChk.UseVisualStyleBackColor = True
        '
        'OwnStaChk
        '
        Me.OwnStaChk.AutoSize = True
        Me.OwnStaChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OwnStaChk.ForeColor = System.Drawing.Color.Black
        Me.OwnStaChk.Location = New System.Drawing.Point(165, 70)
        Me.OwnStaChk.Name = "OwnStaChk"
        Me.OwnStaChk.Size = New System.Drawing.Size(85, 17)
        Me.OwnStaChk.TabIndex = 27
        Me.OwnStaChk.Text = "Owner State"
        Me.OwnStaChk.UseVisualStyleBackColor = True
        '
        'OwnNamChk
        '
        Me.OwnNamChk.AutoSize = True
        Me.OwnNamChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OwnNamChk.ForeColor = System.Drawing.Color.Black
        Me.OwnNamChk.Location = New System.Drawing.Point(165, 47)
        Me.OwnNamChk.Name = "OwnNamChk"
        Me.OwnNamChk.Size = New System.Drawing.Size(88, 17)
        Me.OwnNamChk.TabIndex = 26
        Me.OwnNamChk.Text = "Owner Name"
        Me.OwnNamChk.UseVisualStyleBackColor = True
        '
        'ExhPhChk
        '
        Me.ExhPhChk.AutoSize = True
        Me.ExhPhChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhPhChk.ForeColor = System.Drawing.Color.Black
        Me.ExhPhChk.Location = New System.Drawing.Point(165, 24)
        Me.ExhPhChk.Name = "ExhPhChk"
        Me.ExhPhChk.Size = New System.Drawing.Size(100, 17)
        Me.ExhPhChk.TabIndex = 25
        Me.ExhPhChk.Text = "Exhibitor Phone"
        Me.ExhPhChk.UseVisualStyleBackColor = True
        '
        'MemChk
        '
        Me.MemChk.AutoSize = True
        Me.MemChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemChk.ForeColor = System.Drawing.Color.Black
        Me.MemChk.Location = New System.Drawing.Point(14, 139)
        Me.MemChk.Name = "MemChk"
        Me.MemChk.Size = New System.Drawing.Size(104, 17)
        Me.MemChk.TabIndex = 24
        Me.MemChk.Text = "Member Number"
        Me.MemChk.UseVisualStyleBackColor = True
        '
        'ClasChk
        '
        Me.ClasChk.AutoSize = True
        Me.ClasChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClasChk.ForeColor = System.Drawing.Color.Black
        Me.ClasChk.Location = New System.Drawing.Point(14, 116)
        Me.ClasChk.Name = "ClasChk"
        Me.ClasChk.Size = New System.Drawing.Size(71, 17)
        Me.ClasChk.TabIndex = 23
        Me.ClasChk.Text = "Class No."
        Me.ClasChk.UseVisualStyleBackColor = True
        '
        'RegChk
        '
        Me.RegChk.AutoSize = True
        Me.RegChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegChk.ForeColor = System.Drawing.Color.Black
        Me.RegChk.Location = New System.Drawing.Point(14, 93)
        Me.RegChk.Name = "RegChk"
        Me.RegChk.Size = New System.Drawing.Size(102, 17)
        Me.RegChk.TabIndex = 22
        Me.RegChk.Text = "Registration No."
        Me.RegChk.UseVisualStyleBackColor = True
        '
        'HorNamChk
        '
        Me.HorNamChk.AutoSize = True
        Me.HorNamChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorNamChk.ForeColor = System.Drawing.Color.Black
        Me.HorNamChk.Location = New System.Drawing.Point(14, 70)
        Me.HorNamChk.Name = "HorNamChk"
        Me.HorNamChk.Size = New System.Drawing.Size(85, 17)
        Me.HorNamChk.TabIndex = 21
        Me.HorNamChk.Text = "Horse Name"
        Me.HorNamChk.UseVisualStyleBackColor = True
        '
        'ExhNumChk
        '
        Me.ExhNumChk.AutoSize = True
        Me.ExhNumChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhNumChk.ForeColor = System.Drawing.Color.Black
        Me.ExhNumChk.Location = New System.Drawing.Point(14, 47)
        Me.ExhNumChk.Name = "ExhNumChk"
        Me.ExhNumChk.Size = New System.Drawing.Size(86, 17)
        Me.ExhNumChk.TabIndex = 20
        Me.ExhNumChk.Text = "Exhibitor No."
        Me.ExhNumChk.UseVisualStyleBackColor = True
        '
        'ExhNameChk
        '
        Me.ExhNameChk.AutoSize = True
        Me.ExhNameChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhNameChk.ForeColor = System.Drawing.Color.Black
        Me.ExhNameChk.Location = New System.Drawing.Point(14, 24)
        Me.ExhNameChk.Name = "ExhNameChk"
        Me.ExhNameChk.Size = New System.Drawing.Size(97, 17)
        Me.ExhNameChk.TabIndex = 19
        Me.ExhNameChk.Text = "Exhibitor Name"
        Me.ExhNameChk.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'SearchDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(308, 323)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CanCom)
        Me.Controls.Add(Me.OKcom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SearchDlg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Horse Show Assistant   [Simple Search]"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PicBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OKcom As System.Windows.Forms.Button
    Friend WithEvents CanCom As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SrchTxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EmailChk As System.Windows.Forms.CheckBox
    Friend WithEvents MiscChk As System.Windows.Forms.CheckBox
    Friend WithEvents AmatChk As System.Windows.Forms.CheckBox
    Friend WithEvents OwnStaChk As System.Windows.Forms.CheckBox
    Friend WithEvents OwnNamChk As System.Windows.Forms.CheckBox
    Friend WithEvents ExhPhChk As System.Windows.Forms.CheckBox
    Friend WithEvents MemChk As System.Windows.Forms.CheckBox
    Friend WithEvents ClasChk As System.Windows.Forms.CheckBox
    Friend WithEvents RegChk As System.Windows.Forms.CheckBox
    Friend WithEvents HorNamChk As System.Windows.Forms.CheckBox
    Friend WithEvents ExhNumChk As System.Windows.Forms.CheckBox
    Friend WithEvents ExhNameChk As System.Windows.Forms.CheckBox
    Friend WithEvents PicBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
