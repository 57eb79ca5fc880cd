<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MosRsltDlg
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
        Me.OKbut = New System.Windows.Forms.Button
        Me.L3 = New System.Windows.Forms.Label
        Me.DoneBut = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabDesc = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'OKbut
        '
        Me.OKbut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKbut.BackColor = System.Drawing.Color.LightGray
        Me.OKbut.Enabled = False
        Me.OKbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKbut.ForeColor = System.Drawing.Color.Black
        Me.OKbut.Location = New System.Drawing.Point(341, 388)
        Me.OKbut.Name = "OKbut"
        Me.OKbut.Size = New System.Drawing.Size(67, 23)
        Me.OKbut.TabIndex = 31
        Me.OKbut.Text = "OK"
        Me.OKbut.UseVisualStyleBackColor = False
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L3.Location = New System.Drawing.Point(9, 9)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(278, 22)
        Me.L3.TabIndex = 26
        Me.L3.Text = "Select a class for the MOS Class Result report"
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DoneBut
        '
        Me.DoneBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DoneBut.BackColor = System.Drawing.Color.LightGray
        Me.DoneBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DoneBut.ForeColor = System.Drawing.Color.Black
        Me.DoneBut.Location = New System.Drawing.Point(422, 388)
        Me.DoneBut.Name = "DoneBut"
        Me.DoneBut.Size = New System.Drawing.Size(67, 23)
        Me.DoneBut.TabIndex = 25
        Me.DoneBut.Text = "Cancel"
        Me.DoneBut.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(26, 367)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(191, 44)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Some classes may be disabled," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Teal) - Not ended / no winners" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Gray) - The class is not in use"
        '
        'LabDesc
        '
        Me.LabDesc.BackColor = System.Drawing.Color.LightGray
        Me.LabDesc.ForeColor = System.Drawing.Color.Black
        Me.LabDesc.Location = New System.Drawing.Point(26, 297)
        Me.LabDesc.Name = "LabDesc"
        Me.LabDesc.Size = New System.Drawing.Size(456, 58)
        Me.LabDesc.TabIndex = 34
        Me.LabDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MosRsltDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = My.Resources.Resources.DlgBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(509, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabDesc)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OKbut)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.DoneBut)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MosRsltDlg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [MOS Class Result]"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OKbut As System.Windows.Forms.Button
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents DoneBut As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabDesc As System.Windows.Forms.Label
End Class
