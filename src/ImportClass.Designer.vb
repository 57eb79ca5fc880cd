<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportClass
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportClass))
        Me.ClsMultiLst = New System.Windows.Forms.ListBox
        Me.ClsFeeLst = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.SheetsList = New System.Windows.Forms.ListBox
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.ClsPayLst = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ClsDescLst = New System.Windows.Forms.ListBox
        Me.LB = New System.Windows.Forms.Label
        Me.CanBut = New System.Windows.Forms.Button
        Me.OKBut = New System.Windows.Forms.Button
        Me.ClsDivLst = New System.Windows.Forms.ListBox
        Me.ClsTimLst = New System.Windows.Forms.ListBox
        Me.Frame1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClsMultiLst
        '
        Me.ClsMultiLst.FormattingEnabled = True
        Me.ClsMultiLst.Location = New System.Drawing.Point(280, 12)
        Me.ClsMultiLst.Name = "ClsMultiLst"
        Me.ClsMultiLst.Size = New System.Drawing.Size(40, 95)
        Me.ClsMultiLst.TabIndex = 33
        Me.ClsMultiLst.Visible = False
        '
        'ClsFeeLst
        '
        Me.ClsFeeLst.FormattingEnabled = True
        Me.ClsFeeLst.Location = New System.Drawing.Point(234, 12)
        Me.ClsFeeLst.Name = "ClsFeeLst"
        Me.ClsFeeLst.Size = New System.Drawing.Size(40, 95)
        Me.ClsFeeLst.TabIndex = 26
        Me.ClsFeeLst.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(199, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 98)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(14, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 15)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Select a sheet name"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me.SheetsList)
        Me.Frame1.ForeColor = System.Drawing.Color.Black
        Me.Frame1.Location = New System.Drawing.Point(11, 78)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(172, 121)
        Me.Frame1.TabIndex = 30
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Sheet Names"
        '
        'SheetsList
        '
        Me.SheetsList.BackColor = System.Drawing.Color.OldLace
        Me.SheetsList.ForeColor = System.Drawing.Color.Black
        Me.SheetsList.FormattingEnabled = True
        Me.SheetsList.Location = New System.Drawing.Point(6, 19)
        Me.SheetsList.Name = "SheetsList"
        Me.SheetsList.Size = New System.Drawing.Size(160, 95)
        Me.SheetsList.TabIndex = 0
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Title = "Import Excel Class File"
        '
        'ClsPayLst
        '
        Me.ClsPayLst.FormattingEnabled = True
        Me.ClsPayLst.Location = New System.Drawing.Point(326, 12)
        Me.ClsPayLst.Name = "ClsPayLst"
        Me.ClsPayLst.Size = New System.Drawing.Size(40, 95)
        Me.ClsPayLst.TabIndex = 34
        Me.ClsPayLst.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ClsDescLst)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(11, 214)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 109)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sample of info"
        '
        'ClsDescLst
        '
        Me.ClsDescLst.BackColor = System.Drawing.Color.OldLace
        Me.ClsDescLst.ForeColor = System.Drawing.Color.Black
        Me.ClsDescLst.FormattingEnabled = True
        Me.ClsDescLst.Location = New System.Drawing.Point(6, 19)
        Me.ClsDescLst.Name = "ClsDescLst"
        Me.ClsDescLst.Size = New System.Drawing.Size(425, 82)
        Me.ClsDescLst.TabIndex = 0
        '
        'LB
        '
        Me.LB.BackColor = System.Drawing.Color.Transparent
        Me.LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB.ForeColor = System.Drawing.Color.Navy
        Me.LB.Location = New System.Drawing.Point(11, 10)
        Me.LB.Name = "LB"
        Me.LB.Size = New System.Drawing.Size(445, 50)
        Me.LB.TabIndex = 28
        Me.LB.Text = "File Name"
        '
        'CanBut
        '
        Me.CanBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CanBut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.Location = New System.Drawing.Point(341, 176)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(67, 23)
        Me.CanBut.TabIndex = 27
        Me.CanBut.Text = "Cancel"
        '
        'OKBut
        '
        Me.OKBut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKBut.Enabled = False
        Me.OKBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBut.ForeColor = System.Drawing.Color.Black
        Me.OKBut.Location = New System.Drawing.Point(212, 176)
        Me.OKBut.Name = "OKBut"
        Me.OKBut.Size = New System.Drawing.Size(67, 23)
        Me.OKBut.TabIndex = 25
        Me.OKBut.Text = "OK"
        '
        'ClsDivLst
        '
        Me.ClsDivLst.FormattingEnabled = True
        Me.ClsDivLst.Location = New System.Drawing.Point(372, 12)
        Me.ClsDivLst.Name = "ClsDivLst"
        Me.ClsDivLst.Size = New System.Drawing.Size(40, 95)
        Me.ClsDivLst.TabIndex = 35
        Me.ClsDivLst.Visible = False
        '
        'ClsTimLst
        '
        Me.ClsTimLst.FormattingEnabled = True
        Me.ClsTimLst.Location = New System.Drawing.Point(418, 12)
        Me.ClsTimLst.Name = "ClsTimLst"
        Me.ClsTimLst.Size = New System.Drawing.Size(40, 95)
        Me.ClsTimLst.TabIndex = 36
        Me.ClsTimLst.Visible = False
        '
        'ImportClass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(467, 332)
        Me.ControlBox = False
        Me.Controls.Add(Me.ClsTimLst)
        Me.Controls.Add(Me.ClsDivLst)
        Me.Controls.Add(Me.ClsPayLst)
        Me.Controls.Add(Me.ClsMultiLst)
        Me.Controls.Add(Me.ClsFeeLst)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LB)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.OKBut)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ImportClass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Show Assistant  [Import Classes]"
        Me.Frame1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClsMultiLst As System.Windows.Forms.ListBox
    Friend WithEvents ClsFeeLst As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents SheetsList As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ClsPayLst As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ClsDescLst As System.Windows.Forms.ListBox
    Friend WithEvents LB As System.Windows.Forms.Label
    Friend WithEvents CanBut As System.Windows.Forms.Button
    Friend WithEvents OKBut As System.Windows.Forms.Button
    Friend WithEvents ClsDivLst As System.Windows.Forms.ListBox
    Friend WithEvents ClsTimLst As System.Windows.Forms.ListBox
End Class
