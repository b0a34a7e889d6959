<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formsetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formsetting))
        Me.chkwinkey = New System.Windows.Forms.CheckBox()
        Me.chktaskmanager = New System.Windows.Forms.CheckBox()
        Me.chkdisplayprop = New System.Windows.Forms.CheckBox()
        Me.chkregedit = New System.Windows.Forms.CheckBox()
        Me.chkcmd = New System.Windows.Forms.CheckBox()
        Me.chksettinganbyk = New System.Windows.Forms.CheckBox()
        Me.chkhelp = New System.Windows.Forms.CheckBox()
        Me.chkfind = New System.Windows.Forms.CheckBox()
        Me.chkrecentdoc = New System.Windows.Forms.CheckBox()
        Me.chkrun = New System.Windows.Forms.CheckBox()
        Me.chkshutdown = New System.Windows.Forms.CheckBox()
        Me.chklogoff = New System.Windows.Forms.CheckBox()
        Me.chkcontrolpanel = New System.Windows.Forms.CheckBox()
        Me.chktrayitem = New System.Windows.Forms.CheckBox()
        Me.chktaskbarconmenu = New System.Windows.Forms.CheckBox()
        Me.chkexcontext = New System.Windows.Forms.CheckBox()
        Me.chktaskbar = New System.Windows.Forms.CheckBox()
        Me.chkfileext = New System.Windows.Forms.CheckBox()
        Me.chkhidden = New System.Windows.Forms.CheckBox()
        Me.chkdesktopitem = New System.Windows.Forms.CheckBox()
        Me.chkfolderoption = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chkstartup = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkautoheal = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkwinkey
        '
        Me.chkwinkey.AutoSize = True
        Me.chkwinkey.Checked = True
        Me.chkwinkey.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkwinkey.Location = New System.Drawing.Point(8, 111)
        Me.chkwinkey.Name = "chkwinkey"
        Me.chkwinkey.Size = New System.Drawing.Size(112, 17)
        Me.chkwinkey.TabIndex = 20
        Me.chkwinkey.Text = "Windows Hotkeys"
        Me.chkwinkey.UseVisualStyleBackColor = True
        '
        'chktaskmanager
        '
        Me.chktaskmanager.AutoSize = True
        Me.chktaskmanager.Checked = True
        Me.chktaskmanager.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktaskmanager.Location = New System.Drawing.Point(8, 19)
        Me.chktaskmanager.Name = "chktaskmanager"
        Me.chktaskmanager.Size = New System.Drawing.Size(95, 17)
        Me.chktaskmanager.TabIndex = 16
        Me.chktaskmanager.Text = "Task Manager"
        Me.chktaskmanager.UseVisualStyleBackColor = True
        '
        'chkdisplayprop
        '
        Me.chkdisplayprop.AutoSize = True
        Me.chkdisplayprop.Checked = True
        Me.chkdisplayprop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkdisplayprop.Location = New System.Drawing.Point(8, 88)
        Me.chkdisplayprop.Name = "chkdisplayprop"
        Me.chkdisplayprop.Size = New System.Drawing.Size(107, 17)
        Me.chkdisplayprop.TabIndex = 19
        Me.chkdisplayprop.Text = "Display Properies"
        Me.chkdisplayprop.UseVisualStyleBackColor = True
        '
        'chkregedit
        '
        Me.chkregedit.AutoSize = True
        Me.chkregedit.Checked = True
        Me.chkregedit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkregedit.Location = New System.Drawing.Point(8, 42)
        Me.chkregedit.Name = "chkregedit"
        Me.chkregedit.Size = New System.Drawing.Size(94, 17)
        Me.chkregedit.TabIndex = 17
        Me.chkregedit.Text = "Registry Editor"
        Me.chkregedit.UseVisualStyleBackColor = True
        '
        'chkcmd
        '
        Me.chkcmd.AutoSize = True
        Me.chkcmd.Checked = True
        Me.chkcmd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkcmd.Location = New System.Drawing.Point(8, 65)
        Me.chkcmd.Name = "chkcmd"
        Me.chkcmd.Size = New System.Drawing.Size(103, 17)
        Me.chkcmd.TabIndex = 18
        Me.chkcmd.Text = "Command Promt"
        Me.chkcmd.UseVisualStyleBackColor = True
        '
        'chksettinganbyk
        '
        Me.chksettinganbyk.AutoSize = True
        Me.chksettinganbyk.Checked = True
        Me.chksettinganbyk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chksettinganbyk.Location = New System.Drawing.Point(9, 194)
        Me.chksettinganbyk.Name = "chksettinganbyk"
        Me.chksettinganbyk.Size = New System.Drawing.Size(251, 17)
        Me.chksettinganbyk.TabIndex = 47
        Me.chksettinganbyk.Text = "Control Panel, Printers and Network Connection"
        Me.chksettinganbyk.UseVisualStyleBackColor = True
        '
        'chkhelp
        '
        Me.chkhelp.AutoSize = True
        Me.chkhelp.Checked = True
        Me.chkhelp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkhelp.Location = New System.Drawing.Point(9, 69)
        Me.chkhelp.Name = "chkhelp"
        Me.chkhelp.Size = New System.Drawing.Size(109, 17)
        Me.chkhelp.TabIndex = 46
        Me.chkhelp.Text = "Help and Support"
        Me.chkhelp.UseVisualStyleBackColor = True
        '
        'chkfind
        '
        Me.chkfind.AutoSize = True
        Me.chkfind.Checked = True
        Me.chkfind.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkfind.Location = New System.Drawing.Point(9, 169)
        Me.chkfind.Name = "chkfind"
        Me.chkfind.Size = New System.Drawing.Size(85, 17)
        Me.chkfind.TabIndex = 45
        Me.chkfind.Text = "Find/Search"
        Me.chkfind.UseVisualStyleBackColor = True
        '
        'chkrecentdoc
        '
        Me.chkrecentdoc.AutoSize = True
        Me.chkrecentdoc.Checked = True
        Me.chkrecentdoc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkrecentdoc.Location = New System.Drawing.Point(9, 43)
        Me.chkrecentdoc.Name = "chkrecentdoc"
        Me.chkrecentdoc.Size = New System.Drawing.Size(118, 17)
        Me.chkrecentdoc.TabIndex = 44
        Me.chkrecentdoc.Text = "Recent Documents"
        Me.chkrecentdoc.UseVisualStyleBackColor = True
        '
        'chkrun
        '
        Me.chkrun.AutoSize = True
        Me.chkrun.Checked = True
        Me.chkrun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkrun.Location = New System.Drawing.Point(9, 17)
        Me.chkrun.Name = "chkrun"
        Me.chkrun.Size = New System.Drawing.Size(46, 17)
        Me.chkrun.TabIndex = 43
        Me.chkrun.Text = "Run"
        Me.chkrun.UseVisualStyleBackColor = True
        '
        'chkshutdown
        '
        Me.chkshutdown.AutoSize = True
        Me.chkshutdown.Checked = True
        Me.chkshutdown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkshutdown.Location = New System.Drawing.Point(9, 144)
        Me.chkshutdown.Name = "chkshutdown"
        Me.chkshutdown.Size = New System.Drawing.Size(74, 17)
        Me.chkshutdown.TabIndex = 42
        Me.chkshutdown.Text = "Shutdown"
        Me.chkshutdown.UseVisualStyleBackColor = True
        '
        'chklogoff
        '
        Me.chklogoff.AutoSize = True
        Me.chklogoff.Checked = True
        Me.chklogoff.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chklogoff.Location = New System.Drawing.Point(9, 119)
        Me.chklogoff.Name = "chklogoff"
        Me.chklogoff.Size = New System.Drawing.Size(61, 17)
        Me.chklogoff.TabIndex = 41
        Me.chklogoff.Text = "Log Off"
        Me.chklogoff.UseVisualStyleBackColor = True
        '
        'chkcontrolpanel
        '
        Me.chkcontrolpanel.AutoSize = True
        Me.chkcontrolpanel.Checked = True
        Me.chkcontrolpanel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkcontrolpanel.Location = New System.Drawing.Point(9, 95)
        Me.chkcontrolpanel.Name = "chkcontrolpanel"
        Me.chkcontrolpanel.Size = New System.Drawing.Size(89, 17)
        Me.chkcontrolpanel.TabIndex = 40
        Me.chkcontrolpanel.Text = "Control Panel"
        Me.chkcontrolpanel.UseVisualStyleBackColor = True
        '
        'chktrayitem
        '
        Me.chktrayitem.AutoSize = True
        Me.chktrayitem.Checked = True
        Me.chktrayitem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktrayitem.Location = New System.Drawing.Point(10, 196)
        Me.chktrayitem.Name = "chktrayitem"
        Me.chktrayitem.Size = New System.Drawing.Size(75, 17)
        Me.chktrayitem.TabIndex = 55
        Me.chktrayitem.Text = "Tray Items"
        Me.chktrayitem.UseVisualStyleBackColor = True
        '
        'chktaskbarconmenu
        '
        Me.chktaskbarconmenu.AutoSize = True
        Me.chktaskbarconmenu.Checked = True
        Me.chktaskbarconmenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktaskbarconmenu.Location = New System.Drawing.Point(10, 171)
        Me.chktaskbarconmenu.Name = "chktaskbarconmenu"
        Me.chktaskbarconmenu.Size = New System.Drawing.Size(134, 17)
        Me.chktaskbarconmenu.TabIndex = 54
        Me.chktaskbarconmenu.Text = "Taskbar Context Menu"
        Me.chktaskbarconmenu.UseVisualStyleBackColor = True
        '
        'chkexcontext
        '
        Me.chkexcontext.AutoSize = True
        Me.chkexcontext.Checked = True
        Me.chkexcontext.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkexcontext.Location = New System.Drawing.Point(10, 97)
        Me.chkexcontext.Name = "chkexcontext"
        Me.chkexcontext.Size = New System.Drawing.Size(133, 17)
        Me.chkexcontext.TabIndex = 53
        Me.chkexcontext.Text = "Explorer Context Menu"
        Me.chkexcontext.UseVisualStyleBackColor = True
        '
        'chktaskbar
        '
        Me.chktaskbar.AutoSize = True
        Me.chktaskbar.Checked = True
        Me.chktaskbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktaskbar.Location = New System.Drawing.Point(10, 45)
        Me.chktaskbar.Name = "chktaskbar"
        Me.chktaskbar.Size = New System.Drawing.Size(106, 17)
        Me.chktaskbar.TabIndex = 52
        Me.chktaskbar.Text = "Taskbar Settings"
        Me.chktaskbar.UseVisualStyleBackColor = True
        '
        'chkfileext
        '
        Me.chkfileext.AutoSize = True
        Me.chkfileext.Checked = True
        Me.chkfileext.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkfileext.Location = New System.Drawing.Point(10, 71)
        Me.chkfileext.Name = "chkfileext"
        Me.chkfileext.Size = New System.Drawing.Size(119, 17)
        Me.chkfileext.TabIndex = 51
        Me.chkfileext.Text = "Show File Extention"
        Me.chkfileext.UseVisualStyleBackColor = True
        '
        'chkhidden
        '
        Me.chkhidden.AutoSize = True
        Me.chkhidden.Checked = True
        Me.chkhidden.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkhidden.Location = New System.Drawing.Point(10, 146)
        Me.chkhidden.Name = "chkhidden"
        Me.chkhidden.Size = New System.Drawing.Size(109, 17)
        Me.chkhidden.TabIndex = 50
        Me.chkhidden.Text = "Show Hidden File"
        Me.chkhidden.UseVisualStyleBackColor = True
        '
        'chkdesktopitem
        '
        Me.chkdesktopitem.AutoSize = True
        Me.chkdesktopitem.Checked = True
        Me.chkdesktopitem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkdesktopitem.Location = New System.Drawing.Point(10, 121)
        Me.chkdesktopitem.Name = "chkdesktopitem"
        Me.chkdesktopitem.Size = New System.Drawing.Size(94, 17)
        Me.chkdesktopitem.TabIndex = 49
        Me.chkdesktopitem.Text = "Desktop Items"
        Me.chkdesktopitem.UseVisualStyleBackColor = True
        '
        'chkfolderoption
        '
        Me.chkfolderoption.AutoSize = True
        Me.chkfolderoption.Checked = True
        Me.chkfolderoption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkfolderoption.Location = New System.Drawing.Point(10, 19)
        Me.chkfolderoption.Name = "chkfolderoption"
        Me.chkfolderoption.Size = New System.Drawing.Size(89, 17)
        Me.chkfolderoption.TabIndex = 48
        Me.chkfolderoption.Text = "Folder Option"
        Me.chkfolderoption.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chktaskmanager)
        Me.GroupBox1.Controls.Add(Me.chkcmd)
        Me.GroupBox1.Controls.Add(Me.chkregedit)
        Me.GroupBox1.Controls.Add(Me.chkdisplayprop)
        Me.GroupBox1.Controls.Add(Me.chkwinkey)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 141)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Windows Applications"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chktrayitem)
        Me.GroupBox2.Controls.Add(Me.chkfolderoption)
        Me.GroupBox2.Controls.Add(Me.chkdesktopitem)
        Me.GroupBox2.Controls.Add(Me.chktaskbarconmenu)
        Me.GroupBox2.Controls.Add(Me.chkhidden)
        Me.GroupBox2.Controls.Add(Me.chkexcontext)
        Me.GroupBox2.Controls.Add(Me.chkfileext)
        Me.GroupBox2.Controls.Add(Me.chktaskbar)
        Me.GroupBox2.Location = New System.Drawing.Point(417, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(146, 218)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Settings"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkrecentdoc)
        Me.GroupBox3.Controls.Add(Me.chkcontrolpanel)
        Me.GroupBox3.Controls.Add(Me.chklogoff)
        Me.GroupBox3.Controls.Add(Me.chksettinganbyk)
        Me.GroupBox3.Controls.Add(Me.chkshutdown)
        Me.GroupBox3.Controls.Add(Me.chkhelp)
        Me.GroupBox3.Controls.Add(Me.chkrun)
        Me.GroupBox3.Controls.Add(Me.chkfind)
        Me.GroupBox3.Location = New System.Drawing.Point(146, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(265, 216)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Shortcuts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(412, 25)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Choose the settings that will be monitored"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(417, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 30)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chkstartup
        '
        Me.chkstartup.Location = New System.Drawing.Point(7, 18)
        Me.chkstartup.Name = "chkstartup"
        Me.chkstartup.Size = New System.Drawing.Size(116, 44)
        Me.chkstartup.TabIndex = 63
        Me.chkstartup.Text = "Run Realtime Function at Startup"
        Me.chkstartup.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkautoheal)
        Me.GroupBox4.Controls.Add(Me.chkstartup)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 190)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 104)
        Me.GroupBox4.TabIndex = 64
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Startup Settings"
        '
        'chkautoheal
        '
        Me.chkautoheal.Location = New System.Drawing.Point(7, 64)
        Me.chkautoheal.Name = "chkautoheal"
        Me.chkautoheal.Size = New System.Drawing.Size(98, 31)
        Me.chkautoheal.TabIndex = 65
        Me.chkautoheal.Text = "Run with Automatic Heal"
        Me.chkautoheal.UseVisualStyleBackColor = True
        '
        'formsetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 301)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formsetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RealTime Function Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkwinkey As System.Windows.Forms.CheckBox
    Friend WithEvents chktaskmanager As System.Windows.Forms.CheckBox
    Friend WithEvents chkdisplayprop As System.Windows.Forms.CheckBox
    Friend WithEvents chkregedit As System.Windows.Forms.CheckBox
    Friend WithEvents chkcmd As System.Windows.Forms.CheckBox
    Friend WithEvents chksettinganbyk As System.Windows.Forms.CheckBox
    Friend WithEvents chkhelp As System.Windows.Forms.CheckBox
    Friend WithEvents chkfind As System.Windows.Forms.CheckBox
    Friend WithEvents chkrecentdoc As System.Windows.Forms.CheckBox
    Friend WithEvents chkrun As System.Windows.Forms.CheckBox
    Friend WithEvents chkshutdown As System.Windows.Forms.CheckBox
    Friend WithEvents chklogoff As System.Windows.Forms.CheckBox
    Friend WithEvents chkcontrolpanel As System.Windows.Forms.CheckBox
    Friend WithEvents chktrayitem As System.Windows.Forms.CheckBox
    Friend WithEvents chktaskbarconmenu As System.Windows.Forms.CheckBox
    Friend WithEvents chkexcontext As System.Windows.Forms.CheckBox
    Friend WithEvents chktaskbar As System.Windows.Forms.CheckBox
    Friend WithEvents chkfileext As System.Windows.Forms.CheckBox
    Friend WithEvents chkhidden As System.Windows.Forms.CheckBox
    Friend WithEvents chkdesktopitem As System.Windows.Forms.CheckBox
    Friend WithEvents chkfolderoption As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents chkstartup As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkautoheal As System.Windows.Forms.CheckBox
End Class
