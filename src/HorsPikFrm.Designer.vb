<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HorsPikFrm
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PopUpHors_list = New System.Windows.Forms.ListBox
        Me.Timerfade = New System.Windows.Forms.Timer(Me.components)
        Me.SelLbl = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 119)
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        '
        'PopUpHors_list
        '
        Me.PopUpHors_list.BackColor = System.Drawing.Color.Green
        Me.PopUpHors_list.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PopUpHors_list.ForeColor = System.Drawing.Color.PaleGreen
        Me.PopUpHors_list.FormattingEnabled = True
        Me.PopUpHors_list.Location = New System.Drawing.Point(7, 38)
        Me.PopUpHors_list.Name = "PopUpHors_list"
        Me.PopUpHors_list.Size = New System.Drawing.Size(165, 67)
        Me.PopUpHors_list.TabIndex = 58
        '
        'Timerfade
        '
        Me.Timerfade.Interval = 25
        '
        'SelLbl
        '
        Me.SelLbl.BackColor = System.Drawing.Color.Transparent
        Me.SelLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelLbl.ForeColor = System.Drawing.Color.Gold
        Me.SelLbl.Location = New System.Drawing.Point(12, 12)
        Me.SelLbl.Name = "SelLbl"
        Me.SelLbl.Size = New System.Drawing.Size(154, 15)
        Me.SelLbl.TabIndex = 59
        Me.SelLbl.Text = "Select a horse"
        Me.SelLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HorsPikFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(178, 121)
        Me.ControlBox = False
        Me.Controls.Add(Me.SelLbl)
        Me.Controls.Add(Me.PopUpHors_list)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HorsPikFrm"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "[Quick Pick]"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PopUpHors_list As System.Windows.Forms.ListBox
    Friend WithEvents Timerfade As System.Windows.Forms.Timer
    Friend WithEvents SelLbl As System.Windows.Forms.Label
End Class
