Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLogFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowInfoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecentFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddExhMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DelExhMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.WinnersMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MOSMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClassesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditShowFeesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditDivNamMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScoreMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckOutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportShowPointsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EndClassMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.NumSortMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RotatJudgMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinSecHundrethMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecHundrethMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrgMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMembersMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrevVerMemImpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSVMemImpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrgDetailMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MembershipMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateBackupMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreFromBackupMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PointsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayoutsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchemesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadSchemeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSchemeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrnMemReportsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemRostMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPointsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemProfMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemAgeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MergeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutBELTADORMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BELTADORManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.LastActionNote = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SSTab1 = New System.Windows.Forms.TabControl()
        Me.Tab1 = New System.Windows.Forms.TabPage()
        Me.Grid_P = New System.Windows.Forms.DataGridView()
        Me.L_6 = New System.Windows.Forms.ListBox()
        Me.L_5 = New System.Windows.Forms.ListBox()
        Me.L_4 = New System.Windows.Forms.ListBox()
        Me.L_3 = New System.Windows.Forms.ListBox()
        Me.L_2 = New System.Windows.Forms.ListBox()
        Me.L_1 = New System.Windows.Forms.ListBox()
        Me.T_6 = New System.Windows.Forms.ListBox()
        Me.T_5 = New System.Windows.Forms.ListBox()
        Me.T_4 = New System.Windows.Forms.ListBox()
        Me.T_3 = New System.Windows.Forms.ListBox()
        Me.T_2 = New System.Windows.Forms.ListBox()
        Me.T_1 = New System.Windows.Forms.ListBox()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.ExhRecCnt = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ExhNo = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Grid_E = New System.Windows.Forms.DataGridView()
        Me.Tab3 = New System.Windows.Forms.TabPage()
        Me.ShoNam = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ShoDate = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.clID = New System.Windows.Forms.Label()
        Me.LstPayPrnt = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.MTclsses = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ClsdClsses = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.OpnClsses = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CDbx = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LstScrPrnt = New System.Windows.Forms.Label()
        Me.AveCls = New System.Windows.Forms.Label()
        Me.TotClsUsd = New System.Windows.Forms.Label()
        Me.TotHor = New System.Windows.Forms.Label()
        Me.TotEn = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tab4 = New System.Windows.Forms.TabPage()
        Me.SrchRecCnt = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.SrxhWrd = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Txt1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RecCnt = New System.Windows.Forms.Label()
        Me.CanBut = New System.Windows.Forms.Button()
        Me.OKBut = New System.Windows.Forms.Button()
        Me.UpdBut = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MultiClsBut = New System.Windows.Forms.Button()
        Me.LookUpMem = New System.Windows.Forms.Button()
        Me.StateDef = New System.Windows.Forms.Button()
        Me.ShowHorsLstBut = New System.Windows.Forms.Button()
        Me.FindMem = New System.Windows.Forms.Button()
        Me.Txt5 = New System.Windows.Forms.TextBox()
        Me.GndsFees = New System.Windows.Forms.Button()
        Me.Txt12 = New System.Windows.Forms.TextBox()
        Me.Txt11 = New System.Windows.Forms.TextBox()
        Me.Txt10 = New System.Windows.Forms.TextBox()
        Me.Txt9 = New System.Windows.Forms.TextBox()
        Me.Txt8 = New System.Windows.Forms.TextBox()
        Me.Txt7 = New System.Windows.Forms.TextBox()
        Me.Txt6 = New System.Windows.Forms.TextBox()
        Me.Txt4 = New System.Windows.Forms.TextBox()
        Me.Txt3 = New System.Windows.Forms.TextBox()
        Me.TmrBluBx = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TmrSizer = New System.Windows.Forms.Timer(Me.components)
        Me.DemModLbl = New System.Windows.Forms.Label()
        Me.TmrClonNam = New System.Windows.Forms.Timer(Me.components)
        Me.TmrHorsPik = New System.Windows.Forms.Timer(Me.components)
        Me.PicBxTst = New System.Windows.Forms.PictureBox()
        Me.PanelToSpeedUpBlink = New System.Windows.Forms.Panel()
        Me.DLbox = New System.Windows.Forms.PictureBox()
        Me.RegDeclare = New System.Windows.Forms.Label()
        Me.BluBox = New System.Windows.Forms.PictureBox()
        Me.Txt2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CompressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WhtBox = New System.Windows.Forms.PictureBox()
        Me.TmrWhtBx = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AddButt = New System.Windows.Forms.ToolStripButton()
        Me.ReportsButt = New System.Windows.Forms.ToolStripButton()
        Me.MembersButt = New System.Windows.Forms.ToolStripButton()
        Me.ClassesButt = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButt = New System.Windows.Forms.ToolStripButton()
        Me.WinnersButt = New System.Windows.Forms.ToolStripButton()
        Me.MOSButt = New System.Windows.Forms.ToolStripButton()
        Me.ScoreButt = New System.Windows.Forms.ToolStripButton()
        Me.CheckoutButt = New System.Windows.Forms.ToolStripButton()
        Me.SearchButt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MenuStrip.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me.Tab1.SuspendLayout()
        CType(Me.Grid_P, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab2.SuspendLayout()
        CType(Me.Grid_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab3.SuspendLayout()
        Me.Tab4.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBxTst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelToSpeedUpBlink.SuspendLayout()
        CType(Me.DLbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BluBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhtBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackgroundImage = My.Resources.Resources.BarBGflat
        Me.MenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.EditMenuItem, Me.ToolsMenuItem, Me.OrgMenuItem, Me.AboutMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewMenuItem, Me.OpenMenuItem, Me.CloseMenuItem, Me.ToolStripSeparator1, Me.ReportMenuItem, Me.OpenLogFileMenuItem, Me.ShowInfoMenuItem, Me.ToolStripSeparator8, Me.ExitMenuItem, Me.ToolStripSeparator2, Me.RecentFilesMenuItem})
        Me.FileMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.FileMenuItem.Name = "FileMenuItem"
        Me.FileMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileMenuItem.Text = "&File"
        '
        'NewMenuItem
        '
        Me.NewMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NewMenuItem.Name = "NewMenuItem"
        Me.NewMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.NewMenuItem.Text = "New Show"
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OpenMenuItem.Name = "OpenMenuItem"
        Me.OpenMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OpenMenuItem.Text = "Open Show"
        '
        'CloseMenuItem
        '
        Me.CloseMenuItem.Enabled = False
        Me.CloseMenuItem.ForeColor = System.Drawing.Color.Black
        Me.CloseMenuItem.Name = "CloseMenuItem"
        Me.CloseMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CloseMenuItem.Text = "Close Show"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        'ReportMenuItem
        '
        Me.ReportMenuItem.Enabled = False
        Me.ReportMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ReportMenuItem.Name = "ReportMenuItem"
        Me.ReportMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ReportMenuItem.Text = "Report Menu"
        '
        'OpenLogFileMenuItem
        '
        Me.OpenLogFileMenuItem.Name = "OpenLogFileMenuItem"
        Me.OpenLogFileMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OpenLogFileMenuItem.Text = "Open Log File"
        '
        'ShowInfoMenuItem
        '
        Me.ShowInfoMenuItem.Enabled = False
        Me.ShowInfoMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ShowInfoMenuItem.Name = "ShowInfoMenuItem"
        Me.ShowInfoMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ShowInfoMenuItem.Text = "Show Information"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(156, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExitMenuItem.Name = "ExitMenuItem"
        Me.ExitMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ExitMenuItem.Text = "Exit"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        '
        'RecentFilesMenuItem
        '
        Me.RecentFilesMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RecentFilesMenuItem.Name = "RecentFilesMenuItem"
        Me.RecentFilesMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.RecentFilesMenuItem.Text = "Recent Files"
        '
        'EditMenuItem
        '
        Me.EditMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExhMenuItem, Me.DelExhMenuItem, Me.ToolStripSeparator10, Me.WinnersMenuItem, Me.MOSMenuItem, Me.ToolStripSeparator9, Me.ClassesMenuItem, Me.EditShowFeesMenuItem, Me.EditDivNamMenuItem})
        Me.EditMenuItem.Enabled = False
        Me.EditMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.EditMenuItem.Name = "EditMenuItem"
        Me.EditMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditMenuItem.Text = "&Edit"
        '
        'AddExhMenuItem
        '
        Me.AddExhMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AddExhMenuItem.Name = "AddExhMenuItem"
        Me.AddExhMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.AddExhMenuItem.Text = "Add Exhibitor"
        '
        'DelExhMenuItem
        '
        Me.DelExhMenuItem.Enabled = False
        Me.DelExhMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DelExhMenuItem.Name = "DelExhMenuItem"
        Me.DelExhMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DelExhMenuItem.Text = "Delete Exhibitor"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(163, 6)
        '
        'WinnersMenuItem
        '
        Me.WinnersMenuItem.ForeColor = System.Drawing.Color.Black
        Me.WinnersMenuItem.Name = "WinnersMenuItem"
        Me.WinnersMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.WinnersMenuItem.Text = "Edit Show Winners"
        '
        'MOSMenuItem
        '
        Me.MOSMenuItem.Enabled = False
        Me.MOSMenuItem.Name = "MOSMenuItem"
        Me.MOSMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MOSMenuItem.Text = "MOS Calculation"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(163, 6)
        '
        'ClassesMenuItem
        '
        Me.ClassesMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ClassesMenuItem.Name = "ClassesMenuItem"
        Me.ClassesMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ClassesMenuItem.Text = "Edit Classes"
        '
        'EditShowFeesMenuItem
        '
        Me.EditShowFeesMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EditShowFeesMenuItem.Name = "EditShowFeesMenuItem"
        Me.EditShowFeesMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EditShowFeesMenuItem.Text = "Edit Grounds Fees"
        '
        'EditDivNamMenuItem
        '
        Me.EditDivNamMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EditDivNamMenuItem.Name = "EditDivNamMenuItem"
        Me.EditDivNamMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EditDivNamMenuItem.Text = "Edit Division Names"
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchMenuItem, Me.ScoreMenuItem, Me.CheckOutMenuItem, Me.ToolStripSeparator12, Me.ExportShowPointsMenuItem, Me.ToolStripSeparator3, Me.EndClassMenuItem, Me.ToolStripSeparator11, Me.NumSortMenuItem, Me.RotatJudgMenuItem, Me.TimeFormatToolStripMenuItem})
        Me.ToolsMenuItem.Enabled = False
        Me.ToolsMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.ToolsMenuItem.Name = "ToolsMenuItem"
        Me.ToolsMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenuItem.Text = "&Tools"
        '
        'SearchMenuItem
        '
        Me.SearchMenuItem.Enabled = False
        Me.SearchMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SearchMenuItem.Name = "SearchMenuItem"
        Me.SearchMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SearchMenuItem.Text = "Search"
        '
        'ScoreMenuItem
        '
        Me.ScoreMenuItem.Enabled = False
        Me.ScoreMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ScoreMenuItem.Name = "ScoreMenuItem"
        Me.ScoreMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ScoreMenuItem.Text = "Score Sheet"
        '
        'CheckOutMenuItem
        '
        Me.CheckOutMenuItem.Enabled = False
        Me.CheckOutMenuItem.Name = "CheckOutMenuItem"
        Me.CheckOutMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CheckOutMenuItem.Text = "CheckOut"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(168, 6)
        '
        'ExportShowPointsMenuItem
        '
        Me.ExportShowPointsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExportShowPointsMenuItem.Name = "ExportShowPointsMenuItem"
        Me.ExportShowPointsMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ExportShowPointsMenuItem.Text = "Export Show Data"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        'EndClassMenuItem
        '
        Me.EndClassMenuItem.Enabled = False
        Me.EndClassMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EndClassMenuItem.Name = "EndClassMenuItem"
        Me.EndClassMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EndClassMenuItem.Text = "End Class"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(168, 6)
        '
        'NumSortMenuItem
        '
        Me.NumSortMenuItem.CheckOnClick = True
        Me.NumSortMenuItem.ForeColor = System.Drawing.Color.Black
        Me.NumSortMenuItem.Name = "NumSortMenuItem"
        Me.NumSortMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.NumSortMenuItem.Text = "Numeric Sort"
        '
        'RotatJudgMenuItem
        '
        Me.RotatJudgMenuItem.CheckOnClick = True
        Me.RotatJudgMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RotatJudgMenuItem.Name = "RotatJudgMenuItem"
        Me.RotatJudgMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.RotatJudgMenuItem.Text = "Auto-Rotate Judges"
        '
        'TimeFormatToolStripMenuItem
        '
        Me.TimeFormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinSecHundrethMenuItem, Me.SecHundrethMenuItem})
        Me.TimeFormatToolStripMenuItem.Name = "TimeFormatToolStripMenuItem"
        Me.TimeFormatToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.TimeFormatToolStripMenuItem.Text = "Time Format"
        '
        'MinSecHundrethMenuItem
        '
        Me.MinSecHundrethMenuItem.Name = "MinSecHundrethMenuItem"
        Me.MinSecHundrethMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.MinSecHundrethMenuItem.Text = "min/secs/hundredths"
        '
        'SecHundrethMenuItem
        '
        Me.SecHundrethMenuItem.Name = "SecHundrethMenuItem"
        Me.SecHundrethMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SecHundrethMenuItem.Text = "secs/hundredths"
        '
        'OrgMenuItem
        '
        Me.OrgMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportMembersMenuItem, Me.ToolStripSeparator7, Me.OrgDetailMenuItem, Me.MembershipMenuItem, Me.BackupMenuItem, Me.ToolStripSeparator5, Me.PointsMenuItem, Me.PayoutsMenuItem, Me.SchemesMenuItem, Me.ToolStripSeparator6, Me.PrnMemReportsMenuItem})
        Me.OrgMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.OrgMenuItem.Name = "OrgMenuItem"
        Me.OrgMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.OrgMenuItem.Text = "&Organization"
        '
        'ImportMembersMenuItem
        '
        Me.ImportMembersMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrevVerMemImpMenuItem, Me.CSVMemImpMenuItem})
        Me.ImportMembersMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ImportMembersMenuItem.Name = "ImportMembersMenuItem"
        Me.ImportMembersMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImportMembersMenuItem.Text = "Import Members"
        '
        'PrevVerMemImpMenuItem
        '
        Me.PrevVerMemImpMenuItem.Name = "PrevVerMemImpMenuItem"
        Me.PrevVerMemImpMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PrevVerMemImpMenuItem.Text = "Previous Version"
        '
        'CSVMemImpMenuItem
        '
        Me.CSVMemImpMenuItem.Name = "CSVMemImpMenuItem"
        Me.CSVMemImpMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CSVMemImpMenuItem.Text = "CSV File"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(181, 6)
        '
        'OrgDetailMenuItem
        '
        Me.OrgDetailMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OrgDetailMenuItem.Name = "OrgDetailMenuItem"
        Me.OrgDetailMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.OrgDetailMenuItem.Text = "Organization Detail"
        '
        'MembershipMenuItem
        '
        Me.MembershipMenuItem.ForeColor = System.Drawing.Color.Black
        Me.MembershipMenuItem.Name = "MembershipMenuItem"
        Me.MembershipMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.MembershipMenuItem.Text = "Membership Screen"
        '
        'BackupMenuItem
        '
        Me.BackupMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateBackupMenuItem, Me.RestoreFromBackupMenuItem})
        Me.BackupMenuItem.ForeColor = System.Drawing.Color.Black
        Me.BackupMenuItem.Name = "BackupMenuItem"
        Me.BackupMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BackupMenuItem.Text = "Backup Data"
        '
        'CreateBackupMenuItem
        '
        Me.CreateBackupMenuItem.ForeColor = System.Drawing.Color.Black
        Me.CreateBackupMenuItem.Name = "CreateBackupMenuItem"
        Me.CreateBackupMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.CreateBackupMenuItem.Text = "Create Member Backup"
        '
        'RestoreFromBackupMenuItem
        '
        Me.RestoreFromBackupMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RestoreFromBackupMenuItem.Name = "RestoreFromBackupMenuItem"
        Me.RestoreFromBackupMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.RestoreFromBackupMenuItem.Text = "Restore From Member Backup"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        '
        'PointsMenuItem
        '
        Me.PointsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PointsMenuItem.Name = "PointsMenuItem"
        Me.PointsMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PointsMenuItem.Text = "Configure Points"
        '
        'PayoutsMenuItem
        '
        Me.PayoutsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PayoutsMenuItem.Name = "PayoutsMenuItem"
        Me.PayoutsMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PayoutsMenuItem.Text = "Configure Pay Out"
        '
        'SchemesMenuItem
        '
        Me.SchemesMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadSchemeMenuItem, Me.SaveSchemeMenuItem})
        Me.SchemesMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SchemesMenuItem.Name = "SchemesMenuItem"
        Me.SchemesMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SchemesMenuItem.Text = "Configuration Schemes"
        '
        'LoadSchemeMenuItem
        '
        Me.LoadSchemeMenuItem.ForeColor = System.Drawing.Color.Black
        Me.LoadSchemeMenuItem.Name = "LoadSchemeMenuItem"
        Me.LoadSchemeMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.LoadSchemeMenuItem.Text = "Load Scheme"
        '
        'SaveSchemeMenuItem
        '
        Me.SaveSchemeMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SaveSchemeMenuItem.Name = "SaveSchemeMenuItem"
        Me.SaveSchemeMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SaveSchemeMenuItem.Text = "Save Scheme"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(181, 6)
        '
        'PrnMemReportsMenuItem
        '
        Me.PrnMemReportsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemRostMenuItem, Me.MemberPointsMenuItem, Me.MemProfMenuItem, Me.MemAgeMenuItem, Me.MergeMenuItem})
        Me.PrnMemReportsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PrnMemReportsMenuItem.Name = "PrnMemReportsMenuItem"
        Me.PrnMemReportsMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PrnMemReportsMenuItem.Text = "Print Member Reports"
        '
        'MemRostMenuItem
        '
        Me.MemRostMenuItem.Name = "MemRostMenuItem"
        Me.MemRostMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MemRostMenuItem.Text = "Member Roster"
        '
        'MemberPointsMenuItem
        '
        Me.MemberPointsMenuItem.Name = "MemberPointsMenuItem"
        Me.MemberPointsMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MemberPointsMenuItem.Text = "Member High Points"
        '
        'MemProfMenuItem
        '
        Me.MemProfMenuItem.Name = "MemProfMenuItem"
        Me.MemProfMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MemProfMenuItem.Text = "Member Profile"
        '
        'MemAgeMenuItem
        '
        Me.MemAgeMenuItem.Name = "MemAgeMenuItem"
        Me.MemAgeMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MemAgeMenuItem.Text = "Member Age Group"
        '
        'MergeMenuItem
        '
        Me.MergeMenuItem.Name = "MergeMenuItem"
        Me.MergeMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.MergeMenuItem.Text = "Mail Merge File"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutBELTADORMenuItem, Me.BELTADORManualToolStripMenuItem, Me.RegisterMenuItem})
        Me.AboutMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.AboutMenuItem.Name = "AboutMenuItem"
        Me.AboutMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutMenuItem.Text = "&About"
        '
        'AboutBELTADORMenuItem
        '
        Me.AboutBELTADORMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutBELTADORMenuItem.Name = "AboutBELTADORMenuItem"
        Me.AboutBELTADORMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AboutBELTADORMenuItem.Text = "About BELTADOR"
        '
        'BELTADORManualToolStripMenuItem
        '
        Me.BELTADORManualToolStripMenuItem.Name = "BELTADORManualToolStripMenuItem"
        Me.BELTADORManualToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.BELTADORManualToolStripMenuItem.Text = "BELTADOR Manual"
        '
        'RegisterMenuItem
        '
        Me.RegisterMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RegisterMenuItem.Name = "RegisterMenuItem"
        Me.RegisterMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.RegisterMenuItem.Text = "Register"
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LastActionNote})
        Me.StatusBar.Location = New System.Drawing.Point(0, 526)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(792, 22)
        Me.StatusBar.TabIndex = 1
        Me.StatusBar.Text = "StatusStrip1"
        '
        'LastActionNote
        '
        Me.LastActionNote.BackColor = System.Drawing.Color.Transparent
        Me.LastActionNote.ForeColor = System.Drawing.Color.Black
        Me.LastActionNote.Name = "LastActionNote"
        Me.LastActionNote.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.LastActionNote.Size = New System.Drawing.Size(176, 17)
        Me.LastActionNote.Text = "Last completed action reminder"
        Me.LastActionNote.ToolTipText = "Last completed action reminder"
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me.Tab1)
        Me.SSTab1.Controls.Add(Me.Tab2)
        Me.SSTab1.Controls.Add(Me.Tab3)
        Me.SSTab1.Controls.Add(Me.Tab4)
        Me.SSTab1.Enabled = False
        Me.SSTab1.HotTrack = True
        Me.SSTab1.ItemSize = New System.Drawing.Size(117, 22)
        Me.SSTab1.Location = New System.Drawing.Point(308, 75)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.Padding = New System.Drawing.Point(15, 5)
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(472, 448)
        Me.SSTab1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.SSTab1.TabIndex = 32
        '
        'Tab1
        '
        Me.Tab1.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.Tab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tab1.Controls.Add(Me.Grid_P)
        Me.Tab1.Controls.Add(Me.L_6)
        Me.Tab1.Controls.Add(Me.L_5)
        Me.Tab1.Controls.Add(Me.L_4)
        Me.Tab1.Controls.Add(Me.L_3)
        Me.Tab1.Controls.Add(Me.L_2)
        Me.Tab1.Controls.Add(Me.L_1)
        Me.Tab1.Controls.Add(Me.T_6)
        Me.Tab1.Controls.Add(Me.T_5)
        Me.Tab1.Controls.Add(Me.T_4)
        Me.Tab1.Controls.Add(Me.T_3)
        Me.Tab1.Controls.Add(Me.T_2)
        Me.Tab1.Controls.Add(Me.T_1)
        Me.Tab1.ForeColor = System.Drawing.Color.Black
        Me.Tab1.Location = New System.Drawing.Point(4, 26)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab1.Size = New System.Drawing.Size(464, 418)
        Me.Tab1.TabIndex = 0
        Me.Tab1.Text = "Entries Display"
        Me.ToolTip1.SetToolTip(Me.Tab1, "Display class entries")
        '
        'Grid_P
        '
        Me.Grid_P.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_P.AllowUserToAddRows = False
        Me.Grid_P.AllowUserToDeleteRows = False
        Me.Grid_P.AllowUserToOrderColumns = True
        Me.Grid_P.AllowUserToResizeColumns = False
        Me.Grid_P.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Wheat
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Brown
        Me.Grid_P.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_P.BackgroundColor = System.Drawing.Color.Gray
        Me.Grid_P.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_P.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_P.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Wheat
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_P.DefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_P.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_P.Location = New System.Drawing.Point(19, 32)
        Me.Grid_P.MultiSelect = False
        Me.Grid_P.Name = "Grid_P"
        Me.Grid_P.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_P.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_P.RowHeadersVisible = False
        Me.Grid_P.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_P.ShowEditingIcon = False
        Me.Grid_P.Size = New System.Drawing.Size(175, 102)
        Me.Grid_P.TabIndex = 77
        Me.Grid_P.Visible = False
        '
        'L_6
        '
        Me.L_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_6.ForeColor = System.Drawing.Color.Black
        Me.L_6.FormattingEnabled = True
        Me.L_6.ItemHeight = 16
        Me.L_6.Location = New System.Drawing.Point(429, 7)
        Me.L_6.Name = "L_6"
        Me.L_6.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.L_6.Size = New System.Drawing.Size(29, 402)
        Me.L_6.TabIndex = 11
        Me.L_6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.L_6, "Number of exhibitors")
        '
        'L_5
        '
        Me.L_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_5.ForeColor = System.Drawing.Color.Black
        Me.L_5.FormattingEnabled = True
        Me.L_5.ItemHeight = 16
        Me.L_5.Location = New System.Drawing.Point(356, 7)
        Me.L_5.Name = "L_5"
        Me.L_5.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.L_5.Size = New System.Drawing.Size(29, 402)
        Me.L_5.TabIndex = 10
        Me.L_5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.L_5, "Number of exhibitors")
        '
        'L_4
        '
        Me.L_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_4.ForeColor = System.Drawing.Color.Black
        Me.L_4.FormattingEnabled = True
        Me.L_4.ItemHeight = 16
        Me.L_4.Location = New System.Drawing.Point(278, 7)
        Me.L_4.Name = "L_4"
        Me.L_4.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.L_4.Size = New System.Drawing.Size(29, 402)
        Me.L_4.TabIndex = 9
        Me.L_4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.L_4, "Number of exhibitors")
        '
        'L_3
        '
        Me.L_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_3.ForeColor = System.Drawing.Color.Black
        Me.L_3.FormattingEnabled = True
        Me.L_3.ItemHeight = 16
        Me.L_3.Location = New System.Drawing.Point(200, 7)
        Me.L_3.Name = "L_3"
        Me.L_3.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.L_3.Size = New System.Drawing.Size(29, 402)
        Me.L_3.TabIndex = 8
        Me.L_3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.L_3, "Number of exhibitors")
        '
        'L_2
        '
        Me.L_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_2.ForeColor = System.Drawing.Color.Black
        Me.L_2.FormattingEnabled = True
        Me.L_2.ItemHeight = 16
        Me.L_2.Location = New System.Drawing.Point(124, 7)
        Me.L_2.Name = "L_2"
        Me.L_2.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.L_2.Size = New System.Drawing.Size(29, 402)
        Me.L_2.TabIndex = 7
        Me.L_2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.L_2, "Number of exhibitors")
        '
        'L_1
        '
        Me.L_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.L_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_1.ForeColor = System.Drawing.Color.Black
        Me.L_1.FormattingEnabled = True
        Me.L_1.ItemHeight = 16
        Me.L_1.Location = New System.Drawing.Point(48, 7)
        Me.L_1.Name = "L_1"
        Me.L_1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.L_1.Size = New System.Drawing.Size(29, 402)
        Me.L_1.TabIndex = 6
        Me.L_1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.L_1, "Number of exhibitors")
        '
        'T_6
        '
        Me.T_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.T_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_6.ForeColor = System.Drawing.Color.Black
        Me.T_6.FormattingEnabled = True
        Me.T_6.ItemHeight = 16
        Me.T_6.Location = New System.Drawing.Point(400, 7)
        Me.T_6.Name = "T_6"
        Me.T_6.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.T_6.Size = New System.Drawing.Size(29, 402)
        Me.T_6.TabIndex = 5
        Me.T_6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.T_6, "Class number")
        '
        'T_5
        '
        Me.T_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.T_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_5.ForeColor = System.Drawing.Color.Black
        Me.T_5.FormattingEnabled = True
        Me.T_5.ItemHeight = 16
        Me.T_5.Location = New System.Drawing.Point(327, 7)
        Me.T_5.Name = "T_5"
        Me.T_5.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.T_5.Size = New System.Drawing.Size(29, 402)
        Me.T_5.TabIndex = 4
        Me.T_5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.T_5, "Class number")
        '
        'T_4
        '
        Me.T_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.T_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_4.ForeColor = System.Drawing.Color.Black
        Me.T_4.FormattingEnabled = True
        Me.T_4.ItemHeight = 16
        Me.T_4.Location = New System.Drawing.Point(249, 7)
        Me.T_4.Name = "T_4"
        Me.T_4.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.T_4.Size = New System.Drawing.Size(29, 402)
        Me.T_4.TabIndex = 3
        Me.T_4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.T_4, "Class number")
        '
        'T_3
        '
        Me.T_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.T_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_3.ForeColor = System.Drawing.Color.Black
        Me.T_3.FormattingEnabled = True
        Me.T_3.ItemHeight = 16
        Me.T_3.Location = New System.Drawing.Point(171, 7)
        Me.T_3.Name = "T_3"
        Me.T_3.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.T_3.Size = New System.Drawing.Size(29, 402)
        Me.T_3.TabIndex = 2
        Me.T_3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.T_3, "Class number")
        '
        'T_2
        '
        Me.T_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.T_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_2.ForeColor = System.Drawing.Color.Black
        Me.T_2.FormattingEnabled = True
        Me.T_2.ItemHeight = 16
        Me.T_2.Location = New System.Drawing.Point(95, 7)
        Me.T_2.Name = "T_2"
        Me.T_2.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.T_2.Size = New System.Drawing.Size(29, 402)
        Me.T_2.TabIndex = 1
        Me.T_2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.T_2, "Class number")
        '
        'T_1
        '
        Me.T_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.T_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_1.ForeColor = System.Drawing.Color.Black
        Me.T_1.FormattingEnabled = True
        Me.T_1.ItemHeight = 16
        Me.T_1.Location = New System.Drawing.Point(19, 7)
        Me.T_1.Name = "T_1"
        Me.T_1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.T_1.Size = New System.Drawing.Size(29, 402)
        Me.T_1.TabIndex = 0
        Me.T_1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.T_1, "Class number")
        '
        'Tab2
        '
        Me.Tab2.BackColor = System.Drawing.Color.Silver
        Me.Tab2.Controls.Add(Me.ExhRecCnt)
        Me.Tab2.Controls.Add(Me.Label17)
        Me.Tab2.Controls.Add(Me.ExhNo)
        Me.Tab2.Controls.Add(Me.Label15)
        Me.Tab2.Controls.Add(Me.Grid_E)
        Me.Tab2.ForeColor = System.Drawing.Color.Black
        Me.Tab2.Location = New System.Drawing.Point(4, 26)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab2.Size = New System.Drawing.Size(464, 418)
        Me.Tab2.TabIndex = 1
        Me.Tab2.Text = "Exhibitor Display"
        Me.ToolTip1.SetToolTip(Me.Tab2, "Display classes for current exhibitor")
        '
        'ExhRecCnt
        '
        Me.ExhRecCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhRecCnt.ForeColor = System.Drawing.Color.DarkGreen
        Me.ExhRecCnt.Location = New System.Drawing.Point(350, 13)
        Me.ExhRecCnt.Name = "ExhRecCnt"
        Me.ExhRecCnt.Size = New System.Drawing.Size(76, 17)
        Me.ExhRecCnt.TabIndex = 4
        Me.ExhRecCnt.Text = "ExhRecCnt"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(304, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 15)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Records"
        '
        'ExhNo
        '
        Me.ExhNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExhNo.ForeColor = System.Drawing.Color.DarkGreen
        Me.ExhNo.Location = New System.Drawing.Point(86, 13)
        Me.ExhNo.Name = "ExhNo"
        Me.ExhNo.Size = New System.Drawing.Size(76, 17)
        Me.ExhNo.TabIndex = 2
        Me.ExhNo.Text = "Exh No."
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(20, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 15)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Exhibitor No."
        '
        'Grid_E
        '
        Me.Grid_E.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Grid_E.AllowUserToAddRows = False
        Me.Grid_E.AllowUserToDeleteRows = False
        Me.Grid_E.AllowUserToOrderColumns = True
        Me.Grid_E.AllowUserToResizeColumns = False
        Me.Grid_E.AllowUserToResizeRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Wheat
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Brown
        Me.Grid_E.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_E.BackgroundColor = System.Drawing.Color.Gray
        Me.Grid_E.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_E.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_E.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.AntiqueWhite
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Wheat
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_E.DefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_E.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.Grid_E.Location = New System.Drawing.Point(6, 45)
        Me.Grid_E.MultiSelect = False
        Me.Grid_E.Name = "Grid_E"
        Me.Grid_E.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_E.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.Grid_E.RowHeadersVisible = False
        Me.Grid_E.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_E.ShowEditingIcon = False
        Me.Grid_E.Size = New System.Drawing.Size(452, 365)
        Me.Grid_E.TabIndex = 0
        '
        'Tab3
        '
        Me.Tab3.BackColor = System.Drawing.Color.Silver
        Me.Tab3.Controls.Add(Me.ShoNam)
        Me.Tab3.Controls.Add(Me.Label25)
        Me.Tab3.Controls.Add(Me.ShoDate)
        Me.Tab3.Controls.Add(Me.Label23)
        Me.Tab3.Controls.Add(Me.clID)
        Me.Tab3.Controls.Add(Me.LstPayPrnt)
        Me.Tab3.Controls.Add(Me.Label33)
        Me.Tab3.Controls.Add(Me.MTclsses)
        Me.Tab3.Controls.Add(Me.Label32)
        Me.Tab3.Controls.Add(Me.ClsdClsses)
        Me.Tab3.Controls.Add(Me.Label31)
        Me.Tab3.Controls.Add(Me.OpnClsses)
        Me.Tab3.Controls.Add(Me.Label29)
        Me.Tab3.Controls.Add(Me.CDbx)
        Me.Tab3.Controls.Add(Me.Label22)
        Me.Tab3.Controls.Add(Me.LstScrPrnt)
        Me.Tab3.Controls.Add(Me.AveCls)
        Me.Tab3.Controls.Add(Me.TotClsUsd)
        Me.Tab3.Controls.Add(Me.TotHor)
        Me.Tab3.Controls.Add(Me.TotEn)
        Me.Tab3.Controls.Add(Me.Label21)
        Me.Tab3.Controls.Add(Me.Label20)
        Me.Tab3.Controls.Add(Me.Label19)
        Me.Tab3.Controls.Add(Me.Label18)
        Me.Tab3.Controls.Add(Me.Label16)
        Me.Tab3.ForeColor = System.Drawing.Color.Black
        Me.Tab3.Location = New System.Drawing.Point(4, 26)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.Size = New System.Drawing.Size(464, 418)
        Me.Tab3.TabIndex = 2
        Me.Tab3.Text = "Show Information"
        Me.ToolTip1.SetToolTip(Me.Tab3, "Display show information")
        '
        'ShoNam
        '
        Me.ShoNam.BackColor = System.Drawing.Color.Transparent
        Me.ShoNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoNam.Location = New System.Drawing.Point(31, 33)
        Me.ShoNam.Name = "ShoNam"
        Me.ShoNam.Size = New System.Drawing.Size(405, 15)
        Me.ShoNam.TabIndex = 29
        Me.ShoNam.Text = "ShoNam"
        Me.ShoNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label25.Location = New System.Drawing.Point(31, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(405, 15)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Name of Show"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShoDate
        '
        Me.ShoDate.BackColor = System.Drawing.Color.Transparent
        Me.ShoDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoDate.Location = New System.Drawing.Point(209, 59)
        Me.ShoDate.Name = "ShoDate"
        Me.ShoDate.Size = New System.Drawing.Size(133, 15)
        Me.ShoDate.TabIndex = 27
        Me.ShoDate.Text = "ShoDate"
        Me.ShoDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label23.Location = New System.Drawing.Point(50, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(153, 15)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Show Date"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clID
        '
        Me.clID.BackColor = System.Drawing.Color.Transparent
        Me.clID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clID.Location = New System.Drawing.Point(153, 293)
        Me.clID.Name = "clID"
        Me.clID.Size = New System.Drawing.Size(50, 15)
        Me.clID.TabIndex = 25
        Me.clID.Text = "clID"
        Me.clID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LstPayPrnt
        '
        Me.LstPayPrnt.BackColor = System.Drawing.Color.Transparent
        Me.LstPayPrnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstPayPrnt.Location = New System.Drawing.Point(209, 257)
        Me.LstPayPrnt.Name = "LstPayPrnt"
        Me.LstPayPrnt.Size = New System.Drawing.Size(77, 15)
        Me.LstPayPrnt.TabIndex = 24
        Me.LstPayPrnt.Text = "None"
        Me.LstPayPrnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label33.Location = New System.Drawing.Point(50, 257)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(153, 15)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "Last Payout Sheet Printed"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MTclsses
        '
        Me.MTclsses.BackColor = System.Drawing.Color.Transparent
        Me.MTclsses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTclsses.Location = New System.Drawing.Point(209, 191)
        Me.MTclsses.Name = "MTclsses"
        Me.MTclsses.Size = New System.Drawing.Size(77, 15)
        Me.MTclsses.TabIndex = 22
        Me.MTclsses.Text = "MTclsses"
        Me.MTclsses.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label32.Location = New System.Drawing.Point(50, 191)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(153, 15)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Empty Classes"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClsdClsses
        '
        Me.ClsdClsses.BackColor = System.Drawing.Color.Transparent
        Me.ClsdClsses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClsdClsses.Location = New System.Drawing.Point(209, 169)
        Me.ClsdClsses.Name = "ClsdClsses"
        Me.ClsdClsses.Size = New System.Drawing.Size(77, 15)
        Me.ClsdClsses.TabIndex = 20
        Me.ClsdClsses.Text = "ClsdClsses"
        Me.ClsdClsses.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label31.Location = New System.Drawing.Point(50, 169)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(153, 15)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "Closed Classes"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpnClsses
        '
        Me.OpnClsses.BackColor = System.Drawing.Color.Transparent
        Me.OpnClsses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnClsses.Location = New System.Drawing.Point(209, 147)
        Me.OpnClsses.Name = "OpnClsses"
        Me.OpnClsses.Size = New System.Drawing.Size(77, 15)
        Me.OpnClsses.TabIndex = 18
        Me.OpnClsses.Text = "OpnClsses"
        Me.OpnClsses.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label29.Location = New System.Drawing.Point(50, 147)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(153, 15)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Open Classes"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CDbx
        '
        Me.CDbx.BackColor = System.Drawing.Color.AntiqueWhite
        Me.CDbx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CDbx.Location = New System.Drawing.Point(42, 313)
        Me.CDbx.Name = "CDbx"
        Me.CDbx.Size = New System.Drawing.Size(387, 63)
        Me.CDbx.TabIndex = 15
        Me.CDbx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label22.Location = New System.Drawing.Point(39, 293)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 15)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Description for Class "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LstScrPrnt
        '
        Me.LstScrPrnt.BackColor = System.Drawing.Color.Transparent
        Me.LstScrPrnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstScrPrnt.Location = New System.Drawing.Point(209, 235)
        Me.LstScrPrnt.Name = "LstScrPrnt"
        Me.LstScrPrnt.Size = New System.Drawing.Size(77, 15)
        Me.LstScrPrnt.TabIndex = 9
        Me.LstScrPrnt.Text = "None"
        Me.LstScrPrnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AveCls
        '
        Me.AveCls.BackColor = System.Drawing.Color.Transparent
        Me.AveCls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AveCls.Location = New System.Drawing.Point(209, 213)
        Me.AveCls.Name = "AveCls"
        Me.AveCls.Size = New System.Drawing.Size(77, 15)
        Me.AveCls.TabIndex = 8
        Me.AveCls.Text = "AveCls"
        Me.AveCls.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotClsUsd
        '
        Me.TotClsUsd.BackColor = System.Drawing.Color.Transparent
        Me.TotClsUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotClsUsd.Location = New System.Drawing.Point(209, 125)
        Me.TotClsUsd.Name = "TotClsUsd"
        Me.TotClsUsd.Size = New System.Drawing.Size(77, 15)
        Me.TotClsUsd.TabIndex = 7
        Me.TotClsUsd.Text = "TotClsUsd"
        Me.TotClsUsd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotHor
        '
        Me.TotHor.BackColor = System.Drawing.Color.Transparent
        Me.TotHor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotHor.Location = New System.Drawing.Point(209, 103)
        Me.TotHor.Name = "TotHor"
        Me.TotHor.Size = New System.Drawing.Size(77, 15)
        Me.TotHor.TabIndex = 6
        Me.TotHor.Text = "TotHor"
        Me.TotHor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotEn
        '
        Me.TotEn.BackColor = System.Drawing.Color.Transparent
        Me.TotEn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotEn.Location = New System.Drawing.Point(209, 81)
        Me.TotEn.Name = "TotEn"
        Me.TotEn.Size = New System.Drawing.Size(77, 15)
        Me.TotEn.TabIndex = 5
        Me.TotEn.Text = "TotEn"
        Me.TotEn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label21.Location = New System.Drawing.Point(50, 235)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(153, 15)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Last Class Score Sheet Printed"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label20.Location = New System.Drawing.Point(50, 213)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(153, 15)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Average Per Class"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label19.Location = New System.Drawing.Point(50, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(153, 15)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Total Classes Used"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label18.Location = New System.Drawing.Point(50, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 15)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Total Horses Shown"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(50, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Total Entries"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab4
        '
        Me.Tab4.BackColor = System.Drawing.Color.Silver
        Me.Tab4.Controls.Add(Me.SrchRecCnt)
        Me.Tab4.Controls.Add(Me.Label28)
        Me.Tab4.Controls.Add(Me.SrxhWrd)
        Me.Tab4.Controls.Add(Me.Label30)
        Me.Tab4.ForeColor = System.Drawing.Color.Black
        Me.Tab4.Location = New System.Drawing.Point(4, 26)
        Me.Tab4.Name = "Tab4"
        Me.Tab4.Size = New System.Drawing.Size(464, 418)
        Me.Tab4.TabIndex = 3
        Me.Tab4.Text = "Search Results"
        Me.ToolTip1.SetToolTip(Me.Tab4, "Display search results")
        '
        'SrchRecCnt
        '
        Me.SrchRecCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchRecCnt.ForeColor = System.Drawing.Color.DarkGreen
        Me.SrchRecCnt.Location = New System.Drawing.Point(358, 14)
        Me.SrchRecCnt.Name = "SrchRecCnt"
        Me.SrchRecCnt.Size = New System.Drawing.Size(76, 17)
        Me.SrchRecCnt.TabIndex = 8
        Me.SrchRecCnt.Text = "SrchRecCnt"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(277, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(82, 15)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Records found"
        '
        'SrxhWrd
        '
        Me.SrxhWrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrxhWrd.ForeColor = System.Drawing.Color.DarkGreen
        Me.SrxhWrd.Location = New System.Drawing.Point(98, 14)
        Me.SrxhWrd.Name = "SrxhWrd"
        Me.SrxhWrd.Size = New System.Drawing.Size(145, 17)
        Me.SrxhWrd.TabIndex = 6
        Me.SrxhWrd.Text = "SrxhWrd"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(28, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(76, 15)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Searched for"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "BELTADOR"
        '
        'Txt1
        '
        Me.Txt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt1.Enabled = False
        Me.Txt1.ForeColor = System.Drawing.Color.Black
        Me.Txt1.Location = New System.Drawing.Point(94, 86)
        Me.Txt1.Name = "Txt1"
        Me.Txt1.Size = New System.Drawing.Size(81, 20)
        Me.Txt1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 15)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Exhibitor No."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(13, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Exhibitor Name"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(13, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Reg. No."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(13, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Class No."
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(13, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Member No."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(13, 247)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 15)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Exh. Phone"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(13, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 15)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Owner Name"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(13, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 15)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Owner State"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(13, 325)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 15)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Amateur No."
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(13, 351)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 15)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Misc. ID"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(13, 377)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 15)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Email"
        '
        'RecCnt
        '
        Me.RecCnt.BackColor = System.Drawing.Color.Transparent
        Me.RecCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecCnt.ForeColor = System.Drawing.Color.Black
        Me.RecCnt.Location = New System.Drawing.Point(104, 7)
        Me.RecCnt.Name = "RecCnt"
        Me.RecCnt.Size = New System.Drawing.Size(42, 16)
        Me.RecCnt.TabIndex = 31
        Me.RecCnt.Text = "0"
        Me.RecCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CanBut
        '
        Me.CanBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.CanBut.Enabled = False
        Me.CanBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CanBut.ForeColor = System.Drawing.Color.Black
        Me.CanBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CanBut.Location = New System.Drawing.Point(158, 471)
        Me.CanBut.Name = "CanBut"
        Me.CanBut.Size = New System.Drawing.Size(58, 22)
        Me.CanBut.TabIndex = 14
        Me.CanBut.Text = "&Cancel"
        Me.CanBut.UseVisualStyleBackColor = False
        '
        'OKBut
        '
        Me.OKBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.OKBut.Enabled = False
        Me.OKBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBut.ForeColor = System.Drawing.Color.Black
        Me.OKBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OKBut.Location = New System.Drawing.Point(16, 471)
        Me.OKBut.Name = "OKBut"
        Me.OKBut.Size = New System.Drawing.Size(58, 22)
        Me.OKBut.TabIndex = 13
        Me.OKBut.Text = "&OK"
        Me.ToolTip1.SetToolTip(Me.OKBut, "F12 can be used")
        Me.OKBut.UseVisualStyleBackColor = False
        '
        'UpdBut
        '
        Me.UpdBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UpdBut.Enabled = False
        Me.UpdBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdBut.ForeColor = System.Drawing.Color.Black
        Me.UpdBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UpdBut.Location = New System.Drawing.Point(87, 471)
        Me.UpdBut.Name = "UpdBut"
        Me.UpdBut.Size = New System.Drawing.Size(58, 22)
        Me.UpdBut.TabIndex = 18
        Me.UpdBut.Text = "&Update"
        Me.UpdBut.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(5, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 17)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Total Entries:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'MultiClsBut
        '
        Me.MultiClsBut.BackColor = System.Drawing.Color.Transparent
        Me.MultiClsBut.Enabled = False
        Me.MultiClsBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MultiClsBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiClsBut.ForeColor = System.Drawing.Color.DarkGreen
        Me.MultiClsBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MultiClsBut.Location = New System.Drawing.Point(187, 167)
        Me.MultiClsBut.Name = "MultiClsBut"
        Me.MultiClsBut.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.MultiClsBut.Size = New System.Drawing.Size(20, 21)
        Me.MultiClsBut.TabIndex = 50
        Me.MultiClsBut.TabStop = False
        Me.MultiClsBut.Text = "M"
        Me.ToolTip1.SetToolTip(Me.MultiClsBut, "Select multiple class enrty")
        Me.MultiClsBut.UseVisualStyleBackColor = False
        '
        'LookUpMem
        '
        Me.LookUpMem.BackColor = System.Drawing.Color.Transparent
        Me.LookUpMem.Enabled = False
        Me.LookUpMem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LookUpMem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpMem.ForeColor = System.Drawing.Color.DarkGreen
        Me.LookUpMem.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LookUpMem.Location = New System.Drawing.Point(187, 219)
        Me.LookUpMem.Name = "LookUpMem"
        Me.LookUpMem.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.LookUpMem.Size = New System.Drawing.Size(20, 21)
        Me.LookUpMem.TabIndex = 51
        Me.LookUpMem.TabStop = False
        Me.LookUpMem.Text = "L"
        Me.ToolTip1.SetToolTip(Me.LookUpMem, "Look up member NUMBER entered in box")
        Me.LookUpMem.UseVisualStyleBackColor = False
        '
        'StateDef
        '
        Me.StateDef.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.StateDef.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StateDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateDef.ForeColor = System.Drawing.Color.DarkGreen
        Me.StateDef.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StateDef.Location = New System.Drawing.Point(187, 297)
        Me.StateDef.Name = "StateDef"
        Me.StateDef.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.StateDef.Size = New System.Drawing.Size(85, 21)
        Me.StateDef.TabIndex = 53
        Me.StateDef.TabStop = False
        Me.StateDef.Text = "Edit default"
        Me.ToolTip1.SetToolTip(Me.StateDef, "Change Default State")
        Me.StateDef.UseVisualStyleBackColor = False
        '
        'ShowHorsLstBut
        '
        Me.ShowHorsLstBut.BackColor = System.Drawing.Color.Transparent
        Me.ShowHorsLstBut.Enabled = False
        Me.ShowHorsLstBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowHorsLstBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHorsLstBut.ForeColor = System.Drawing.Color.DarkGreen
        Me.ShowHorsLstBut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ShowHorsLstBut.Location = New System.Drawing.Point(245, 141)
        Me.ShowHorsLstBut.Name = "ShowHorsLstBut"
        Me.ShowHorsLstBut.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.ShowHorsLstBut.Size = New System.Drawing.Size(20, 21)
        Me.ShowHorsLstBut.TabIndex = 75
        Me.ShowHorsLstBut.TabStop = False
        Me.ShowHorsLstBut.Text = "H"
        Me.ToolTip1.SetToolTip(Me.ShowHorsLstBut, "Select horse for members")
        Me.ShowHorsLstBut.UseVisualStyleBackColor = False
        '
        'FindMem
        '
        Me.FindMem.BackColor = System.Drawing.Color.Transparent
        Me.FindMem.Enabled = False
        Me.FindMem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindMem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindMem.ForeColor = System.Drawing.Color.DarkGreen
        Me.FindMem.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FindMem.Location = New System.Drawing.Point(218, 219)
        Me.FindMem.Name = "FindMem"
        Me.FindMem.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.FindMem.Size = New System.Drawing.Size(20, 21)
        Me.FindMem.TabIndex = 76
        Me.FindMem.TabStop = False
        Me.FindMem.Text = "F"
        Me.ToolTip1.SetToolTip(Me.FindMem, "Look up member NAME")
        Me.FindMem.UseVisualStyleBackColor = False
        '
        'Txt5
        '
        Me.Txt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Txt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt5.Enabled = False
        Me.Txt5.ForeColor = System.Drawing.Color.Black
        Me.Txt5.Location = New System.Drawing.Point(94, 167)
        Me.Txt5.Name = "Txt5"
        Me.Txt5.Size = New System.Drawing.Size(81, 20)
        Me.Txt5.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Txt5, "Press F12 here to accept during Add Exh.")
        '
        'GndsFees
        '
        Me.GndsFees.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.GndsFees.Enabled = False
        Me.GndsFees.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GndsFees.ForeColor = System.Drawing.Color.Black
        Me.GndsFees.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GndsFees.Location = New System.Drawing.Point(94, 420)
        Me.GndsFees.Name = "GndsFees"
        Me.GndsFees.Size = New System.Drawing.Size(84, 22)
        Me.GndsFees.TabIndex = 15
        Me.GndsFees.Text = "Grounds Fees"
        Me.ToolTip1.SetToolTip(Me.GndsFees, "Add Grounds Fees for exhibitor")
        Me.GndsFees.UseVisualStyleBackColor = False
        '
        'Txt12
        '
        Me.Txt12.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Txt12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt12.Enabled = False
        Me.Txt12.ForeColor = System.Drawing.Color.Black
        Me.Txt12.Location = New System.Drawing.Point(94, 375)
        Me.Txt12.Name = "Txt12"
        Me.Txt12.Size = New System.Drawing.Size(145, 20)
        Me.Txt12.TabIndex = 12
        '
        'Txt11
        '
        Me.Txt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Txt11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt11.Enabled = False
        Me.Txt11.ForeColor = System.Drawing.Color.Black
        Me.Txt11.Location = New System.Drawing.Point(94, 349)
        Me.Txt11.Name = "Txt11"
        Me.Txt11.Size = New System.Drawing.Size(145, 20)
        Me.Txt11.TabIndex = 11
        '
        'Txt10
        '
        Me.Txt10.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Txt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt10.Enabled = False
        Me.Txt10.ForeColor = System.Drawing.Color.Black
        Me.Txt10.Location = New System.Drawing.Point(94, 323)
        Me.Txt10.Name = "Txt10"
        Me.Txt10.Size = New System.Drawing.Size(145, 20)
        Me.Txt10.TabIndex = 10
        '
        'Txt9
        '
        Me.Txt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Txt9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt9.Enabled = False
        Me.Txt9.ForeColor = System.Drawing.Color.Black
        Me.Txt9.Location = New System.Drawing.Point(94, 297)
        Me.Txt9.Name = "Txt9"
        Me.Txt9.Size = New System.Drawing.Size(81, 20)
        Me.Txt9.TabIndex = 9
        '
        'Txt8
        '
        Me.Txt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Txt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt8.Enabled = False
        Me.Txt8.ForeColor = System.Drawing.Color.Black
        Me.Txt8.Location = New System.Drawing.Point(94, 271)
        Me.Txt8.Name = "Txt8"
        Me.Txt8.Size = New System.Drawing.Size(145, 20)
        Me.Txt8.TabIndex = 8
        '
        'Txt7
        '
        Me.Txt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Txt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt7.Enabled = False
        Me.Txt7.ForeColor = System.Drawing.Color.Black
        Me.Txt7.Location = New System.Drawing.Point(94, 245)
        Me.Txt7.Name = "Txt7"
        Me.Txt7.Size = New System.Drawing.Size(145, 20)
        Me.Txt7.TabIndex = 7
        '
        'Txt6
        '
        Me.Txt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Txt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt6.Enabled = False
        Me.Txt6.ForeColor = System.Drawing.Color.Black
        Me.Txt6.Location = New System.Drawing.Point(94, 219)
        Me.Txt6.Name = "Txt6"
        Me.Txt6.Size = New System.Drawing.Size(81, 20)
        Me.Txt6.TabIndex = 6
        '
        'Txt4
        '
        Me.Txt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Txt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt4.Enabled = False
        Me.Txt4.ForeColor = System.Drawing.Color.Black
        Me.Txt4.Location = New System.Drawing.Point(94, 193)
        Me.Txt4.Name = "Txt4"
        Me.Txt4.Size = New System.Drawing.Size(81, 20)
        Me.Txt4.TabIndex = 5
        '
        'Txt3
        '
        Me.Txt3.AcceptsReturn = True
        Me.Txt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Txt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt3.Enabled = False
        Me.Txt3.ForeColor = System.Drawing.Color.Black
        Me.Txt3.Location = New System.Drawing.Point(94, 115)
        Me.Txt3.Name = "Txt3"
        Me.Txt3.Size = New System.Drawing.Size(145, 20)
        Me.Txt3.TabIndex = 2
        '
        'TmrBluBx
        '
        Me.TmrBluBx.Interval = 500
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "BELTADOR"
        '
        'TmrSizer
        '
        Me.TmrSizer.Interval = 10
        '
        'DemModLbl
        '
        Me.DemModLbl.BackColor = System.Drawing.Color.Transparent
        Me.DemModLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemModLbl.ForeColor = System.Drawing.Color.Tomato
        Me.DemModLbl.Location = New System.Drawing.Point(220, 163)
        Me.DemModLbl.Name = "DemModLbl"
        Me.DemModLbl.Size = New System.Drawing.Size(86, 57)
        Me.DemModLbl.TabIndex = 61
        Me.DemModLbl.Text = "DEMO"
        Me.DemModLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DemModLbl.Visible = False
        '
        'TmrClonNam
        '
        Me.TmrClonNam.Interval = 10
        '
        'TmrHorsPik
        '
        Me.TmrHorsPik.Interval = 10
        '
        'PicBxTst
        '
        Me.PicBxTst.Location = New System.Drawing.Point(0, 224)
        Me.PicBxTst.Name = "PicBxTst"
        Me.PicBxTst.Size = New System.Drawing.Size(33, 29)
        Me.PicBxTst.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBxTst.TabIndex = 62
        Me.PicBxTst.TabStop = False
        Me.PicBxTst.Visible = False
        '
        'PanelToSpeedUpBlink
        '
        Me.PanelToSpeedUpBlink.BackColor = System.Drawing.Color.Transparent
        Me.PanelToSpeedUpBlink.Controls.Add(Me.DLbox)
        Me.PanelToSpeedUpBlink.Location = New System.Drawing.Point(160, 31)
        Me.PanelToSpeedUpBlink.Name = "PanelToSpeedUpBlink"
        Me.PanelToSpeedUpBlink.Size = New System.Drawing.Size(85, 113)
        Me.PanelToSpeedUpBlink.TabIndex = 64
        Me.PanelToSpeedUpBlink.Visible = False
        '
        'DLbox
        '
        Me.DLbox.BackColor = System.Drawing.Color.Transparent
        Me.DLbox.ErrorImage = Nothing
        Me.DLbox.Location = New System.Drawing.Point(26, 54)
        Me.DLbox.Name = "DLbox"
        Me.DLbox.Size = New System.Drawing.Size(20, 20)
        Me.DLbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DLbox.TabIndex = 66
        Me.DLbox.TabStop = False
        Me.DLbox.Visible = False
        '
        'RegDeclare
        '
        Me.RegDeclare.BackColor = System.Drawing.Color.Transparent
        Me.RegDeclare.ForeColor = System.Drawing.Color.Gray
        Me.RegDeclare.Location = New System.Drawing.Point(13, 503)
        Me.RegDeclare.Name = "RegDeclare"
        Me.RegDeclare.Size = New System.Drawing.Size(286, 15)
        Me.RegDeclare.TabIndex = 66
        Me.RegDeclare.Text = "Registered to:"
        '
        'BluBox
        '
        Me.BluBox.Location = New System.Drawing.Point(0, 259)
        Me.BluBox.Name = "BluBox"
        Me.BluBox.Size = New System.Drawing.Size(33, 29)
        Me.BluBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BluBox.TabIndex = 67
        Me.BluBox.TabStop = False
        Me.BluBox.Visible = False
        '
        'Txt2
        '
        Me.Txt2.AcceptsReturn = True
        Me.Txt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Txt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt2.Enabled = False
        Me.Txt2.ForeColor = System.Drawing.Color.Black
        Me.Txt2.Location = New System.Drawing.Point(94, 141)
        Me.Txt2.Name = "Txt2"
        Me.Txt2.Size = New System.Drawing.Size(145, 20)
        Me.Txt2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(13, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Horse Name"
        '
        'CompressTimer
        '
        Me.CompressTimer.Interval = 5000
        '
        'WhtBox
        '
        Me.WhtBox.Location = New System.Drawing.Point(0, 294)
        Me.WhtBox.Name = "WhtBox"
        Me.WhtBox.Size = New System.Drawing.Size(33, 29)
        Me.WhtBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WhtBox.TabIndex = 78
        Me.WhtBox.TabStop = False
        Me.WhtBox.Visible = False
        '
        'TmrWhtBx
        '
        Me.TmrWhtBx.Interval = 50
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.RecCnt)
        Me.Panel1.Location = New System.Drawing.Point(585, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(154, 28)
        Me.Panel1.TabIndex = 94
        '
        'AddButt
        '
        Me.AddButt.Enabled = False
        Me.AddButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.AddButt.Image = CType(resources.GetObject("AddButt.Image"), System.Drawing.Image)
        Me.AddButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AddButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddButt.Name = "AddButt"
        Me.AddButt.Size = New System.Drawing.Size(30, 41)
        Me.AddButt.Text = "Add"
        Me.AddButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AddButt.ToolTipText = "Add an Entry"
        '
        'ReportsButt
        '
        Me.ReportsButt.Enabled = False
        Me.ReportsButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.ReportsButt.Image = CType(resources.GetObject("ReportsButt.Image"), System.Drawing.Image)
        Me.ReportsButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ReportsButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReportsButt.Name = "ReportsButt"
        Me.ReportsButt.Size = New System.Drawing.Size(49, 41)
        Me.ReportsButt.Text = "Reports"
        Me.ReportsButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ReportsButt.ToolTipText = "Open Report screen"
        '
        'MembersButt
        '
        Me.MembersButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.MembersButt.Image = CType(resources.GetObject("MembersButt.Image"), System.Drawing.Image)
        Me.MembersButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MembersButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MembersButt.Name = "MembersButt"
        Me.MembersButt.Size = New System.Drawing.Size(54, 41)
        Me.MembersButt.Text = "Members"
        Me.MembersButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MembersButt.ToolTipText = "Open Member screen"
        '
        'ClassesButt
        '
        Me.ClassesButt.Enabled = False
        Me.ClassesButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.ClassesButt.Image = CType(resources.GetObject("ClassesButt.Image"), System.Drawing.Image)
        Me.ClassesButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ClassesButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClassesButt.Name = "ClassesButt"
        Me.ClassesButt.Size = New System.Drawing.Size(47, 41)
        Me.ClassesButt.Text = "Classes"
        Me.ClassesButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ClassesButt.ToolTipText = "Edit Classes"
        '
        'DeleteButt
        '
        Me.DeleteButt.Enabled = False
        Me.DeleteButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DeleteButt.Image = CType(resources.GetObject("DeleteButt.Image"), System.Drawing.Image)
        Me.DeleteButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButt.Name = "DeleteButt"
        Me.DeleteButt.Size = New System.Drawing.Size(42, 41)
        Me.DeleteButt.Text = "Delete"
        Me.DeleteButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DeleteButt.ToolTipText = "Delete an Entry"
        '
        'WinnersButt
        '
        Me.WinnersButt.Enabled = False
        Me.WinnersButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.WinnersButt.Image = CType(resources.GetObject("WinnersButt.Image"), System.Drawing.Image)
        Me.WinnersButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.WinnersButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WinnersButt.Name = "WinnersButt"
        Me.WinnersButt.Size = New System.Drawing.Size(50, 41)
        Me.WinnersButt.Text = "Winners"
        Me.WinnersButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.WinnersButt.ToolTipText = "Enter Winners for a class"
        '
        'MOSButt
        '
        Me.MOSButt.Enabled = False
        Me.MOSButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.MOSButt.Image = CType(resources.GetObject("MOSButt.Image"), System.Drawing.Image)
        Me.MOSButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MOSButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MOSButt.Name = "MOSButt"
        Me.MOSButt.Size = New System.Drawing.Size(33, 41)
        Me.MOSButt.Text = "MOS"
        Me.MOSButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MOSButt.ToolTipText = "Enter MOS scores for a class"
        '
        'ScoreButt
        '
        Me.ScoreButt.Enabled = False
        Me.ScoreButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.ScoreButt.Image = CType(resources.GetObject("ScoreButt.Image"), System.Drawing.Image)
        Me.ScoreButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ScoreButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ScoreButt.Name = "ScoreButt"
        Me.ScoreButt.Size = New System.Drawing.Size(38, 41)
        Me.ScoreButt.Text = "Score"
        Me.ScoreButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ScoreButt.ToolTipText = "Print a Score sheet"
        '
        'CheckoutButt
        '
        Me.CheckoutButt.Enabled = False
        Me.CheckoutButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.CheckoutButt.Image = CType(resources.GetObject("CheckoutButt.Image"), System.Drawing.Image)
        Me.CheckoutButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CheckoutButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CheckoutButt.Name = "CheckoutButt"
        Me.CheckoutButt.Size = New System.Drawing.Size(56, 41)
        Me.CheckoutButt.Text = "Checkout"
        Me.CheckoutButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CheckoutButt.ToolTipText = "Checkout current Exhibitor"
        '
        'SearchButt
        '
        Me.SearchButt.Enabled = False
        Me.SearchButt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.SearchButt.Image = CType(resources.GetObject("SearchButt.Image"), System.Drawing.Image)
        Me.SearchButt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchButt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchButt.Name = "SearchButt"
        Me.SearchButt.Size = New System.Drawing.Size(44, 41)
        Me.SearchButt.Text = "Search"
        Me.SearchButt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SearchButt.ToolTipText = "Search the show database"
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.Red
        Me.ToolStrip.BackgroundImage = My.Resources.Resources.BarBGraised
        Me.ToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddButt, Me.ReportsButt, Me.MembersButt, Me.ClassesButt, Me.DeleteButt, Me.WinnersButt, Me.MOSButt, Me.ScoreButt, Me.CheckoutButt, Me.SearchButt})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Padding = New System.Windows.Forms.Padding(30, 1, 1, 3)
        Me.ToolStrip.Size = New System.Drawing.Size(792, 48)
        Me.ToolStrip.TabIndex = 2
        Me.ToolStrip.Text = "ToolStrip"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.FrmBG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(792, 548)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.WhtBox)
        Me.Controls.Add(Me.GndsFees)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.FindMem)
        Me.Controls.Add(Me.Txt2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ShowHorsLstBut)
        Me.Controls.Add(Me.BluBox)
        Me.Controls.Add(Me.RegDeclare)
        Me.Controls.Add(Me.PicBxTst)
        Me.Controls.Add(Me.DemModLbl)
        Me.Controls.Add(Me.StateDef)
        Me.Controls.Add(Me.LookUpMem)
        Me.Controls.Add(Me.MultiClsBut)
        Me.Controls.Add(Me.Txt12)
        Me.Controls.Add(Me.Txt11)
        Me.Controls.Add(Me.Txt10)
        Me.Controls.Add(Me.Txt9)
        Me.Controls.Add(Me.Txt8)
        Me.Controls.Add(Me.Txt7)
        Me.Controls.Add(Me.Txt6)
        Me.Controls.Add(Me.Txt5)
        Me.Controls.Add(Me.Txt4)
        Me.Controls.Add(Me.Txt3)
        Me.Controls.Add(Me.UpdBut)
        Me.Controls.Add(Me.OKBut)
        Me.Controls.Add(Me.CanBut)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.PanelToSpeedUpBlink)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MinimumSize = New System.Drawing.Size(798, 570)
        Me.Name = "Main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.SSTab1.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        CType(Me.Grid_P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab2.ResumeLayout(False)
        CType(Me.Grid_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab3.ResumeLayout(False)
        Me.Tab4.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBxTst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelToSpeedUpBlink.ResumeLayout(False)
        CType(Me.DLbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BluBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhtBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
