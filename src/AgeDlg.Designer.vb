<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgeDlg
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
        Me.OkBut = New System.Windows.Forms.Button
        Me.CanBut = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'OkBut
        '
        Me.OkBut.BackColor = System.Drawing.Color.LightGray
        Me.OkBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBut.ForeColor = System.Drawing.Color.Black
        Me.OkBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OkBut.Location = New System.Drawing.Point(30, 124)
        Me.OkBut.Name = "OkBut"
        Me.OkBut.Size = New System.Drawing.Size(58, 22)
        Me.OkBut.TabIndex = 2
        Me.OkBut.Text = "&OK"
        Me.OkBut.UseVisualStyleBackColor = False
        '
        'CanBut
        '
        Me.CanBut.BackColor = System.Drawing.Color.LightGray
        Me.CanBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CanBut.Location = New System.Drawing.Point(112, 124)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(58, 22)
        Me.CanBut.TabIndex = 3
        Me.CanBut.Text = "&Cancel"
        Me.CanBut.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label5.Location = New System.Drawing.Point(20, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Enter Age Span"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.Location = New System.Drawing.Point(54, 36)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(92, 20)
        Me.Text1.TabIndex = 0
        Me.Text1.Text = "1"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(54, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.ForeColor = System.Drawing.Color.Black
        Me.Text2.Location = New System.Drawing.Point(54, 81)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(92, 20)
        Me.Text2.TabIndex = 1
        Me.Text2.Text = "100"
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AgeDlg
        '
        Me.AcceptButton = Me.OkBut
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.CanBut
        Me.ClientSize = New System.Drawing.Size(200, 162)
        Me.ControlBox = False
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.OkBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AgeDlg"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Member High Points]"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OkBut As System.Windows.Forms.Button
    Friend WithEvents CanBut As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
End Class
