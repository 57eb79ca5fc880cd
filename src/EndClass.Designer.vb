<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EndClass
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
        Me.EndClss = New System.Windows.Forms.Button
        Me.CanBut = New System.Windows.Forms.Button
        Me.EndClssLst = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TimLab = New System.Windows.Forms.Label
        Me.clsdesc = New System.Windows.Forms.Label
        Me.clsnum = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.WinCntLb = New System.Windows.Forms.Label
        Me.ExhCntLb = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimeWarn = New System.Windows.Forms.Label
        Me.CurSchemNam = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TmrWhtBx4 = New System.Windows.Forms.Timer(Me.components)
        Me.WhtBox4 = New System.Windows.Forms.PictureBox
        Me.PreLog = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.WhtBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EndClss
        '
        Me.EndClss.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EndClss.Enabled = False
        Me.EndClss.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EndClss.ForeColor = System.Drawing.Color.Black
        Me.EndClss.Location = New System.Drawing.Point(215, 307)
        Me.EndClss.Name = "EndClss"
        Me.EndClss.Size = New System.Drawing.Size(89, 23)
        Me.EndClss.TabIndex = 0
        Me.EndClss.Text = "End This Class"
        '
        'CanBut
        '
        Me.CanBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.Location = New System.Drawing.Point(377, 307)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(67, 23)
        Me.CanBut.TabIndex = 1
        Me.CanBut.Text = "Cancel"
        '
        'EndClssLst
        '
        Me.EndClssLst.BackColor = System.Drawing.Color.OldLace
        Me.EndClssLst.ForeColor = System.Drawing.Color.Black
        Me.EndClssLst.FormattingEnabled = True
        Me.EndClssLst.Location = New System.Drawing.Point(10, 36)
        Me.EndClssLst.Name = "EndClssLst"
        Me.EndClssLst.Size = New System.Drawing.Size(57, 238)
        Me.EndClssLst.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.EndClssLst)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(77, 285)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Class"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TimLab)
        Me.Panel1.Controls.Add(Me.clsdesc)
        Me.Panel1.Controls.Add(Me.clsnum)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(108, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(344, 100)
        Me.Panel1.TabIndex = 4
        '
        'TimLab
        '
        Me.TimLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimLab.ForeColor = System.Drawing.Color.CadetBlue
        Me.TimLab.Location = New System.Drawing.Point(256, 15)
        Me.TimLab.Name = "TimLab"
        Me.TimLab.Size = New System.Drawing.Size(83, 19)
        Me.TimLab.TabIndex = 14
        Me.TimLab.Text = "Timed event"
        '
        'clsdesc
        '
        Me.clsdesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clsdesc.ForeColor = System.Drawing.Color.Black
        Me.clsdesc.Location = New System.Drawing.Point(10, 37)
        Me.clsdesc.Name = "clsdesc"
        Me.clsdesc.Size = New System.Drawing.Size(325, 53)
        Me.clsdesc.TabIndex = 8
        Me.clsdesc.Text = "Select"
        '
        'clsnum
        '
        Me.clsnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clsnum.ForeColor = System.Drawing.Color.Black
        Me.clsnum.Location = New System.Drawing.Point(71, 15)
        Me.clsnum.Name = "clsnum"
        Me.clsnum.Size = New System.Drawing.Size(47, 19)
        Me.clsnum.TabIndex = 7
        Me.clsnum.Text = "Select"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(36, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Class:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label3.Location = New System.Drawing.Point(105, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(347, 19)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Selecting 'End This Class' will end the class for this show.  "
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label4.Location = New System.Drawing.Point(105, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(347, 33)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Points and payouts will be calculated and added to the member's database."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(105, 204)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(347, 19)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "You cannot add or delete exhibitors after ending a class."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(208, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(244, 19)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = " If you want to end this class,"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(208, 281)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(244, 19)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = " Press  ALT and click 'End This Class'"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.WinCntLb)
        Me.Panel2.Controls.Add(Me.ExhCntLb)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(108, 230)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(86, 94)
        Me.Panel2.TabIndex = 9
        '
        'WinCntLb
        '
        Me.WinCntLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinCntLb.ForeColor = System.Drawing.Color.Black
        Me.WinCntLb.Location = New System.Drawing.Point(-1, 65)
        Me.WinCntLb.Name = "WinCntLb"
        Me.WinCntLb.Size = New System.Drawing.Size(82, 19)
        Me.WinCntLb.TabIndex = 10
        Me.WinCntLb.Text = "??"
        Me.WinCntLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExhCntLb
        '
        Me.ExhCntLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhCntLb.ForeColor = System.Drawing.Color.Black
        Me.ExhCntLb.Location = New System.Drawing.Point(-1, 25)
        Me.ExhCntLb.Name = "ExhCntLb"
        Me.ExhCntLb.Size = New System.Drawing.Size(82, 19)
        Me.ExhCntLb.TabIndex = 9
        Me.ExhCntLb.Text = "??"
        Me.ExhCntLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(3, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Place entered"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Entries"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TimeWarn
        '
        Me.TimeWarn.BackColor = System.Drawing.Color.LightGray
        Me.TimeWarn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeWarn.ForeColor = System.Drawing.Color.Blue
        Me.TimeWarn.Location = New System.Drawing.Point(208, 266)
        Me.TimeWarn.Name = "TimeWarn"
        Me.TimeWarn.Size = New System.Drawing.Size(244, 33)
        Me.TimeWarn.TabIndex = 13
        Me.TimeWarn.Text = "Some exhibitors need time entered"
        Me.TimeWarn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimeWarn.Visible = False
        '
        'CurSchemNam
        '
        Me.CurSchemNam.BackColor = System.Drawing.Color.Transparent
        Me.CurSchemNam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.CurSchemNam.Location = New System.Drawing.Point(147, 9)
        Me.CurSchemNam.Name = "CurSchemNam"
        Me.CurSchemNam.Size = New System.Drawing.Size(305, 15)
        Me.CurSchemNam.TabIndex = 70
        Me.CurSchemNam.Text = "CurSchemNam"
        Me.CurSchemNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(19, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 15)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "Current scheme filename:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TmrWhtBx4
        '
        Me.TmrWhtBx4.Interval = 50
        '
        'WhtBox4
        '
        Me.WhtBox4.Location = New System.Drawing.Point(419, 4)
        Me.WhtBox4.Name = "WhtBox4"
        Me.WhtBox4.Size = New System.Drawing.Size(33, 29)
        Me.WhtBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WhtBox4.TabIndex = 107
        Me.WhtBox4.TabStop = False
        Me.WhtBox4.Visible = False
        '
        'PreLog
        '
        Me.PreLog.BackColor = System.Drawing.Color.Transparent
        Me.PreLog.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.PreLog.Location = New System.Drawing.Point(238, 226)
        Me.PreLog.Name = "PreLog"
        Me.PreLog.Size = New System.Drawing.Size(170, 30)
        Me.PreLog.TabIndex = 108
        Me.PreLog.Text = "Preview log file before Ending"
        Me.PreLog.UseVisualStyleBackColor = False
        '
        'EndClass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(464, 342)
        Me.ControlBox = False
        Me.Controls.Add(Me.PreLog)
        Me.Controls.Add(Me.WhtBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CurSchemNam)
        Me.Controls.Add(Me.TimeWarn)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.EndClss)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EndClass"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Horse Show Assistant  [End Class]"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.WhtBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EndClss As System.Windows.Forms.Button
    Friend WithEvents CanBut As System.Windows.Forms.Button
    Friend WithEvents EndClssLst As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents clsdesc As System.Windows.Forms.Label
    Friend WithEvents clsnum As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WinCntLb As System.Windows.Forms.Label
    Friend WithEvents ExhCntLb As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimeWarn As System.Windows.Forms.Label
    Friend WithEvents TimLab As System.Windows.Forms.Label
    Friend WithEvents CurSchemNam As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TmrWhtBx4 As System.Windows.Forms.Timer
    Friend WithEvents WhtBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PreLog As System.Windows.Forms.CheckBox
End Class
