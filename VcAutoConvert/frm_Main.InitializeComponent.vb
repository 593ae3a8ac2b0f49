Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tb_Monitor = New System.Windows.Forms.TabPage
        Me.AxGdViewer1 = New AxGdPicturePro5.AxGdViewer
        Me.chk_Debug = New System.Windows.Forms.CheckBox
        Me.chk_Logging = New System.Windows.Forms.CheckBox
        Me.chk_AutoStart = New System.Windows.Forms.CheckBox
        Me.txt_Extension = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chk_Subdir = New System.Windows.Forms.CheckBox
        Me.cmd_Browse_Monitor = New System.Windows.Forms.Button
        Me.txt_Monitor = New System.Windows.Forms.TextBox
        Me.lbl_Directory = New System.Windows.Forms.Label
        Me.tb_Convert = New System.Windows.Forms.TabPage
        Me.txt_DefaultOutputDir = New System.Windows.Forms.TextBox
        Me.cmd_BrowseOutputDef = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chk_Grayscale = New System.Windows.Forms.CheckBox
        Me.rdb_24Bit = New System.Windows.Forms.RadioButton
        Me.rdb_8Bit = New System.Windows.Forms.RadioButton
        Me.rdb_4Bit = New System.Windows.Forms.RadioButton
        Me.rdb_1Bit = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txt_UserHeight = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txt_UserWidth = New System.Windows.Forms.TextBox
        Me.chk_OrigSize = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmb_PaperSize = New System.Windows.Forms.ComboBox
        Me.chk_KillSource = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmb_TargetFormat = New System.Windows.Forms.ComboBox
        Me.cmd_Browse_Convert = New System.Windows.Forms.Button
        Me.txt_Convert = New System.Windows.Forms.TextBox
        Me.lbl_Convert = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_Watermark = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmd_Color = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.num_Blue = New System.Windows.Forms.NumericUpDown
        Me.num_Green = New System.Windows.Forms.NumericUpDown
        Me.num_Red = New System.Windows.Forms.NumericUpDown
        Me.chk_Watermark = New System.Windows.Forms.CheckBox
        Me.cmd_Browse_Logo = New System.Windows.Forms.Button
        Me.txt_Logo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_Batch = New System.Windows.Forms.TabPage
        Me.cmd_ClearList = New System.Windows.Forms.Button
        Me.cmd_BrowseOutput = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_OutputDir = New System.Windows.Forms.TextBox
        Me.cmd_BatchStart = New System.Windows.Forms.Button
        Me.cmd_BatchDown = New System.Windows.Forms.Button
        Me.cmd_BatchUp = New System.Windows.Forms.Button
        Me.cmd_RemBatch = New System.Windows.Forms.Button
        Me.cmd_AddBatch = New System.Windows.Forms.Button
        Me.lst_Batch = New System.Windows.Forms.ListBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.cmd_Start = New System.Windows.Forms.Button
        Me.cmd_Stop = New System.Windows.Forms.Button
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher
        Me.EventLog1 = New System.Diagnostics.EventLog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.dlg_OpenBatchFile = New System.Windows.Forms.OpenFileDialog
        Me.Label6 = New System.Windows.Forms.Label
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.TabControl1.SuspendLayout()
        Me.tb_Monitor.SuspendLayout()
        CType(Me.AxGdViewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tb_Convert.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tb_Watermark.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.num_Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_Red, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tb_Batch.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7, Me.MenuItem8, Me.MenuItem10, Me.MenuItem9, Me.MenuItem5, Me.MenuItem6, Me.MenuItem4})
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 6
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.tb_Monitor)
        Me.TabControl1.Controls.Add(Me.tb_Convert)
        Me.TabControl1.Controls.Add(Me.tb_Watermark)
        Me.TabControl1.Controls.Add(Me.tb_Batch)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.TabControl1, resources.GetString("TabControl1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TabControl1, CType(resources.GetObject("TabControl1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TabControl1, resources.GetString("TabControl1.HelpString"))
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl1, CType(resources.GetObject("TabControl1.ShowHelp"), Boolean))
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'tb_Monitor
        '
        Me.tb_Monitor.AccessibleDescription = resources.GetString("tb_Monitor.AccessibleDescription")
        Me.tb_Monitor.AccessibleName = resources.GetString("tb_Monitor.AccessibleName")
        Me.tb_Monitor.Anchor = CType(resources.GetObject("tb_Monitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tb_Monitor.AutoScroll = CType(resources.GetObject("tb_Monitor.AutoScroll"), Boolean)
        Me.tb_Monitor.AutoScrollMargin = CType(resources.GetObject("tb_Monitor.AutoScrollMargin"), System.Drawing.Size)
        Me.tb_Monitor.AutoScrollMinSize = CType(resources.GetObject("tb_Monitor.AutoScrollMinSize"), System.Drawing.Size)
        Me.tb_Monitor.BackgroundImage = CType(resources.GetObject("tb_Monitor.BackgroundImage"), System.Drawing.Image)
        Me.tb_Monitor.Controls.Add(Me.AxGdViewer1)
        Me.tb_Monitor.Controls.Add(Me.chk_Debug)
        Me.tb_Monitor.Controls.Add(Me.chk_Logging)
        Me.tb_Monitor.Controls.Add(Me.chk_AutoStart)
        Me.tb_Monitor.Controls.Add(Me.txt_Extension)
        Me.tb_Monitor.Controls.Add(Me.Label1)
        Me.tb_Monitor.Controls.Add(Me.chk_Subdir)
        Me.tb_Monitor.Controls.Add(Me.cmd_Browse_Monitor)
        Me.tb_Monitor.Controls.Add(Me.txt_Monitor)
        Me.tb_Monitor.Controls.Add(Me.lbl_Directory)
        Me.tb_Monitor.Dock = CType(resources.GetObject("tb_Monitor.Dock"), System.Windows.Forms.DockStyle)
        Me.tb_Monitor.Enabled = CType(resources.GetObject("tb_Monitor.Enabled"), Boolean)
        Me.tb_Monitor.Font = CType(resources.GetObject("tb_Monitor.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.tb_Monitor, resources.GetString("tb_Monitor.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.tb_Monitor, CType(resources.GetObject("tb_Monitor.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.tb_Monitor, resources.GetString("tb_Monitor.HelpString"))
        Me.tb_Monitor.ImageIndex = CType(resources.GetObject("tb_Monitor.ImageIndex"), Integer)
        Me.tb_Monitor.ImeMode = CType(resources.GetObject("tb_Monitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tb_Monitor.Location = CType(resources.GetObject("tb_Monitor.Location"), System.Drawing.Point)
        Me.tb_Monitor.Name = "tb_Monitor"
        Me.tb_Monitor.RightToLeft = CType(resources.GetObject("tb_Monitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.tb_Monitor, CType(resources.GetObject("tb_Monitor.ShowHelp"), Boolean))
        Me.tb_Monitor.Size = CType(resources.GetObject("tb_Monitor.Size"), System.Drawing.Size)
        Me.tb_Monitor.TabIndex = CType(resources.GetObject("tb_Monitor.TabIndex"), Integer)
        Me.tb_Monitor.Text = resources.GetString("tb_Monitor.Text")
        Me.tb_Monitor.ToolTipText = resources.GetString("tb_Monitor.ToolTipText")
        Me.tb_Monitor.Visible = CType(resources.GetObject("tb_Monitor.Visible"), Boolean)
        '
        'AxGdViewer1
        '
        Me.AxGdViewer1.AccessibleDescription = resources.GetString("AxGdViewer1.AccessibleDescription")
        Me.AxGdViewer1.AccessibleName = resources.GetString("AxGdViewer1.AccessibleName")
        Me.AxGdViewer1.Anchor = CType(resources.GetObject("AxGdViewer1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AxGdViewer1.BackgroundImage = CType(resources.GetObject("AxGdViewer1.BackgroundImage"), System.Drawing.Image)
        Me.AxGdViewer1.ContainingControl = Me
        Me.AxGdViewer1.Dock = CType(resources.GetObject("AxGdViewer1.Dock"), System.Windows.Forms.DockStyle)
        Me.AxGdViewer1.Enabled = CType(resources.GetObject("AxGdViewer1.Enabled"), Boolean)
        Me.AxGdViewer1.Font = CType(resources.GetObject("AxGdViewer1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.AxGdViewer1, resources.GetString("AxGdViewer1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.AxGdViewer1, CType(resources.GetObject("AxGdViewer1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.AxGdViewer1, resources.GetString("AxGdViewer1.HelpString"))
        Me.AxGdViewer1.ImeMode = CType(resources.GetObject("AxGdViewer1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AxGdViewer1.Location = CType(resources.GetObject("AxGdViewer1.Location"), System.Drawing.Point)
        Me.AxGdViewer1.Name = "AxGdViewer1"
        Me.AxGdViewer1.OcxState = CType(resources.GetObject("AxGdViewer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxGdViewer1.RightToLeft = CType(resources.GetObject("AxGdViewer1.RightToLeft"), Boolean)
        Me.HelpProvider1.SetShowHelp(Me.AxGdViewer1, CType(resources.GetObject("AxGdViewer1.ShowHelp"), Boolean))
        Me.AxGdViewer1.Size = CType(resources.GetObject("AxGdViewer1.Size"), System.Drawing.Size)
        Me.AxGdViewer1.TabIndex = CType(resources.GetObject("AxGdViewer1.TabIndex"), Integer)
        Me.AxGdViewer1.Text = resources.GetString("AxGdViewer1.Text")
        Me.AxGdViewer1.Visible = CType(resources.GetObject("AxGdViewer1.Visible"), Boolean)
        '
        'chk_Debug
        '
        Me.chk_Debug.AccessibleDescription = resources.GetString("chk_Debug.AccessibleDescription")
        Me.chk_Debug.AccessibleName = resources.GetString("chk_Debug.AccessibleName")
        Me.chk_Debug.Anchor = CType(resources.GetObject("chk_Debug.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chk_Debug.Appearance = CType(resources.GetObject("chk_Debug.Appearance"), System.Windows.Forms.Appearance)
        Me.chk_Debug.BackgroundImage = CType(resources.GetObject("chk_Debug.BackgroundImage"), System.Drawing.Image)
        Me.chk_Debug.CheckAlign = CType(resources.GetObject("chk_Debug.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chk_Debug.Dock = CType(resources.GetObject("chk_Debug.Dock"), System.Windows.Forms.DockStyle)
        Me.chk_Debug.Enabled = CType(resources.GetObject("chk_Debug.Enabled"), Boolean)
        Me.chk_Debug.FlatStyle = CType(resources.GetObject("chk_Debug.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chk_Debug.Font = CType(resources.GetObject("chk_Debug.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.chk_Debug, resources.GetString("chk_Debug.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.chk_Debug, CType(resources.GetObject("chk_Debug.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.chk_Debug, resources.GetString("chk_Debug.HelpString"))
        Me.chk_Debug.Image = CType(resources.GetObject("chk_Debug.Image"), System.Drawing.Image)
        Me.chk_Debug.ImageAlign = CType(resources.GetObject("chk_Debug.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chk_Debug.ImageIndex = CType(resources.GetObject("chk_Debug.ImageIndex"), Integer)
        Me.chk_Debug.ImeMode = CType(resources.GetObject("chk_Debug.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chk_Debug.Location = CType(resources.GetObject("chk_Debug.Location"), System.Drawing.Point)
        Me.chk_Debug.Name = "chk_Debug"
        Me.chk_Debug.RightToLeft = CType(resources.GetObject("chk_Debug.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.chk_Debug, CType(resources.GetObject("chk_Debug.ShowHelp"), Boolean))
        Me.chk_Debug.Size = CType(resources.GetObject("chk_Debug.Size"), System.Drawing.Size)
        Me.chk_Debug.TabIndex = CType(resources.GetObject("chk_Debug.TabIndex"), Integer)
        Me.chk_Debug.Text = resources.GetString("chk_Debug.Text")
        Me.chk_Debug.TextAlign = CType(resources.GetObject("chk_Debug.TextAlign"), System.Drawing.ContentAlignment)
        Me.chk_Debug.Visible = CType(resources.GetObject("chk_Debug.Visible"), Boolean)
        '
        'chk_Logging
        '
        Me.chk_Logging.AccessibleDescription = resources.GetString("chk_Logging.AccessibleDescription")
        Me.chk_Logging.AccessibleName = resources.GetString("chk_Logging.AccessibleName")
        Me.chk_Logging.Anchor = CType(resources.GetObject("chk_Logging.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chk_Logging.Appearance = CType(resources.GetObject("chk_Logging.Appearance"), System.Windows.Forms.Appearance)
        Me.chk_Logging.BackgroundImage = CType(resources.GetObject("chk_Logging.BackgroundImage"), System.Drawing.Image)
        Me.chk_Logging.CheckAlign = CType(resources.GetObject("chk_Logging.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chk_Logging.Dock = CType(resources.GetObject("chk_Logging.Dock"), System.Windows.Forms.DockStyle)
        Me.chk_Logging.Enabled = CType(resources.GetObject("chk_Logging.Enabled"), Boolean)
        Me.chk_Logging.FlatStyle = CType(resources.GetObject("chk_Logging.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chk_Logging.Font = CType(resources.GetObject("chk_Logging.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.chk_Logging, resources.GetString("chk_Logging.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.chk_Logging, CType(resources.GetObject("chk_Logging.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.chk_Logging, resources.GetString("chk_Logging.HelpString"))
        Me.chk_Logging.Image = CType(resources.GetObject("chk_Logging.Image"), System.Drawing.Image)
        Me.chk_Logging.ImageAlign = CType(resources.GetObject("chk_Logging.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chk_Logging.ImageIndex = CType(resources.GetObject("chk_Logging.ImageIndex"), Integer)
        Me.chk_Logging.ImeMode = CType(resources.GetObject("chk_Logging.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chk_Logging.Location = CType(resources.GetObject("chk_Logging.Location"), System.Drawing.Point)
        Me.chk_Logging.Name = "chk_Logging"
        Me.chk_Logging.RightToLeft = CType(resources.GetObject("chk_Logging.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.chk_Logging, CType(resources.GetObject("chk_Logging.ShowHelp"), Boolean))
        Me.chk_Logging.Size = CType(resources.GetObject("chk_Logging.Size"), System.Drawing.Size)
        Me.chk_Logging.TabIndex = CType(resources.GetObject("chk_Logging.TabIndex"), Integer)
        Me.chk_Logging.Text = resources.GetString("chk_Logging.Text")
        Me.chk_Logging.TextAlign = CType(resources.GetObject("chk_Logging.TextAlign"), System.Drawing.ContentAlignment)
        Me.chk_Logging.Visible = CType(resources.GetObject("chk_Logging.Visible"), Boolean)
        '
        'chk_AutoStart
        '
        Me.chk_AutoStart.AccessibleDescription = resources.GetString("chk_AutoStart.AccessibleDescription")
        Me.chk_AutoStart.AccessibleName = resources.GetString("chk_AutoStart.AccessibleName")
        Me.chk_AutoStart.Anchor = CType(resources.GetObject("chk_AutoStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chk_AutoStart.Appearance = CType(resources.GetObject("chk_AutoStart.Appearance"), System.Windows.Forms.Appearance)
        Me.chk_AutoStart.BackgroundImage = CType(resources.GetObject("chk_AutoStart.BackgroundImage"), System.Drawing.Image)
        Me.chk_AutoStart.CheckAlign = CType(resources.GetObject("chk_AutoStart.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chk_AutoStart.Dock = CType(resources.GetObject("chk_AutoStart.Dock"), System.Windows.Forms.DockStyle)
        Me.chk_AutoStart.Enabled = CType(resources.GetObject("chk_AutoStart.Enabled"), Boolean)
        Me.chk_AutoStart.FlatStyle = CType(resources.GetObject("chk_AutoStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chk_AutoStart.Font = CType(resources.GetObject("chk_AutoStart.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.chk_AutoStart, resources.GetString("chk_AutoStart.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.chk_AutoStart, CType(resources.GetObject("chk_AutoStart.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.chk_AutoStart, resources.GetString("chk_AutoStart.HelpString"))
        Me.chk_AutoStart.Image = CType(resources.GetObject("chk_AutoStart.Image"), System.Drawing.Image)
        Me.chk_AutoStart.ImageAlign = CType(resources.GetObject("chk_AutoStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chk_AutoStart.ImageIndex = CType(resources.GetObject("chk_AutoStart.ImageIndex"), Integer)
        Me.chk_AutoStart.ImeMode = CType(resources.GetObject("chk_AutoStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chk_AutoStart.Location = CType(resources.GetObject("chk_AutoStart.Location"), System.Drawing.Point)
        Me.chk_AutoStart.Name = "chk_AutoStart"
        Me.chk_AutoStart.RightToLeft = CType(resources.GetObject("chk_AutoStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.chk_AutoStart, CType(resources.GetObject("chk_AutoStart.ShowHelp"), Boolean))
        Me.chk_AutoStart.Size = CType(resources.GetObject("chk_AutoStart.Size"), System.Drawing.Size)
        Me.chk_AutoStart.TabIndex = CType(resources.GetObject("chk_AutoStart.TabIndex"), Integer)
        Me.chk_AutoStart.Text = resources.GetString("chk_AutoStart.Text")
        Me.chk_AutoStart.TextAlign = CType(resources.GetObject("chk_AutoStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.chk_AutoStart.Visible = CType(resources.GetObject("chk_AutoStart.Visible"), Boolean)
        '
        'txt_Extension
        '
        Me.txt_Extension.AccessibleDescription = resources.GetString("txt_Extension.AccessibleDescription")
        Me.txt_Extension.AccessibleName = resources.GetString("txt_Extension.AccessibleName")
        Me.txt_Extension.Anchor = CType(resources.GetObject("txt_Extension.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_Extension.AutoSize = CType(resources.GetObject("txt_Extension.AutoSize"), Boolean)
        Me.txt_Extension.BackgroundImage = CType(resources.GetObject("txt_Extension.BackgroundImage"), System.Drawing.Image)
        Me.txt_Extension.Dock = CType(resources.GetObject("txt_Extension.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_Extension.Enabled = CType(resources.GetObject("txt_Extension.Enabled"), Boolean)
        Me.txt_Extension.Font = CType(resources.GetObject("txt_Extension.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.txt_Extension, resources.GetString("txt_Extension.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txt_Extension, CType(resources.GetObject("txt_Extension.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txt_Extension, resources.GetString("txt_Extension.HelpString"))
        Me.txt_Extension.ImeMode = CType(resources.GetObject("txt_Extension.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_Extension.Location = CType(resources.GetObject("txt_Extension.Location"), System.Drawing.Point)
        Me.txt_Extension.MaxLength = CType(resources.GetObject("txt_Extension.MaxLength"), Integer)
        Me.txt_Extension.Multiline = CType(resources.GetObject("txt_Extension.Multiline"), Boolean)
        Me.txt_Extension.Name = "txt_Extension"
        Me.txt_Extension.PasswordChar = CType(resources.GetObject("txt_Extension.PasswordChar"), Char)
        Me.txt_Extension.RightToLeft = CType(resources.GetObject("txt_Extension.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_Extension.ScrollBars = CType(resources.GetObject("txt_Extension.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txt_Extension, CType(resources.GetObject("txt_Extension.ShowHelp"), Boolean))
        Me.txt_Extension.Size = CType(resources.GetObject("txt_Extension.Size"), System.Drawing.Size)
        Me.txt_Extension.TabIndex = CType(resources.GetObject("txt_Extension.TabIndex"), Integer)
        Me.txt_Extension.Text = resources.GetString("txt_Extension.Text")
        Me.txt_Extension.TextAlign = CType(resources.GetObject("txt_Extension.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt_Extension.Visible = CType(resources.GetObject("txt_Extension.Visible"), Boolean)
        Me.txt_Extension.WordWrap = CType(resources.GetObject("txt_Extension.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.Label1, resources.GetString("Label1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label1, CType(resources.GetObject("Label1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label1, resources.GetString("Label1.HelpString"))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'chk_Subdir
        '
        Me.chk_Subdir.AccessibleDescription = resources.GetString("chk_Subdir.AccessibleDescription")
        Me.chk_Subdir.AccessibleName = resources.GetString("chk_Subdir.AccessibleName")
        Me.chk_Subdir.Anchor = CType(resources.GetObject("chk_Subdir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chk_Subdir.Appearance = CType(resources.GetObject("chk_Subdir.Appearance"), System.Windows.Forms.Appearance)
        Me.chk_Subdir.BackgroundImage = CType(resources.GetObject("chk_Subdir.BackgroundImage"), System.Drawing.Image)
        Me.chk_Subdir.CheckAlign = CType(resources.GetObject("chk_Subdir.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chk_Subdir.Dock = CType(resources.GetObject("chk_Subdir.Dock"), System.Windows.Forms.DockStyle)
        Me.chk_Subdir.Enabled = CType(resources.GetObject("chk_Subdir.Enabled"), Boolean)
        Me.chk_Subdir.FlatStyle = CType(resources.GetObject("chk_Subdir.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chk_Subdir.Font = CType(resources.GetObject("chk_Subdir.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.chk_Subdir, resources.GetString("chk_Subdir.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.chk_Subdir, CType(resources.GetObject("chk_Subdir.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.chk_Subdir, resources.GetString("chk_Subdir.HelpString"))
        Me.chk_Subdir.Image = CType(resources.GetObject("chk_Subdir.Image"), System.Drawing.Image)
        Me.chk_Subdir.ImageAlign = CType(resources.GetObject("chk_Subdir.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chk_Subdir.ImageIndex = CType(resources.GetObject("chk_Subdir.ImageIndex"), Integer)
        Me.chk_Subdir.ImeMode = CType(resources.GetObject("chk_Subdir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chk_Subdir.Location = CType(resources.GetObject("chk_Subdir.Location"), System.Drawing.Point)
        Me.chk_Subdir.Name = "chk_Subdir"
        Me.chk_Subdir.RightToLeft = CType(resources.GetObject("chk_Subdir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.chk_Subdir, CType(resources.GetObject("chk_Subdir.ShowHelp"), Boolean))
        Me.chk_Subdir.Size = CType(resources.GetObject("chk_Subdir.Size"), System.Drawing.Size)
        Me.chk_Subdir.TabIndex = CType(resources.GetObject("chk_Subdir.TabIndex"), Integer)
        Me.chk_Subdir.Text = resources.GetString("chk_Subdir.Text")
        Me.chk_Subdir.TextAlign = CType(resources.GetObject("chk_Subdir.TextAlign"), System.Drawing.ContentAlignment)
        Me.chk_Subdir.Visible = CType(resources.GetObject("chk_Subdir.Visible"), Boolean)
        '
        'cmd_Browse_Monitor
        '
        Me.cmd_Browse_Monitor.AccessibleDescription = resources.GetString("cmd_Browse_Monitor.AccessibleDescription")
        Me.cmd_Browse_Monitor.AccessibleName = resources.GetString("cmd_Browse_Monitor.AccessibleName")
        Me.cmd_Browse_Monitor.Anchor = CType(resources.GetObject("cmd_Browse_Monitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmd_Browse_Monitor.BackgroundImage = CType(resources.GetObject("cmd_Browse_Monitor.BackgroundImage"), System.Drawing.Image)
        Me.cmd_Browse_Monitor.Dock = CType(resources.GetObject("cmd_Browse_Monitor.Dock"), System.Windows.Forms.DockStyle)
        Me.cmd_Browse_Monitor.Enabled = CType(resources.GetObject("cmd_Browse_Monitor.Enabled"), Boolean)
        Me.cmd_Browse_Monitor.FlatStyle = CType(resources.GetObject("cmd_Browse_Monitor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmd_Browse_Monitor.Font = CType(resources.GetObject("cmd_Browse_Monitor.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.cmd_Browse_Monitor, resources.GetString("cmd_Browse_Monitor.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cmd_Browse_Monitor, CType(resources.GetObject("cmd_Browse_Monitor.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cmd_Browse_Monitor, resources.GetString("cmd_Browse_Monitor.HelpString"))
        Me.cmd_Browse_Monitor.Image = CType(resources.GetObject("cmd_Browse_Monitor.Image"), System.Drawing.Image)
        Me.cmd_Browse_Monitor.ImageAlign = CType(resources.GetObject("cmd_Browse_Monitor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmd_Browse_Monitor.ImageIndex = CType(resources.GetObject("cmd_Browse_Monitor.ImageIndex"), Integer)
        Me.cmd_Browse_Monitor.ImeMode = CType(resources.GetObject("cmd_Browse_Monitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmd_Browse_Monitor.Location = CType(resources.GetObject("cmd_Browse_Monitor.Location"), System.Drawing.Point)
        Me.cmd_Browse_Monitor.Name = "cmd_Browse_Monitor"
        Me.cmd_Browse_Monitor.RightToLeft = CType(resources.GetObject("cmd_Browse_Monitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.cmd_Browse_Monitor, CType(resources.GetObject("cmd_Browse_Monitor.ShowHelp"), Boolean))
        Me.cmd_Browse_Monitor.Size = CType(resources.GetObject("cmd_Browse_Monitor.Size"), System.Drawing.Size)
        Me.cmd_Browse_Monitor.TabIndex = CType(resources.GetObject("cmd_Browse_Monitor.TabIndex"), Integer)
        Me.cmd_Browse_Monitor.Text = resources.GetString("cmd_Browse_Monitor.Text")
        Me.cmd_Browse_Monitor.TextAlign = CType(resources.GetObject("cmd_Browse_Monitor.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmd_Browse_Monitor.Visible = CType(resources.GetObject("cmd_Browse_Monitor.Visible"), Boolean)
        '
        'txt_Monitor
        '
        Me.txt_Monitor.AccessibleDescription = resources.GetString("txt_Monitor.AccessibleDescription")
        Me.txt_Monitor.AccessibleName = resources.GetString("txt_Monitor.AccessibleName")
        Me.txt_Monitor.Anchor = CType(resources.GetObject("txt_Monitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_Monitor.AutoSize = CType(resources.GetObject("txt_Monitor.AutoSize"), Boolean)
        Me.txt_Monitor.BackgroundImage = CType(resources.GetObject("txt_Monitor.BackgroundImage"), System.Drawing.Image)
        Me.txt_Monitor.Dock = CType(resources.GetObject("txt_Monitor.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_Monitor.Enabled = CType(resources.GetObject("txt_Monitor.Enabled"), Boolean)
        Me.txt_Monitor.Font = CType(resources.GetObject("txt_Monitor.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.txt_Monitor, resources.GetString("txt_Monitor.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txt_Monitor, CType(resources.GetObject("txt_Monitor.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txt_Monitor, resources.GetString("txt_Monitor.HelpString"))
        Me.txt_Monitor.ImeMode = CType(resources.GetObject("txt_Monitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_Monitor.Location = CType(resources.GetObject("txt_Monitor.Location"), System.Drawing.Point)
        Me.txt_Monitor.MaxLength = CType(resources.GetObject("txt_Monitor.MaxLength"), Integer)
        Me.txt_Monitor.Multiline = CType(resources.GetObject("txt_Monitor.Multiline"), Boolean)
        Me.txt_Monitor.Name = "txt_Monitor"
        Me.txt_Monitor.PasswordChar = CType(resources.GetObject("txt_Monitor.PasswordChar"), Char)
        Me.txt_Monitor.RightToLeft = CType(resources.GetObject("txt_Monitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_Monitor.ScrollBars = CType(resources.GetObject("txt_Monitor.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txt_Monitor, CType(resources.GetObject("txt_Monitor.ShowHelp"), Boolean))
        Me.txt_Monitor.Size = CType(resources.GetObject("txt_Monitor.Size"), System.Drawing.Size)
        Me.txt_Monitor.TabIndex = CType(resources.GetObject("txt_Monitor.TabIndex"), Integer)
        Me.txt_Monitor.Text = resources.GetString("txt_Monitor.Text")
        Me.txt_Monitor.TextAlign = CType(resources.GetObject("txt_Monitor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt_Monitor.Visible = CType(resources.GetObject("txt_Monitor.Visible"), Boolean)
        Me.txt_Monitor.WordWrap = CType(resources.GetObject("txt_Monitor.WordWrap"), Boolean)
        '
        'lbl_Directory
        '
        Me.lbl_Directory.AccessibleDescription = resources.GetString("lbl_Directory.AccessibleDescription")
        Me.lbl_Directory.AccessibleName = resources.GetString("lbl_Directory.AccessibleName")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

#End Region

End Class
