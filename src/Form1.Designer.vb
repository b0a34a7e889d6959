Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbltgl = New System.Windows.Forms.Label()
        Me.label90 = New System.Windows.Forms.Label()
        Me.lbljumlahdisable = New System.Windows.Forms.Label()
        Me.lbljumlah = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmduncheckall = New System.Windows.Forms.Button()
        Me.cmdcheckall = New System.Windows.Forms.Button()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Winapp = New System.Windows.Forms.TabPage()
        Me.chkwinkey = New System.Windows.Forms.CheckBox()
        Me.chktaskmanager = New System.Windows.Forms.CheckBox()
        Me.chkdisplayprop = New System.Windows.Forms.CheckBox()
        Me.chkregedit = New System.Windows.Forms.CheckBox()
        Me.chkcmd = New System.Windows.Forms.CheckBox()
        Me.Shorc = New System.Windows.Forms.TabPage()
        Me.chksettinganbyk = New System.Windows.Forms.CheckBox()
        Me.chkhelp = New System.Windows.Forms.CheckBox()
        Me.chkfind = New System.Windows.Forms.CheckBox()
        Me.chkrecentdoc = New System.Windows.Forms.CheckBox()
        Me.chkrun = New System.Windows.Forms.CheckBox()
        Me.chkshutdown = New System.Windows.Forms.CheckBox()
        Me.chklogoff = New System.Windows.Forms.CheckBox()
        Me.chkcontrolpanel = New System.Windows.Forms.CheckBox()
        Me.Settings = New System.Windows.Forms.TabPage()
        Me.chktrayitem = New System.Windows.Forms.CheckBox()
        Me.chktaskbarconmenu = New System.Windows.Forms.CheckBox()
        Me.chkexcontext = New System.Windows.Forms.CheckBox()
        Me.chktaskbar = New System.Windows.Forms.CheckBox()
        Me.chkfileext = New System.Windows.Forms.CheckBox()
        Me.chkhidden = New System.Windows.Forms.CheckBox()
        Me.chkdesktopitem = New System.Windows.Forms.CheckBox()
        Me.chkfolderoption = New System.Windows.Forms.CheckBox()
        Me.cmdscan = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmddisable = New System.Windows.Forms.Button()
        Me.cmdenable = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.cmdsetting = New System.Windows.Forms.Button()
        Me.chkautoheal = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbljumlahreal = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblreal = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmdrealscan = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cmddxdiag = New System.Windows.Forms.Button()
        Me.groupcmd = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.cmdmsconfig = New System.Windows.Forms.Button()
        Me.cmdregedit = New System.Windows.Forms.Button()
        Me.cmdcmd = New System.Windows.Forms.Button()
        Me.cmdtaskmanager = New System.Windows.Forms.Button()
        Me.grpdxdiag = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.groupmsconfig = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.grouptask = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.groupregedit = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.lblrestart = New System.Windows.Forms.Label()
        Me.lblshutdown = New System.Windows.Forms.Label()
        Me.cmdcancel = New System.Windows.Forms.Button()
        Me.cmdrestart = New System.Windows.Forms.Button()
        Me.cmdshutdown = New System.Windows.Forms.Button()
        Me.txtdetik = New System.Windows.Forms.TextBox()
        Me.txtmenit = New System.Windows.Forms.TextBox()
        Me.txtjam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.timerscan = New System.Windows.Forms.Timer(Me.components)
        Me.timerheal = New System.Windows.Forms.Timer(Me.components)
        Me.Tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Winapp.SuspendLayout()
        Me.Shorc.SuspendLayout()
        Me.Settings.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.groupcmd.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpdxdiag.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupmsconfig.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grouptask.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupregedit.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tab
        '
        Me.tab.Controls.Add(Me.TabPage1)
        Me.tab.Controls.Add(Me.TabPage7)
        Me.tab.Controls.Add(Me.TabPage3)
        Me.tab.Controls.Add(Me.TabPage2)
        Me.tab.Location = New System.Drawing.Point(12, 33)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(449, 292)
        Me.tab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.cmduncheckall)
        Me.TabPage1.Controls.Add(Me.cmdcheckall)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.cmdscan)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.cmddisable)
        Me.TabPage1.Controls.Add(Me.cmdenable)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(441, 266)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "System Editor"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbltgl)
        Me.GroupBox1.Controls.Add(Me.label90)
        Me.GroupBox1.Controls.Add(Me.lbljumlahdisable)
        Me.GroupBox1.Controls.Add(Me.lbljumlah)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(109, 151)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Scan Information"
        '
        'lbltgl
        '
        Me.lbltgl.AutoSize = True
        Me.lbltgl.Location = New System.Drawing.Point(6, 41)
        Me.lbltgl.Name = "lbltgl"
        Me.lbltgl.Size = New System.Drawing.Size(25, 13)
        Me.lbltgl.TabIndex = 3
        Me.lbltgl.Text = "aaa"
        '
        'label90
        '
        Me.label90.AutoSize = True
        Me.label90.Location = New System.Drawing.Point(6, 25)
        Me.label90.Name = "label90"
        Me.label90.Size = New System.Drawing.Size(58, 13)
        Me.label90.TabIndex = 2
        Me.label90.Text = "Last Scan:"
        '
        'lbljumlahdisable
        '
        Me.lbljumlahdisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljumlahdisable.Location = New System.Drawing.Point(21, 114)
        Me.lbljumlahdisable.Name = "lbljumlahdisable"
        Me.lbljumlahdisable.Size = New System.Drawing.Size(66, 30)
        Me.lbljumlahdisable.TabIndex = 1
        Me.lbljumlahdisable.Text = "0"
        Me.lbljumlahdisable.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbljumlah
        '
        Me.lbljumlah.AutoSize = True
        Me.lbljumlah.Location = New System.Drawing.Point(6, 92)
        Me.lbljumlah.Name = "lbljumlah"
        Me.lbljumlah.Size = New System.Drawing.Size(98, 13)
        Me.lbljumlah.TabIndex = 0
        Me.lbljumlah.Text = "Disabled Setting(s):"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(172, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(268, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "*Shortcuts and Settings Needs Restart Explorer to work"
        '
        'cmduncheckall
        '
        Me.cmduncheckall.Location = New System.Drawing.Point(320, 181)
        Me.cmduncheckall.Name = "cmduncheckall"
        Me.cmduncheckall.Size = New System.Drawing.Size(109, 32)
        Me.cmduncheckall.TabIndex = 22
        Me.cmduncheckall.Text = "&Uncheck All"
        Me.cmduncheckall.UseVisualStyleBackColor = True
        '
        'cmdcheckall
        '
        Me.cmdcheckall.Location = New System.Drawing.Point(167, 181)
        Me.cmdcheckall.Name = "cmdcheckall"
        Me.cmdcheckall.Size = New System.Drawing.Size(109, 32)
        Me.cmdcheckall.TabIndex = 21
        Me.cmdcheckall.Text = "&Check All"
        Me.cmdcheckall.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Winapp)
        Me.TabControl2.Controls.Add(Me.Shorc)
        Me.TabControl2.Controls.Add(Me.Settings)
        Me.TabControl2.Location = New System.Drawing.Point(145, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(292, 151)
        Me.TabControl2.TabIndex = 20
        '
        'Winapp
        '
        Me.Winapp.Controls.Add(Me.chkwinkey)
        Me.Winapp.Controls.Add(Me.chktaskmanager)
        Me.Winapp.Controls.Add(Me.chkdisplayprop)
        Me.Winapp.Controls.Add(Me.chkregedit)
        Me.Winapp.Controls.Add(Me.chkcmd)
        Me.Winapp.Location = New System.Drawing.Point(4, 22)
        Me.Winapp.Name = "Winapp"
        Me.Winapp.Padding = New System.Windows.Forms.Padding(3)
        Me.Winapp.Size = New System.Drawing.Size(284, 125)
        Me.Winapp.TabIndex = 0
        Me.Winapp.Text = "Windows Applications"
        Me.Winapp.UseVisualStyleBackColor = True
        '
        'chkwinkey
        '
        Me.chkwinkey.AutoSize = True
        Me.chkwinkey.Location = New System.Drawing.Point(149, 55)
        Me.chkwinkey.Name = "chkwinkey"
        Me.chkwinkey.Size = New System.Drawing.Size(112, 17)
        Me.chkwinkey.TabIndex = 15
        Me.chkwinkey.Text = "Windows Hotkeys"
        Me.chkwinkey.UseVisualStyleBackColor = True
        '
        'chktaskmanager
        '
        Me.chktaskmanager.AutoSize = True
        Me.chktaskmanager.Location = New System.Drawing.Point(17, 13)
        Me.chktaskmanager.Name = "chktaskmanager"
        Me.chktaskmanager.Size = New System.Drawing.Size(95, 17)
        Me.chktaskmanager.TabIndex = 11
        Me.chktaskmanager.Text = "Task Manager"
        Me.chktaskmanager.UseVisualStyleBackColor = True
        '
        'chkdisplayprop
        '
        Me.chkdisplayprop.AutoSize = True
        Me.chkdisplayprop.Location = New System.Drawing.Point(149, 13)
        Me.chkdisplayprop.Name = "chkdisplayprop"
        Me.chkdisplayprop.Size = New System.Drawing.Size(107, 17)
        Me.chkdisplayprop.TabIndex = 14
        Me.chkdisplayprop.Text = "Display Properies"
        Me.chkdisplayprop.UseVisualStyleBackColor = True
        '
        'chkregedit
        '
        Me.chkregedit.AutoSize = True
        Me.chkregedit.Location = New System.Drawing.Point(17, 55)
        Me.chkregedit.Name = "chkregedit"
        Me.chkregedit.Size = New System.Drawing.Size(94, 17)
        Me.chkregedit.TabIndex = 12
        Me.chkregedit.Text = "Registry Editor"
        Me.chkregedit.UseVisualStyleBackColor = True
        '
        'chkcmd
        '
        Me.chkcmd.AutoSize = True
        Me.chkcmd.Location = New System.Drawing.Point(17, 96)
        Me.chkcmd.Name = "chkcmd"
        Me.chkcmd.Size = New System.Drawing.Size(103, 17)
        Me.chkcmd.TabIndex = 13
        Me.chkcmd.Text = "Command Promt"
        Me.chkcmd.UseVisualStyleBackColor = True
        '
        'Shorc
        '
        Me.Shorc.Controls.Add(Me.chksettinganbyk)
        Me.Shorc.Controls.Add(Me.chkhelp)
        Me.Shorc.Controls.Add(Me.chkfind)
        Me.Shorc.Controls.Add(Me.chkrecentdoc)
        Me.Shorc.Controls.Add(Me.chkrun)
        Me.Shorc.Controls.Add(Me.chkshutdown)
        Me.Shorc.Controls.Add(Me.chklogoff)
        Me.Shorc.Controls.Add(Me.chkcontrolpanel)
        Me.Shorc.Location = New System.Drawing.Point(4, 22)
        Me.Shorc.Name = "Shorc"
        Me.Shorc.Padding = New System.Windows.Forms.Padding(3)
        Me.Shorc.Size = New System.Drawing.Size(284, 125)
        Me.Shorc.TabIndex = 1
        Me.Shorc.Text = "Shortcuts"
        Me.Shorc.UseVisualStyleBackColor = True
        '
        'chksettinganbyk
        '
        Me.chksettinganbyk.AutoSize = True
        Me.chksettinganbyk.Location = New System.Drawing.Point(8, 102)
        Me.chksettinganbyk.Name = "chksettinganbyk"
        Me.chksettinganbyk.Size = New System.Drawing.Size(251, 17)
        Me.chksettinganbyk.TabIndex = 39
        Me.chksettinganbyk.Text = "Control Panel, Printers and Network Connection"
        Me.chksettinganbyk.UseVisualStyleBackColor = True
        '
        'chkhelp
        '
        Me.chkhelp.AutoSize = True
        Me.chkhelp.Location = New System.Drawing.Point(145, 56)
        Me.chkhelp.Name = "chkhelp"
        Me.chkhelp.Size = New System.Drawing.Size(109, 17)
        Me.chkhelp.TabIndex = 34
        Me.chkhelp.Text = "Help and Support"
        Me.chkhelp.UseVisualStyleBackColor = True
        '
        'chkfind
        '
        Me.chkfind.AutoSize = True
        Me.chkfind.Location = New System.Drawing.Point(8, 79)
        Me.chkfind.Name = "chkfind"
        Me.chkfind.Size = New System.Drawing.Size(85, 17)
        Me.chkfind.TabIndex = 33
        Me.chkfind.Text = "Find/Search"
        Me.chkfind.UseVisualStyleBackColor = True
        '
        'chkrecentdoc
        '
        Me.chkrecentdoc.AutoSize = True
        Me.chkrecentdoc.Location = New System.Drawing.Point(145, 33)
        Me.chkrecentdoc.Name = "chkrecentdoc"
        Me.chkrecentdoc.Size = New System.Drawing.Size(118, 17)
        Me.chkrecentdoc.TabIndex = 32
        Me.chkrecentdoc.Text = "Recent Documents"
        Me.chkrecentdoc.UseVisualStyleBackColor = True
        '
        'chkrun
        '
        Me.chkrun.AutoSize = True
        Me.chkrun.Location = New System.Drawing.Point(145, 10)
        Me.chkrun.Name = "chkrun"
        Me.chkrun.Size = New System.Drawing.Size(46, 17)
        Me.chkrun.TabIndex = 31
        Me.chkrun.Text = "Run"
        Me.chkrun.UseVisualStyleBackColor = True
        '
        'chkshutdown
        '
        Me.chkshutdown.AutoSize = True
        Me.chkshutdown.Location = New System.Drawing.Point(8, 56)
        Me.chkshutdown.Name = "chkshutdown"
        Me.chkshutdown.Size = New System.Drawing.Size(74, 17)
        Me.chkshutdown.TabIndex = 30
        Me.chkshutdown.Text = "Shutdown"
        Me.chkshutdown.UseVisualStyleBackColor = True
        '
        'chklogoff
        '
        Me.chklogoff.AutoSize = True
        Me.chklogoff.Location = New System.Drawing.Point(8, 33)
        Me.chklogoff.Name = "chklogoff"
        Me.chklogoff.Size = New System.Drawing.Size(61, 17)
        Me.chklogoff.TabIndex = 29
        Me.chklogoff.Text = "Log Off"
        Me.chklogoff.UseVisualStyleBackColor = True
        '
        'chkcontrolpanel
        '
        Me.chkcontrolpanel.AutoSize = True
        Me.chkcontrolpanel.Location = New System.Drawing.Point(8, 10)
        Me.chkcontrolpanel.Name = "chkcontrolpanel"
        Me.chkcontrolpanel.Size = New System.Drawing.Size(89, 17)
        Me.chkcontrolpanel.TabIndex = 28
        Me.chkcontrolpanel.Text = "Control Panel"
        Me.chkcontrolpanel.UseVisualStyleBackColor = True
        '
        'Settings
        '
        Me.Settings.Controls.Add(Me.chktrayitem)
        Me.Settings.Controls.Add(Me.chktaskbarconmenu)
        Me.Settings.Controls.Add(Me.chkexcontext)
        Me.Settings.Controls.Add(Me.chktaskbar)
        Me.Settings.Controls.Add(Me.chkfileext)
        Me.Settings.Controls.Add(Me.chkhidden)
        Me.Settings.Controls.Add(Me.chkdesktopitem)
        Me.Settings.Controls.Add(Me.chkfolderoption)
        Me.Settings.Location = New System.Drawing.Point(4, 22)
        Me.Settings.Name = "Settings"
        Me.Settings.Size = New System.Drawing.Size(284, 125)
        Me.Settings.TabIndex = 3
        Me.Settings.Text = "Settings"
        Me.Settings.UseVisualStyleBackColor = True
        '
        'chktrayitem
        '
        Me.chktrayitem.AutoSize = True
        Me.chktrayitem.Location = New System.Drawing.Point(145, 93)
        Me.chktrayitem.Name = "chktrayitem"
        Me.chktrayitem.Size = New System.Drawing.Size(75, 17)
        Me.chktrayitem.TabIndex = 38
        Me.chktrayitem.Text = "Tray Items"
        Me.chktrayitem.UseVisualStyleBackColor = True
        '
        'chktaskbarconmenu
        '
        Me.chktaskbarconmenu.AutoSize = True
        Me.chktaskbarconmenu.Location = New System.Drawing.Point(145, 67)
        Me.chktaskbarconmenu.Name = "chktaskbarconmenu"
        Me.chktaskbarconmenu.Size = New System.Drawing.Size(134, 17)
        Me.chktaskbarconmenu.TabIndex = 37
        Me.chktaskbarconmenu.Text = "Taskbar Context Menu"
        Me.chktaskbarconmenu.UseVisualStyleBackColor = True
        '
        'chkexcontext
        '
        Me.chkexcontext.AutoSize = True
        Me.chkexcontext.Location = New System.Drawing.Point(8, 93)
        Me.chkexcontext.Name = "chkexcontext"
        Me.chkexcontext.Size = New System.Drawing.Size(133, 17)
        Me.chkexcontext.TabIndex = 36
        Me.chkexcontext.Text = "Explorer Context Menu"
        Me.chkexcontext.UseVisualStyleBackColor = True
        '
        'chktaskbar
        '
        Me.chktaskbar.AutoSize = True
        Me.chktaskbar.Location = New System.Drawing.Point(8, 41)
        Me.chktaskbar.Name = "chktaskbar"
        Me.chktaskbar.Size = New System.Drawing.Size(106, 17)
        Me.chktaskbar.TabIndex = 35
        Me.chktaskbar.Text = "Taskbar Settings"
        Me.chktaskbar.UseVisualStyleBackColor = True
        '
        'chkfileext
        '
        Me.chkfileext.AutoSize = True
        Me.chkfileext.Location = New System.Drawing.Point(8, 67)
        Me.chkfileext.Name = "chkfileext"
        Me.chkfileext.Size = New System.Drawing.Size(119, 17)
        Me.chkfileext.TabIndex = 34
        Me.chkfileext.Text = "Show File Extention"
        Me.chkfileext.UseVisualStyleBackColor = True
        '
        'chkhidden
        '
        Me.chkhidden.AutoSize = True
        Me.chkhidden.Location = New System.Drawing.Point(145, 41)
        Me.chkhidden.Name = "chkhidden"
        Me.chkhidden.Size = New System.Drawing.Size(109, 17)
        Me.chkhidden.TabIndex = 33
        Me.chkhidden.Text = "Show Hidden File"
        Me.chkhidden.UseVisualStyleBackColor = True
        '
        'chkdesktopitem
        '
        Me.chkdesktopitem.AutoSize = True
        Me.chkdesktopitem.Location = New System.Drawing.Point(145, 15)
        Me.chkdesktopitem.Name = "chkdesktopitem"
        Me.chkdesktopitem.Size = New System.Drawing.Size(94, 17)
        Me.chkdesktopitem.TabIndex = 32
        Me.chkdesktopitem.Text = "Desktop Items"
        Me.chkdesktopitem.UseVisualStyleBackColor = True
        '
        'chkfolderoption
        '
        Me.chkfolderoption.AutoSize = True
        Me.chkfolderoption.Location = New System.Drawing.Point(8, 15)
        Me.chkfolderoption.Name = "chkfolderoption"
        Me.chkfolderoption.Size = New System.Drawing.Size(89, 17)
        Me.chkfolderoption.TabIndex = 31
        Me.chkfolderoption.Text = "Folder Option"
        Me.chkfolderoption.UseVisualStyleBackColor = True
        '
        'cmdscan
        '
        Me.cmdscan.Location = New System.Drawing.Point(14, 163)
        Me.cmdscan.Name = "cmdscan"
        Me.cmdscan.Size = New System.Drawing.Size(110, 50)
        Me.cmdscan.TabIndex = 19
        Me.cmdscan.Text = "&Scan for disabled settings"
        Me.cmdscan.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(320, 223)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 32)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "&Restart Explorer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmddisable
        '
        Me.cmddisable.Location = New System.Drawing.Point(167, 223)
        Me.cmddisable.Name = "cmddisable"
        Me.cmddisable.Size = New System.Drawing.Size(109, 32)
        Me.cmddisable.TabIndex = 1
        Me.cmddisable.Text = "&Disable"
        Me.cmddisable.UseVisualStyleBackColor = True
        '
        'cmdenable
        '
        Me.cmdenable.Location = New System.Drawing.Point(14, 223)
        Me.cmdenable.Name = "cmdenable"
        Me.cmdenable.Size = New System.Drawing.Size(110, 32)
        Me.cmdenable.TabIndex = 0
        Me.cmdenable.Text = "&Enable"
        Me.cmdenable.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.cmdsetting)
        Me.TabPage7.Controls.Add(Me.chkautoheal)
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Controls.Add(Me.cmdrealscan)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(441, 266)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Realtime Function"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'cmdsetting
        '
        Me.cmdsetting.Location = New System.Drawing.Point(329, 224)
        Me.cmdsetting.Name = "cmdsetting"
        Me.cmdsetting.Size = New System.Drawing.Size(98, 28)
        Me.cmdsetting.TabIndex = 30
        Me.cmdsetting.Text = "Settings"
        Me.cmdsetting.UseVisualStyleBackColor = True
        '
        'chkautoheal
        '
        Me.chkautoheal.AutoSize = True
        Me.chkautoheal.Location = New System.Drawing.Point(329, 178)
        Me.chkautoheal.Name = "chkautoheal"
        Me.chkautoheal.Size = New System.Drawing.Size(98, 17)
        Me.chkautoheal.TabIndex = 29
        Me.chkautoheal.Text = "Automatic Heal"
        Me.chkautoheal.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbljumlahreal)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblreal)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 160)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        '
        'lbljumlahreal
        '
        Me.lbljumlahreal.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljumlahreal.Location = New System.Drawing.Point(70, 90)
        Me.lbljumlahreal.Name = "lbljumlahreal"
        Me.lbljumlahreal.Size = New System.Drawing.Size(81, 49)
        Me.lbljumlahreal.TabIndex = 3
        Me.lbljumlahreal.Text = "0"
        Me.lbljumlahreal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(213, 13)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Number ofDisabled Settings Found/Healed:"
        '
        'lblreal
        '
        Me.lblreal.AutoSize = True
        Me.lblreal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreal.Location = New System.Drawing.Point(101, 14)
        Me.lblreal.Name = "lblreal"
        Me.lblreal.Size = New System.Drawing.Size(258, 24)
        Me.lblreal.TabIndex = 1
        Me.lblreal.Text = "Realtime Function is Disabled"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Status:"
        '
        'cmdrealscan
        '
        Me.cmdrealscan.Location = New System.Drawing.Point(12, 178)
        Me.cmdrealscan.Name = "cmdrealscan"
        Me.cmdrealscan.Size = New System.Drawing.Size(286, 75)
        Me.cmdrealscan.TabIndex = 26
        Me.cmdrealscan.Text = "Active Realtime Scan"
        Me.cmdrealscan.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmddxdiag)
        Me.TabPage3.Controls.Add(Me.groupcmd)
        Me.TabPage3.Controls.Add(Me.cmdmsconfig)
        Me.TabPage3.Controls.Add(Me.cmdregedit)
        Me.TabPage3.Controls.Add(Me.cmdcmd)
        Me.TabPage3.Controls.Add(Me.cmdtaskmanager)
        Me.TabPage3.Controls.Add(Me.grpdxdiag)
        Me.TabPage3.Controls.Add(Me.groupmsconfig)
        Me.TabPage3.Controls.Add(Me.grouptask)
        Me.TabPage3.Controls.Add(Me.groupregedit)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(441, 266)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Windows Functions"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmddxdiag
        '
        Me.cmddxdiag.Location = New System.Drawing.Point(20, 220)
        Me.cmddxdiag.Name = "cmddxdiag"
        Me.cmddxdiag.Size = New System.Drawing.Size(103, 27)
        Me.cmddxdiag.TabIndex = 6
        Me.cmddxdiag.Text = "Dxdiag"
        Me.cmddxdiag.UseVisualStyleBackColor = True
        '
        'groupcmd
        '
        Me.groupcmd.Controls.Add(Me.PictureBox2)
        Me.groupcmd.Controls.Add(Me.RichTextBox2)
        Me.groupcmd.Location = New System.Drawing.Point(152, 35)
        Me.groupcmd.Name = "groupcmd"
        Me.groupcmd.Size = New System.Drawing.Size(278, 210)
        Me.groupcmd.TabIndex = 3
        Me.groupcmd.TabStop = False
        Me.groupcmd.Text = "Command Prompt"
        Me.groupcmd.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(126, 45)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(140, 86)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Location = New System.Drawing.Point(19, 45)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(101, 143)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = "Command Prompt ia a Windows tool that enables you to:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "- Run line command" & Global.Microsoft.VisualBasic.ChrW(10) & "- etc"
        '
        'cmdmsconfig
        '
        Me.cmdmsconfig.Location = New System.Drawing.Point(20, 72)
        Me.cmdmsconfig.Name = "cmdmsconfig"
        Me.cmdmsconfig.Size = New System.Drawing.Size(103, 27)
        Me.cmdmsconfig.TabIndex = 3
        Me.cmdmsconfig.Text = "Msconfig"
        Me.cmdmsconfig.UseVisualStyleBackColor = True
        '
        'cmdregedit
        '
        Me.cmdregedit.Location = New System.Drawing.Point(20, 121)
        Me.cmdregedit.Name = "cmdregedit"
        Me.cmdregedit.Size = New System.Drawing.Size(103, 27)
        Me.cmdregedit.TabIndex = 2
        Me.cmdregedit.Text = "Regedit"
        Me.cmdregedit.UseVisualStyleBackColor = True
        '
        'cmdcmd
        '
        Me.cmdcmd.Location = New System.Drawing.Point(20, 170)
        Me.cmdcmd.Name = "cmdcmd"
        Me.cmdcmd.Size = New System.Drawing.Size(103, 27)
        Me.cmdcmd.TabIndex = 1
        Me.cmdcmd.Text = "Command Prompt"
        Me.cmdcmd.UseVisualStyleBackColor = True
        '
        'cmdtaskmanager
        '
        Me.cmdtaskmanager.Location = New System.Drawing.Point(20, 24)
        Me.cmdtaskmanager.Name = "cmdtaskmanager"
        Me.cmdtaskmanager.Size = New System.Drawing.Size(103, 27)
        Me.cmdtaskmanager.TabIndex = 0
        Me.cmdtaskmanager.Text = "Task Manager"
        Me.cmdtaskmanager.UseVisualStyleBackColor = True
        '
        'grpdxdiag
        '
        Me.grpdxdiag.Controls.Add(Me.PictureBox6)
        Me.grpdxdiag.Controls.Add(Me.RichTextBox7)
        Me.grpdxdiag.Location = New System.Drawing.Point(153, 34)
        Me.grpdxdiag.Name = "grpdxdiag"
        Me.grpdxdiag.Size = New System.Drawing.Size(278, 210)
        Me.grpdxdiag.TabIndex = 7
        Me.grpdxdiag.TabStop = False
        Me.grpdxdiag.Text = "Dxdiag"
        Me.grpdxdiag.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(126, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(146, 166)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Location = New System.Drawing.Point(12, 45)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(108, 140)
        Me.RichTextBox7.TabIndex = 0
        Me.RichTextBox7.Text = "Dxdiag is a tool that shows:" & Global.Microsoft.VisualBasic.ChrW(10) & "- System information" & Global.Microsoft.VisualBasic.ChrW(10) & "- Memory (RAM/VGA)" & Global.Microsoft.VisualBasic.ChrW(10) & "- etc"
        '
        'groupmsconfig
        '
        Me.groupmsconfig.Controls.Add(Me.PictureBox3)
        Me.groupmsconfig.Controls.Add(Me.RichTextBox4)
        Me.groupmsconfig.Location = New System.Drawing.Point(153, 35)
        Me.groupmsconfig.Name = "groupmsconfig"
        Me.groupmsconfig.Size = New System.Drawing.Size(278, 210)
        Me.groupmsconfig.TabIndex = 4
        Me.groupmsconfig.TabStop = False
        Me.groupmsconfig.Text = "Msconfig"
        Me.groupmsconfig.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(126, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(146, 166)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Location = New System.Drawing.Point(12, 45)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(108, 140)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.Text = "With Msconfig, you can manage:" & Global.Microsoft.VisualBasic.ChrW(10) & "- Startup programs and services." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Usefull for increasing performance"
        '
        'grouptask
        '
        Me.grouptask.Controls.Add(Me.RichTextBox1)
        Me.grouptask.Controls.Add(Me.PictureBox1)
        Me.grouptask.Location = New System.Drawing.Point(152, 35)
        Me.grouptask.Name = "grouptask"
        Me.grouptask.Size = New System.Drawing.Size(279, 210)
        Me.grouptask.TabIndex = 5
        Me.grouptask.TabStop = False
        Me.grouptask.Text = "Task Manager"
        Me.grouptask.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 39)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(127, 164)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = "Task manager is windows tool that enables you to:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "- Overview performance" & Global.Microsoft.VisualBasic.ChrW(10) & "- Overview processes" & Global.Microsoft.VisualBasic.ChrW(10) & "- Start/Stop Tasks" & _
            Global.Microsoft.VisualBasic.ChrW(10) & "- End Process" & Global.Microsoft.VisualBasic.ChrW(10) & "- Set Priority of process" & Global.Microsoft.VisualBasic.ChrW(10) & "- Manage user connected" & Global.Microsoft.VisualBasic.ChrW(10) & "- etc"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(146, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(127, 193)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'groupregedit
        '
        Me.groupregedit.Controls.Add(Me.PictureBox4)
        Me.groupregedit.Controls.Add(Me.RichTextBox3)
        Me.groupregedit.Location = New System.Drawing.Point(152, 34)
        Me.groupregedit.Name = "groupregedit"
        Me.groupregedit.Size = New System.Drawing.Size(279, 210)
        Me.groupregedit.TabIndex = 2
        Me.groupregedit.TabStop = False
        Me.groupregedit.Text = "Regedit"
        Me.groupregedit.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(141, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(132, 185)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Location = New System.Drawing.Point(14, 45)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(121, 141)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.Text = "Regedit is a Windows tool that enables you to manage/edit registry manually, such" & _
            " as:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "- Windows policy" & Global.Microsoft.VisualBasic.ChrW(10) & "- Program registry" & Global.Microsoft.VisualBasic.ChrW(10) & "- etc"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(441, 266)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Other Tools"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(7, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(432, 254)
        Me.TabControl1.TabIndex = 13
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.lblrestart)
        Me.TabPage5.Controls.Add(Me.lblshutdown)
        Me.TabPage5.Controls.Add(Me.cmdcancel)
        Me.TabPage5.Controls.Add(Me.cmdrestart)
        Me.TabPage5.Controls.Add(Me.cmdshutdown)
        Me.TabPage5.Controls.Add(Me.txtdetik)
        Me.TabPage5.Controls.Add(Me.txtmenit)
        Me.TabPage5.Controls.Add(Me.txtjam)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(424, 228)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Timing Shutdown/Restart"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'lblrestart
        '
        Me.lblrestart.AutoSize = True
        Me.lblrestart.Location = New System.Drawing.Point(3, 214)
        Me.lblrestart.Name = "lblrestart"
        Me.lblrestart.Size = New System.Drawing.Size(39, 13)
        Me.lblrestart.TabIndex = 20
        Me.lblrestart.Text = "Label1"
        Me.lblrestart.Visible = False
        '
        'lblshutdown
        '
        Me.lblshutdown.AutoSize = True
        Me.lblshutdown.Location = New System.Drawing.Point(3, 199)
        Me.lblshutdown.Name = "lblshutdown"
        Me.lblshutdown.Size = New System.Drawing.Size(39, 13)
        Me.lblshutdown.TabIndex = 19
        Me.lblshutdown.Text = "Label1"
        Me.lblshutdown.Visible = False
        '
        'cmdcancel
        '
        Me.cmdcancel.Location = New System.Drawing.Point(321, 159)
        Me.cmdcancel.Name = "cmdcancel"
        Me.cmdcancel.Size = New System.Drawing.Size(96, 26)
        Me.cmdcancel.TabIndex = 18
        Me.cmdcancel.Text = "Cancel"
        Me.cmdcancel.UseVisualStyleBackColor = True
        '
        'cmdrestart
        '
        Me.cmdrestart.Location = New System.Drawing.Point(321, 109)
        Me.cmdrestart.Name = "cmdrestart"
        Me.cmdrestart.Size = New System.Drawing.Size(96, 26)
        Me.cmdrestart.TabIndex = 17
        Me.cmdrestart.Text = "Restart"
        Me.cmdrestart.UseVisualStyleBackColor = True
        '
        'cmdshutdown
        '
        Me.cmdshutdown.Location = New System.Drawing.Point(321, 58)
        Me.cmdshutdown.Name = "cmdshutdown"
        Me.cmdshutdown.Size = New System.Drawing.Size(96, 26)
        Me.cmdshutdown.TabIndex = 16
        Me.cmdshutdown.Text = "Shutdown"
        Me.cmdshutdown.UseVisualStyleBackColor = True
        '
        'txtdetik
        '
        Me.txtdetik.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdetik.Location = New System.Drawing.Point(79, 159)
        Me.txtdetik.Name = "txtdetik"
        Me.txtdetik.Size = New System.Drawing.Size(205, 26)
        Me.txtdetik.TabIndex = 15
        '
        'txtmenit
        '
        Me.txtmenit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmenit.Location = New System.Drawing.Point(79, 109)
        Me.txtmenit.Name = "txtmenit"
        Me.txtmenit.Size = New System.Drawing.Size(205, 26)
        Me.txtmenit.TabIndex = 14
        '
        'txtjam
        '
        Me.txtjam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtjam.Location = New System.Drawing.Point(79, 58)
        Me.txtjam.Name = "txtjam"
        Me.txtjam.Size = New System.Drawing.Size(205, 26)
        Me.txtjam.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 24)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Timing Shutdown/Restart"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Second"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Minute"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 20)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Hour"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(424, 228)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Process Manager"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RichTextBox6)
        Me.GroupBox3.Controls.Add(Me.RichTextBox5)
        Me.GroupBox3.Controls.Add(Me.PictureBox5)
        Me.GroupBox3.Location = New System.Drawing.Point(148, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(268, 204)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Information"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Location = New System.Drawing.Point(9, 122)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(256, 69)
        Me.RichTextBox6.TabIndex = 2
        Me.RichTextBox6.Text = "With Process Manager you can manage tasks, end it, suspend it, etc." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Start Process Manager takes a while"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Location = New System.Drawing.Point(152, 22)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(114, 91)
        Me.RichTextBox5.TabIndex = 1
        Me.RichTextBox5.Text = "Process Manager." & Global.Microsoft.VisualBasic.ChrW(10) & "V 1.7.0" & Global.Microsoft.VisualBasic.ChrW(10) & "Created by: Jane Doe"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(10, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(136, 95)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 207)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Start Process Manager"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.TextBox8)
        Me.TabPage4.Controls.Add(Me.TextBox7)
        Me.TabPage4.Controls.Add(Me.TextBox5)
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(424, 228)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "System Information"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(147, 20)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "System Information"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(211, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Mb"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(211, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Mb"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 199)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Used Ram"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 173)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Free RAM"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "OS Version"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "OS Platform"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "OS Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Current User"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Computer Name"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(101, 196)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(110, 20)
        Me.TextBox8.TabIndex = 7
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(101, 170)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(110, 20)
        Me.TextBox7.TabIndex = 6
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(101, 144)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(173, 20)
        Me.TextBox5.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(101, 118)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(173, 20)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(101, 92)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(173, 20)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(101, 66)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(173, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(101, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(173, 20)
        Me.TextBox1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(472, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimizeToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.MinimizeToolStripMenuItem.Text = "Minimize"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HowToToolStripMenuItem
        '
        Me.HowToToolStripMenuItem.Name = "HowToToolStripMenuItem"
        Me.HowToToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.HowToToolStripMenuItem.Text = "How to"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Tray
        '
        Me.Tray.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.Tray.BalloonTipText = "CALRENO System Utilities is still running! Click this icon to restore it."
        Me.Tray.BalloonTipTitle = "Information"
        Me.Tray.Icon = CType(resources.GetObject("Tray.Icon"), System.Drawing.Icon)
        Me.Tray.Text = "CALRENO System Utilities"
        Me.Tray.Visible = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 337)
        Me.Controls.Add(Me.tab)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALRENO System Utilities"
        Me.tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.Winapp.ResumeLayout(False)
        Me.Winapp.PerformLayout()
        Me.Shorc.ResumeLayout(False)
        Me.Shorc.PerformLayout()
        Me.Settings.ResumeLayout(False)
        Me.Settings.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.groupcmd.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpdxdiag.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupmsconfig.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grouptask.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupregedit.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
