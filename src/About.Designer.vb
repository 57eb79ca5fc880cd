<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.Xit = New System.Windows.Forms.Button
        Me.CurHSAverLbl = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.URLlabel = New System.Windows.Forms.Label
        Me.RegToVal = New System.Windows.Forms.Label
        Me.RegDeclare = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Xit
        '
        Me.Xit.BackColor = System.Drawing.Color.LightGray
        Me.Xit.Location = New System.Drawing.Point(266, 372)
        Me.Xit.Name = "Xit"
        Me.Xit.Size = New System.Drawing.Size(25, 22)
        Me.Xit.TabIndex = 0
        Me.Xit.Text = "X"
        Me.Xit.UseVisualStyleBackColor = False
        '
        'CurHSAverLbl
        '
        Me.CurHSAverLbl.BackColor = System.Drawing.Color.Transparent
        Me.CurHSAverLbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurHSAverLbl.ForeColor = System.Drawing.Color.Turquoise
        Me.CurHSAverLbl.Location = New System.Drawing.Point(12, 263)
        Me.CurHSAverLbl.Name = "CurHSAverLbl"
        Me.CurHSAverLbl.Size = New System.Drawing.Size(255, 17)
        Me.CurHSAverLbl.TabIndex = 1
        Me.CurHSAverLbl.Text = "Blank"
        Me.CurHSAverLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumOrchid
        Me.Label2.Location = New System.Drawing.Point(12, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(255, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Copyright   © 2010         ObteLio Software"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Plum
        Me.Label3.Location = New System.Drawing.Point(1, 302)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(291, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Quick and easy data entry for horse shows"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'URLlabel
        '
        Me.URLlabel.BackColor = System.Drawing.Color.Transparent
        Me.URLlabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.URLlabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.URLlabel.ForeColor = System.Drawing.Color.Turquoise
        Me.URLlabel.Location = New System.Drawing.Point(110, 372)
        Me.URLlabel.Name = "URLlabel"
        Me.URLlabel.Size = New System.Drawing.Size(71, 17)
        Me.URLlabel.TabIndex = 4
        Me.URLlabel.Text = "ObteLio.com"
        Me.URLlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegToVal
        '
        Me.RegToVal.BackColor = System.Drawing.Color.Transparent
        Me.RegToVal.ForeColor = System.Drawing.Color.MistyRose
        Me.RegToVal.Location = New System.Drawing.Point(39, 347)
        Me.RegToVal.Name = "RegToVal"
        Me.RegToVal.Size = New System.Drawing.Size(214, 15)
        Me.RegToVal.TabIndex = 70
        Me.RegToVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegDeclare
        '
        Me.RegDeclare.BackColor = System.Drawing.Color.Transparent
        Me.RegDeclare.ForeColor = System.Drawing.Color.MistyRose
        Me.RegDeclare.Location = New System.Drawing.Point(39, 330)
        Me.RegDeclare.Name = "RegDeclare"
        Me.RegDeclare.Size = New System.Drawing.Size(214, 15)
        Me.RegDeclare.TabIndex = 69
        Me.RegDeclare.Text = "Registered to:"
        Me.RegDeclare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(292, 397)
        Me.ControlBox = False
        Me.Controls.Add(Me.RegToVal)
        Me.Controls.Add(Me.RegDeclare)
        Me.Controls.Add(Me.URLlabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CurHSAverLbl)
        Me.Controls.Add(Me.Xit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Xit As System.Windows.Forms.Button
    Friend WithEvents CurHSAverLbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents URLlabel As System.Windows.Forms.Label
    Friend WithEvents RegToVal As System.Windows.Forms.Label
    Friend WithEvents RegDeclare As System.Windows.Forms.Label
End Class
