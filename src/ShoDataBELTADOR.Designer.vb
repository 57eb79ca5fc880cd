<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShoDataBELTADOR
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ShoTxNam = New System.Windows.Forms.TextBox
        Me.ShoTxCty = New System.Windows.Forms.TextBox
        Me.ShoTxSta = New System.Windows.Forms.TextBox
        Me.ShoTxDat = New System.Windows.Forms.TextBox
        Me.ShoTxClss = New System.Windows.Forms.TextBox
        Me.ShoVerLbl = New System.Windows.Forms.Label
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Location = New System.Drawing.Point(25, 283)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(359, 283)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'ShoTxNam
        '
        Me.ShoTxNam.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ShoTxNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoTxNam.ForeColor = System.Drawing.Color.Black
        Me.ShoTxNam.Location = New System.Drawing.Point(39, 29)
        Me.ShoTxNam.Name = "ShoTxNam"
        Me.ShoTxNam.Size = New System.Drawing.Size(369, 22)
        Me.ShoTxNam.TabIndex = 26
        '
        'ShoTxCty
        '
        Me.ShoTxCty.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ShoTxCty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoTxCty.ForeColor = System.Drawing.Color.Black
        Me.ShoTxCty.Location = New System.Drawing.Point(39, 82)
        Me.ShoTxCty.Name = "ShoTxCty"
        Me.ShoTxCty.Size = New System.Drawing.Size(369, 22)
        Me.ShoTxCty.TabIndex = 27
        '
        'ShoTxSta
        '
        Me.ShoTxSta.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ShoTxSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoTxSta.ForeColor = System.Drawing.Color.Black
        Me.ShoTxSta.Location = New System.Drawing.Point(39, 135)
        Me.ShoTxSta.Name = "ShoTxSta"
        Me.ShoTxSta.Size = New System.Drawing.Size(369, 22)
        Me.ShoTxSta.TabIndex = 28
        '
        'ShoTxDat
        '
        Me.ShoTxDat.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ShoTxDat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoTxDat.ForeColor = System.Drawing.Color.Black
        Me.ShoTxDat.Location = New System.Drawing.Point(39, 188)
        Me.ShoTxDat.Name = "ShoTxDat"
        Me.ShoTxDat.Size = New System.Drawing.Size(179, 22)
        Me.ShoTxDat.TabIndex = 29
        '
        'ShoTxClss
        '
        Me.ShoTxClss.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.ShoTxClss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoTxClss.ForeColor = System.Drawing.Color.Black
        Me.ShoTxClss.Location = New System.Drawing.Point(39, 241)
        Me.ShoTxClss.Name = "ShoTxClss"
        Me.ShoTxClss.Size = New System.Drawing.Size(179, 22)
        Me.ShoTxClss.TabIndex = 30
        '
        'ShoVerLbl
        '
        Me.ShoVerLbl.ForeColor = System.Drawing.Color.Maroon
        Me.ShoVerLbl.Location = New System.Drawing.Point(100, 286)
        Me.ShoVerLbl.Name = "ShoVerLbl"
        Me.ShoVerLbl.Size = New System.Drawing.Size(250, 15)
        Me.ShoVerLbl.TabIndex = 32
        Me.ShoVerLbl.Text = "Version"
        Me.ShoVerLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(22, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(267, 15)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Total classes used in this show  (1-150)"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(22, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(267, 15)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Date of show"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(22, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(267, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "State / Providence   (30 Chars)"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "City   (30 Chars)"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(22, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(267, 15)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Name of show  (50 Chars)"
        '
        'ShoDataBELTADOR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(453, 313)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ShoVerLbl)
        Me.Controls.Add(Me.ShoTxClss)
        Me.Controls.Add(Me.ShoTxDat)
        Me.Controls.Add(Me.ShoTxSta)
        Me.Controls.Add(Me.ShoTxCty)
        Me.Controls.Add(Me.ShoTxNam)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ShoDataBELTADOR"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Horse Show Assistant  [Show Information]"
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ShoTxNam As System.Windows.Forms.TextBox
    Friend WithEvents ShoTxCty As System.Windows.Forms.TextBox
    Friend WithEvents ShoTxSta As System.Windows.Forms.TextBox
    Friend WithEvents ShoTxDat As System.Windows.Forms.TextBox
    Friend WithEvents ShoTxClss As System.Windows.Forms.TextBox
    Friend WithEvents ShoVerLbl As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
