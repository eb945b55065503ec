Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrançaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.UsbStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timedebug = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PasswordTextbox1 = New TALLENIA.PasswordTextbox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Button1Load = New System.Windows.Forms.ToolStripButton()
        Me.Button2Save = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button3Read = New System.Windows.Forms.ToolStripButton()
        Me.Button4Write = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button5Msd = New System.Windows.Forms.ToolStripButton()
        Me.Button6Usb = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button7UpdateFw = New System.Windows.Forms.ToolStripButton()
        Me.Button8Restart = New System.Windows.Forms.ToolStripButton()
        Me.Button9Factory = New System.Windows.Forms.ToolStripButton()
        Me.TimerStatus = New System.Windows.Forms.Timer(Me.components)
        Me.Outputs1 = New TALLENIA.Outputs()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Sinottico1 = New TALLENIA.sinottico()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SmsUsersPanel1 = New TALLENIA.SmsUsersPanel()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Inputs1 = New TALLENIA.Inputs()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.Aninputs1 = New TALLENIA.aninputs()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.RingUsersPanel1 = New TALLENIA.RingUsersPanel()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Powerfail1 = New TALLENIA.powerfail()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelSimCredit = New System.Windows.Forms.Label()
        Me.Credit1 = New TALLENIA.credit()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelSequentialDelay1 = New System.Windows.Forms.Label()
        Me.LabelSystemClock1 = New System.Windows.Forms.Label()
        Me.ButtonSystemClock = New System.Windows.Forms.Button()
        Me.LabelSystemClock2 = New System.Windows.Forms.Label()
        Me.LabelSequentialDelay2 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.Logic1 = New TALLENIA.logic()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage()
        Me.Periodic_sms1 = New TALLENIA.periodic_sms()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.TimerUSB = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(Global.TALLENIA.WaitForm1), True, True)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage12.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator7, Me.PrintToolStripMenuItem, Me.ToolStripSeparator6, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        'LoadToolStripMenuItem
        Me.LoadToolStripMenuItem.Image = CType(resources.GetObject("LoadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.LoadToolStripMenuItem.Text = "Load data"
        'SaveToolStripMenuItem
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.SaveToolStripMenuItem.Text = "Save data"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(123, 6)
        Me.ToolStripSeparator7.Visible = False
        'PrintToolStripMenuItem
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        Me.PrintToolStripMenuItem.Visible = False
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(123, 6)
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        'OptionToolStripMenuItem
        Me.OptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedModeToolStripMenuItem, Me.ToolStripSeparator3, Me.LanguageToolStripMenuItem})
        Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
        Me.OptionToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionToolStripMenuItem.Text = "Options"
        'AdvancedModeToolStripMenuItem
        Me.AdvancedModeToolStripMenuItem.Image = CType(resources.GetObject("AdvancedModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdvancedModeToolStripMenuItem.Name = "AdvancedModeToolStripMenuItem"
        Me.AdvancedModeToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AdvancedModeToolStripMenuItem.Text = "Advanced Mode"
        Me.AdvancedModeToolStripMenuItem.Visible = False
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(158, 6)
        Me.ToolStripSeparator3.Visible = False
        'LanguageToolStripMenuItem
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeutschToolStripMenuItem, Me.EnglishToolStripMenuItem, Me.FrançaisToolStripMenuItem, Me.ItalianoToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Image = CType(resources.GetObject("LanguageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LanguageToolStripMenuItem.Text = "Language"
        'DeutschToolStripMenuItem
        Me.DeutschToolStripMenuItem.Image = CType(resources.GetObject("DeutschToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeutschToolStripMenuItem.Name = "DeutschToolStripMenuItem"
        Me.DeutschToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.DeutschToolStripMenuItem.Text = "Deutsch"
        'EnglishToolStripMenuItem
        Me.EnglishToolStripMenuItem.Image = CType(resources.GetObject("EnglishToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        'FrançaisToolStripMenuItem
        Me.FrançaisToolStripMenuItem.Image = CType(resources.GetObject("FrançaisToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FrançaisToolStripMenuItem.Name = "FrançaisToolStripMenuItem"
        Me.FrançaisToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.FrançaisToolStripMenuItem.Text = "Français"
        'ItalianoToolStripMenuItem
        Me.ItalianoToolStripMenuItem.Image = CType(resources.GetObject("ItalianoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItalianoToolStripMenuItem.Name = "ItalianoToolStripMenuItem"
        Me.ItalianoToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ItalianoToolStripMenuItem.Text = "Italiano"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsersGuideToolStripMenuItem, Me.QuickToolStripMenuItem, Me.UpdatesToolStripMenuItem, Me.ToolStripSeparator2, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        'UsersGuideToolStripMenuItem
        Me.UsersGuideToolStripMenuItem.Image = CType(resources.GetObject("UsersGuideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.UsersGuideToolStripMenuItem.Text = "User's guide"
        'QuickToolStripMenuItem
        Me.QuickToolStripMenuItem.Image = CType(resources.GetObject("QuickToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuickToolStripMenuItem.Name = "QuickToolStripMenuItem"
        Me.QuickToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.QuickToolStripMenuItem.Text = "Quick reference"
        'UpdatesToolStripMenuItem
        Me.UpdatesToolStripMenuItem.Enabled = False
        Me.UpdatesToolStripMenuItem.Image = CType(resources.GetObject("UpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.UpdatesToolStripMenuItem.Text = "Check for updates..."
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        'StatusStrip1
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsbStatus, Me.Timedebug})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 551)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        'UsbStatus
        Me.UsbStatus.AutoSize = False
        Me.UsbStatus.Image = My.Resources2.Resources.usb_disconnected_16
        Me.UsbStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UsbStatus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UsbStatus.Name = "UsbStatus"
        Me.UsbStatus.Size = New System.Drawing.Size(777, 17)
        Me.UsbStatus.Spring = True
        Me.UsbStatus.Text = "USB disconnected"
        Me.UsbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Timedebug
        Me.Timedebug.Name = "Timedebug"
        Me.Timedebug.Size = New System.Drawing.Size(0, 17)
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(35, 47)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        'PasswordTextbox1
        Me.PasswordTextbox1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextbox1.Location = New System.Drawing.Point(65, 43)
        Me.PasswordTextbox1.MaxLength = 4
        Me.PasswordTextbox1.Name = "PasswordTextbox1"
        Me.PasswordTextbox1.ShortcutsEnabled = False
        Me.PasswordTextbox1.Size = New System.Drawing.Size(100, 32)
        Me.PasswordTextbox1.TabIndex = 1
        Me.PasswordTextbox1.Text = "0000"
        Me.PasswordTextbox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ToolStrip1
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Button1Load, Me.Button2Save, Me.ToolStripSeparator4, Me.Button3Read, Me.Button4Write, Me.ToolStripSeparator5, Me.Button5Msd, Me.Button6Usb, Me.ToolStripSeparator1, Me.Button7UpdateFw, Me.Button8Restart, Me.Button9Factory})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 6)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 35)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        'Button1Load
        Me.Button1Load.AutoSize = False
        Me.Button1Load.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button1Load.Image = CType(resources.GetObject("Button1Load.Image"), System.Drawing.Image)
        Me.Button1Load.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button1Load.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button1Load.Name = "Button1Load"
        Me.Button1Load.Size = New System.Drawing.Size(48, 32)
        Me.Button1Load.Text = "Load data"
        Me.Button1Load.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'Button2Save
        Me.Button2Save.AutoSize = False
        Me.Button2Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button2Save.Image = CType(resources.GetObject("Button2Save.Image"), System.Drawing.Image)
        Me.Button2Save.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button2Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button2Save.Name = "Button2Save"
        Me.Button2Save.Size = New System.Drawing.Size(48, 32)
        Me.Button2Save.Text = "Save data"
        Me.Button2Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 35)
        'Button3Read
        Me.Button3Read.AutoSize = False
        Me.Button3Read.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button3Read.Image = CType(resources.GetObject("Button3Read.Image"), System.Drawing.Image)
        Me.Button3Read.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button3Read.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button3Read.Name = "Button3Read"
        Me.Button3Read.Size = New System.Drawing.Size(48, 32)
        Me.Button3Read.Text = "Read data"
        Me.Button3Read.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'Button4Write
        Me.Button4Write.AutoSize = False
        Me.Button4Write.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button4Write.Image = CType(resources.GetObject("Button4Write.Image"), System.Drawing.Image)
        Me.Button4Write.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button4Write.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button4Write.Name = "Button4Write"
        Me.Button4Write.Size = New System.Drawing.Size(48, 32)
        Me.Button4Write.Text = "Write data"
        Me.Button4Write.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 35)
        'Button5Msd
        Me.Button5Msd.AutoSize = False
        Me.Button5Msd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button5Msd.Image = CType(resources.GetObject("Button5Msd.Image"), System.Drawing.Image)
        Me.Button5Msd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button5Msd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button5Msd.Name = "Button5Msd"
        Me.Button5Msd.Size = New System.Drawing.Size(48, 32)
        Me.Button5Msd.Text = "SD Mode"
        Me.Button5Msd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'Button6Usb
        Me.Button6Usb.AutoSize = False
        Me.Button6Usb.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button6Usb.Image = CType(resources.GetObject("Button6Usb.Image"), System.Drawing.Image)
        Me.Button6Usb.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button6Usb.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button6Usb.Name = "Button6Usb"
        Me.Button6Usb.Size = New System.Drawing.Size(48, 32)
        Me.Button6Usb.Text = "USB mode"
        Me.Button6Usb.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        'Button7UpdateFw
        Me.Button7UpdateFw.AutoSize = False
        Me.Button7UpdateFw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button7UpdateFw.Enabled = False
        Me.Button7UpdateFw.Image = CType(resources.GetObject("Button7UpdateFw.Image"), System.Drawing.Image)
        Me.Button7UpdateFw.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button7UpdateFw.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button7UpdateFw.Name = "Button7UpdateFw"
        Me.Button7UpdateFw.Size = New System.Drawing.Size(48, 32)
        Me.Button7UpdateFw.Text = "Update"
        Me.Button7UpdateFw.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'Button8Restart
        Me.Button8Restart.AutoSize = False
        Me.Button8Restart.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button8Restart.Image = CType(resources.GetObject("Button8Restart.Image"), System.Drawing.Image)
        Me.Button8Restart.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button8Restart.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button8Restart.Name = "Button8Restart"
        Me.Button8Restart.Size = New System.Drawing.Size(48, 32)
        Me.Button8Restart.Text = "Restart"
        Me.Button8Restart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'Button9Factory
        Me.Button9Factory.AutoSize = False
        Me.Button9Factory.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Button9Factory.Image = CType(resources.GetObject("Button9Factory.Image"), System.Drawing.Image)
        Me.Button9Factory.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button9Factory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button9Factory.Name = "Button9Factory"
        Me.Button9Factory.Size = New System.Drawing.Size(48, 32)
        Me.Button9Factory.Text = "Reset"
        Me.Button9Factory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button9Factory.ToolTipText = "Factory Settings"
        'TimerStatus
        Me.TimerStatus.Interval = 3000
        'Outputs1
        Me.Outputs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Outputs1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Outputs1.Location = New System.Drawing.Point(16, 12)
        Me.Outputs1.Name = "Outputs1"
        Me.Outputs1.Size = New System.Drawing.Size(644, 462)
        Me.Outputs1.TabIndex = 0
        'XtraTabControl1
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 59)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(6)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(792, 492)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage12, Me.XtraTabPage6})
        'XtraTabPage1
        Me.XtraTabPage1.Controls.Add(Me.Sinottico1)
        Me.XtraTabPage1.Image = CType(resources.GetObject("XtraTabPage1.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage1.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage1.Text = "System status"
        'Sinottico1
        Me.Sinottico1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sinottico1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sinottico1.Location = New System.Drawing.Point(6, 6)
        Me.Sinottico1.Name = "Sinottico1"
        Me.Sinottico1.Size = New System.Drawing.Size(660, 474)
        Me.Sinottico1.TabIndex = 0
        'XtraTabPage2
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Image = CType(resources.GetObject("XtraTabPage2.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(12)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.XtraTabPage2.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage2.Text = "Users"
        'GroupBox1
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.PasswordTextbox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(641, 119)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SYSTEM SETTINGS"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(62, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "SYSTEM PASSWORD"
        Me.Label2.Visible = False
        'GroupBox2
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.SmsUsersPanel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(641, 330)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "USERS"
        'SmsUsersPanel1
        Me.SmsUsersPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SmsUsersPanel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsUsersPanel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SmsUsersPanel1.Location = New System.Drawing.Point(3, 17)
        Me.SmsUsersPanel1.Name = "SmsUsersPanel1"
        Me.SmsUsersPanel1.Size = New System.Drawing.Size(635, 310)
        Me.SmsUsersPanel1.TabIndex = 3
        'XtraTabPage3
        Me.XtraTabPage3.AllowTouchScroll = True
        Me.XtraTabPage3.AutoScroll = True
        Me.XtraTabPage3.Controls.Add(Me.Inputs1)
        Me.XtraTabPage3.Image = CType(resources.GetObject("XtraTabPage3.Image"), System.Drawing.Image)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage3.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage3.Text = "Digital Inputs"
        'Inputs1
        Me.Inputs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Inputs1.Location = New System.Drawing.Point(6, 6)
        Me.Inputs1.Name = "Inputs1"
        Me.Inputs1.Size = New System.Drawing.Size(660, 474)
        Me.Inputs1.TabIndex = 0
        'XtraTabPage4
        Me.XtraTabPage4.Controls.Add(Me.Aninputs1)
        Me.XtraTabPage4.Image = CType(resources.GetObject("XtraTabPage4.Image"), System.Drawing.Image)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage4.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage4.Text = "Analog Inputs"
        'Aninputs1
        Me.Aninputs1.AutoSize = True
        Me.Aninputs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aninputs1.Location = New System.Drawing.Point(6, 6)
        Me.Aninputs1.Name = "Aninputs1"
        Me.Aninputs1.Size = New System.Drawing.Size(660, 474)
        Me.Aninputs1.TabIndex = 0
        'XtraTabPage5
        Me.XtraTabPage5.Controls.Add(Me.Outputs1)
        Me.XtraTabPage5.Image = CType(resources.GetObject("XtraTabPage5.Image"), System.Drawing.Image)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Padding = New System.Windows.Forms.Padding(16, 12, 12, 12)
        Me.XtraTabPage5.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage5.Text = "Relays"
        'XtraTabPage12
        Me.XtraTabPage12.Controls.Add(Me.RingUsersPanel1)
        Me.XtraTabPage12.Image = CType(resources.GetObject("XtraTabPage12.Image"), System.Drawing.Image)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Padding = New System.Windows.Forms.Padding(12)
        Me.XtraTabPage12.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage12.Text = "Ring Mode"
        'RingUsersPanel1
        Me.RingUsersPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RingUsersPanel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingUsersPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.RingUsersPanel1.Location = New System.Drawing.Point(12, 12)
        Me.RingUsersPanel1.Name = "RingUsersPanel1"
        Me.RingUsersPanel1.Size = New System.Drawing.Size(648, 462)
        Me.RingUsersPanel1.TabIndex = 0
        'XtraTabPage6
        Me.XtraTabPage6.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage6.Image = CType(resources.GetObject("XtraTabPage6.Image"), System.Drawing.Image)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage6.Size = New System.Drawing.Size(672, 486)
        Me.XtraTabPage6.Text = "Options"
        'XtraTabControl2
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl2.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl2.Location = New System.Drawing.Point(6, 6)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage7
        Me.XtraTabControl2.Size = New System.Drawing.Size(660, 474)
        Me.XtraTabControl2.TabIndex = 10
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11})
        'XtraTabPage7
        Me.XtraTabPage7.Controls.Add(Me.TextBox1)
        Me.XtraTabPage7.Controls.Add(Me.Powerfail1)
        Me.XtraTabPage7.Image = CType(resources.GetObject("XtraTabPage7.Image"), System.Drawing.Image)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(556, 468)
        Me.XtraTabPage7.Text = "Power Failure"
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(42, 248)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(454, 185)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.WordWrap = False
        'Powerfail1
        Me.Powerfail1.Location = New System.Drawing.Point(19, 19)
        Me.Powerfail1.Name = "Powerfail1"
        Me.Powerfail1.Power_down_text = New Byte() {CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte)}
        Me.Powerfail1.Power_up_text = New Byte() {CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), _
            CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte), CType(0, Byte)}
        Me.Powerfail1.Size = New System.Drawing.Size(501, 198)
        Me.Powerfail1.TabIndex = 0
        'XtraTabPage8
        Me.XtraTabPage8.Controls.Add(Me.LabelSimCredit)
        Me.XtraTabPage8.Controls.Add(Me.Credit1)
        Me.XtraTabPage8.Image = CType(resources.GetObject("XtraTabPage8.Image"), System.Drawing.Image)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(556, 468)
        Me.XtraTabPage8.Text = "Sim credit"
        'LabelSimCredit
        Me.LabelSimCredit.AutoSize = True
        Me.LabelSimCredit.BackColor = System.Drawing.Color.Transparent
        Me.LabelSimCredit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSimCredit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LabelSimCredit.Location = New System.Drawing.Point(21, 18)
        Me.LabelSimCredit.Name = "LabelSimCredit"
        Me.LabelSimCredit.Size = New System.Drawing.Size(132, 13)
        Me.LabelSimCredit.TabIndex = 95
        Me.LabelSimCredit.Text = "SIM credit notification"
        'Credit1
        Me.Credit1.AutoSize = True
        Me.Credit1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Credit1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credit1.Location = New System.Drawing.Point(16, 38)
        Me.Credit1.Name = "Credit1"
        Me.Credit1.Size = New System.Drawing.Size(187, 211)
        Me.Credit1.TabIndex = 0
        'XtraTabPage9
        Me.XtraTabPage9.Controls.Add(Me.Label8)
        Me.XtraTabPage9.Controls.Add(Me.Label7)
        Me.XtraTabPage9.Controls.Add(Me.LabelSequentialDelay1)
        Me.XtraTabPage9.Controls.Add(Me.LabelSystemClock1)
        Me.XtraTabPage9.Controls.Add(Me.ButtonSystemClock)
        Me.XtraTabPage9.Controls.Add(Me.LabelSystemClock2)
        Me.XtraTabPage9.Controls.Add(Me.LabelSequentialDelay2)
        Me.XtraTabPage9.Controls.Add(Me.NumericUpDown1)
        Me.XtraTabPage9.Image = CType(resources.GetObject("XtraTabPage9.Image"), System.Drawing.Image)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(556, 468)
        Me.XtraTabPage9.Text = "System clock"
        'Label8
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(12, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 33)
        Me.Label8.TabIndex = 99
        'Label7
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(12, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 33)
        Me.Label7.TabIndex = 98
        'LabelSequentialDelay1
        Me.LabelSequentialDelay1.AutoSize = True
        Me.LabelSequentialDelay1.BackColor = System.Drawing.Color.Transparent
        Me.LabelSequentialDelay1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSequentialDelay1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LabelSequentialDelay1.Location = New System.Drawing.Point(22, 95)
        Me.LabelSequentialDelay1.Name = "LabelSequentialDelay1"
        Me.LabelSequentialDelay1.Size = New System.Drawing.Size(101, 13)
        Me.LabelSequentialDelay1.TabIndex = 97
        Me.LabelSequentialDelay1.Text = "Sequential delay"
        'LabelSystemClock1
        Me.LabelSystemClock1.AutoSize = True
        Me.LabelSystemClock1.BackColor = System.Drawing.Color.Transparent
        Me.LabelSystemClock1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSystemClock1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LabelSystemClock1.Location = New System.Drawing.Point(21, 18)
        Me.LabelSystemClock1.Name = "LabelSystemClock1"
        Me.LabelSystemClock1.Size = New System.Drawing.Size(125, 13)
        Me.LabelSystemClock1.TabIndex = 96
        Me.LabelSystemClock1.Text = "System clock setting"
        'ButtonSystemClock
        Me.ButtonSystemClock.AutoSize = True
        Me.ButtonSystemClock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonSystemClock.Location = New System.Drawing.Point(49, 43)
        Me.ButtonSystemClock.MinimumSize = New System.Drawing.Size(100, 25)
        Me.ButtonSystemClock.Name = "ButtonSystemClock"
        Me.ButtonSystemClock.Size = New System.Drawing.Size(100, 25)
        Me.ButtonSystemClock.TabIndex = 8
        Me.ButtonSystemClock.Text = "Set"
        Me.ButtonSystemClock.UseVisualStyleBackColor = True
        'LabelSystemClock2
        Me.LabelSystemClock2.AutoSize = True
        Me.LabelSystemClock2.Location = New System.Drawing.Point(174, 49)
        Me.LabelSystemClock2.Name = "LabelSystemClock2"
        Me.LabelSystemClock2.Size = New System.Drawing.Size(222, 13)
        Me.LabelSystemClock2.TabIndex = 10
        Me.LabelSystemClock2.Text = "it sets the system clock to the current time"
        'LabelSequentialDelay2
        Me.LabelSequentialDelay2.AutoSize = True
        Me.LabelSequentialDelay2.Location = New System.Drawing.Point(127, 128)
        Me.LabelSequentialDelay2.Name = "LabelSequentialDelay2"
        Me.LabelSequentialDelay2.Size = New System.Drawing.Size(48, 13)
        Me.LabelSequentialDelay2.TabIndex = 10
        Me.LabelSequentialDelay2.Text = "minutes"
        'NumericUpDown1
        Me.NumericUpDown1.Location = New System.Drawing.Point(49, 123)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown1.TabIndex = 12
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'XtraTabPage10
        Me.XtraTabPage10.Controls.Add(Me.Logic1)
        Me.XtraTabPage10.Controls.Add(Me.Label1)
        Me.XtraTabPage10.Image = CType(resources.GetObject("XtraTabPage10.Image"), System.Drawing.Image)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.PageVisible = False
        Me.XtraTabPage10.Size = New System.Drawing.Size(556, 468)
        Me.XtraTabPage10.Text = "Inputs"
        'Logic1
        Me.Logic1.Array = CType(0, Byte)
        Me.Logic1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logic1.Location = New System.Drawing.Point(25, 49)
        Me.Logic1.Name = "Logic1"
        Me.Logic1.Size = New System.Drawing.Size(343, 79)
        Me.Logic1.TabIndex = 98
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(22, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Digital inputs logic"
        'XtraTabPage11
        Me.XtraTabPage11.Controls.Add(Me.Periodic_sms1)
        Me.XtraTabPage11.Image = CType(resources.GetObject("XtraTabPage11.Image"), System.Drawing.Image)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(556, 468)
        Me.XtraTabPage11.Text = "SMS Timer"
        'Periodic_sms1
        Me.Periodic_sms1.Location = New System.Drawing.Point(12, 13)
        Me.Periodic_sms1.Name = "Periodic_sms1"
        Me.Periodic_sms1.Size = New System.Drawing.Size(361, 299)
        Me.Periodic_sms1.TabIndex = 0
        'ProgressBarControl1
        Me.ProgressBarControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.Location = New System.Drawing.Point(655, 3)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.AllowFocused = False
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgressBarControl1.Properties.AutoHeight = True
        Me.ProgressBarControl1.Properties.EndColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ProgressBarControl1.Properties.LookAndFeel.SkinName = "VS2010"
        Me.ProgressBarControl1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Properties.StartColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.ProgressBarControl1.Properties.Step = 1
        Me.ProgressBarControl1.Size = New System.Drawing.Size(126, 18)
        Me.ProgressBarControl1.TabIndex = 1
        'TimerUSB
        Me.TimerUSB.Enabled = True
        Me.TimerUSB.Interval = 3000
        'PrintPreviewDialog1
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.UseAntiAlias = True
        Me.PrintPreviewDialog1.Visible = False
        'PrintDialog1
        Me.PrintDialog1.UseEXDialog = True
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 700)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TALLENIA V2.0.4"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage12.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage7.PerformLayout()
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage8.PerformLayout()
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage9.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        Me.XtraTabPage10.PerformLayout()
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
