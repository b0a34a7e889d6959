Imports System.Management
Imports System.Math
Imports System.ComponentModel
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private jam As String
    Private menit As String
    Private detik As String


    Private taskmanager As Boolean
    Private regedit As Boolean
    Private cmd As Boolean
    Private folderoption As Boolean
    Private displayproperties As Boolean
    Private controlpanel As Boolean
    Private logoff As Boolean
    Private shutdown As Boolean
    Private run As Boolean
    Private recentdoc As Boolean
    Private desktopitem As Boolean
    Private winkey As Boolean
    Private find As Boolean
    Private hidden As Boolean
    Private fileext As Boolean
    Private helpandsupport As Boolean
    Private taskbarsetting As Boolean
    Private expcontext As Boolean
    Private taskcontext As Boolean
    Private Settinganbyk As Boolean
    Private trayitem As Boolean

    ''' <summary>
    ''' There are 21 of these flags, the same count as the setting Booleans above.
    ''' </summary>
    Private rt1 As Boolean
    Private rt2 As Boolean
    Private rt3 As Boolean
    Private rt4 As Boolean
    Private rt5 As Boolean
    Private rt6 As Boolean
    Private rt7 As Boolean
    Private rt8 As Boolean
    Private rt9 As Boolean
    Private rt10 As Boolean
    Private rt11 As Boolean
    Private rt12 As Boolean
    Private rt13 As Boolean
    Private rt14 As Boolean
    Private rt15 As Boolean
    Private rt16 As Boolean
    Private rt17 As Boolean
    Private rt18 As Boolean
    Private rt19 As Boolean
    Private rt20 As Boolean
    Private rt21 As Boolean

    Private staskmanager As String
    Private sregedit As String
    Private scmd As String
    Private sfolderoption As String
    Private sdisplayproperties As String
    Private scontrolpanel As String
    Private slogoff As String
    Private sshutdown As String
    Private srun As String
    Private srecentdoc As String
    Private sdesktopitem As String
    Private swinkey As String
    Private sfind As String
    Private shidden As String
    Private sfileext As String
    Private shelpandsupport As String
    Private staskbarsetting As String
    Private sexpcontext As String
    Private staskcontext As String
    Private sSettinganbyk As String
    Private jmldisable As String
    Private strayitem As String

    Private jmlreal As String

    Private count As Integer
    ''' <summary>
    ''' Byte counts, as wide as My.Computer.Info gives them.
    ''' </summary>
    Private freeram As ULong
    Private totalram As ULong

    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent has run, so nothing that
    ''' reads them may run ahead of this call. The debugger steps over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so the container is touched only on an explicit Dispose. components stays
            ' Nothing when the designer created no non-control components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still releases its handle and child controls even
            ' when components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The five text boxes are filled once, at load, and are not refreshed afterwards. Timer1
        ' is started only after they and the date label have been set.
        TextBox1.Text = My.Computer.Name
        TextBox2.Text = Environment.UserName
        TextBox3.Text = My.Computer.Info.OSFullName
        TextBox4.Text = My.Computer.Info.OSPlatform
        TextBox5.Text = My.Computer.Info.OSVersion
        lbltgl.Text = My.Settings.tanggal
        Timer1.Enabled = True

        ' A realtime function saved for startup starts as cmdrealscan starts it, healing when
        ' "Run with Automatic Heal" was saved.
        If My.Settings.autoheal = True Then
            chkautoheal.Checked = True
        End If
        ' Or, not OrElse, evaluates both settings, and either one alone starts the realtime
        ' function, so a saved autoheal starts it even when startup is False. Passing cmdrealscan
        ' as the sender makes the call look like a click on that button.
        If My.Settings.startup = True Or My.Settings.autoheal = True Then
            cmdrealscan_Click_1(cmdrealscan, e)
        End If
    End Sub

    ''' <summary>
    ''' Each of these CheckedChanged handlers flips its flag rather than reading the box's Checked
    ''' property, so the flag matches the box only when the box starts unchecked with the flag False
    ''' and every change raises the event once; for example, ticking sets regedit True and unticking
    ''' sets it back to False. SetChecked reads the flags, so whatever a flag holds is what Disable
    ''' or Enable writes.
    ''' </summary>
    Private Sub chkregedit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkregedit.CheckedChanged
        If regedit = False Then
            regedit = True
        Else
            regedit = False
        End If
    End Sub

    Private Sub chktaskmanager_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chktaskmanager.CheckedChanged
        If taskmanager = False Then
            taskmanager = True
        Else
            taskmanager = False
        End If
    End Sub

    ''' <summary>
    ''' The cmd flag alone selects a key under Software\Policies\Microsoft\Windows\System instead of
    ''' the CurrentVersion\Policies paths that the other policy flags use.
    ''' </summary>
    Private Sub chkcmd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkcmd.CheckedChanged
        If cmd = False Then
            cmd = True
        Else
            cmd = False
        End If
    End Sub

    Private Sub chkfolderoption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkfolderoption.CheckedChanged
        If folderoption = False Then
            folderoption = True
        Else
            folderoption = False
        End If
    End Sub

    Private Sub chkdisplayprop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkdisplayprop.CheckedChanged
        If displayproperties = False Then
            displayproperties = True
        Else
            displayproperties = False
        End If
    End Sub

    Private Sub chkcontrolpanel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkcontrolpanel.CheckedChanged
        If controlpanel = False Then
            controlpanel = True
        Else
            controlpanel = False
        End If
    End Sub

    Private Sub chklogoff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chklogoff.CheckedChanged
        If logoff = False Then
            logoff = True
        Else
            logoff = False
        End If
    End Sub

    Private Sub chkshutdown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkshutdown.CheckedChanged
        If shutdown = False Then
            shutdown = True
        Else
            shutdown = False
        End If
    End Sub

    Private Sub chkrun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkrun.CheckedChanged
        If run = False Then
            run = True
        Else
            run = False
        End If
    End Sub

    Private Sub chkrecentdoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkrecentdoc.CheckedChanged
        If recentdoc = False Then
            recentdoc = True
        Else
            recentdoc = False
        End If
    End Sub

    Private Sub chkdesktopitem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkdesktopitem.CheckedChanged
        If desktopitem = False Then
            desktopitem = True
        Else
            desktopitem = False
        End If
    End Sub

    Private Sub chkwinkey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkwinkey.CheckedChanged
        If winkey = False Then
            winkey = True
        Else
            winkey = False
        End If
    End Sub

    Private Sub chkfind_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkfind.CheckedChanged
        If find = False Then
            find = True
        Else
            find = False
        End If
    End Sub

    ''' <summary>
    ''' The hidden flag is the only one whose written value is shifted by one in SetChecked, and
    ''' like fileext it writes to the current user's Explorer\Advanced key rather than through
    ''' SetPolicy.
    ''' </summary>
    Private Sub chkhidden_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkhidden.CheckedChanged
        If hidden = False Then
            hidden = True
        Else
            hidden = False
        End If
    End Sub

    ''' <summary>
    ''' The fileext flag writes HideFileExt directly, so a Disable stores 1 and an Enable stores 0
    ''' in the current user's hive only.
    ''' </summary>
    Private Sub chkfileext_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkfileext.CheckedChanged
        If fileext = False Then
            fileext = True
        Else
            fileext = False
        End If
    End Sub

    ''' <summary>
    ''' SetChecked writes nothing when no flag is True, yet the message still appears. If any
    ''' registry write throws, the flags after it are skipped and the message is never reached.
    ''' </summary>
    Private Sub cmddisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddisable.Click
        SetChecked(1)
        MsgBox("The checked settings have been disabled")
    End Sub

    ''' <summary>
    ''' With Value 0 every checked policy is written as 0, Hidden is written as 1 and HideFileExt as
    ''' 0.
    ''' </summary>
    Private Sub cmdenable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdenable.Click
        SetChecked(0)
        MsgBox("The checked settings have been enabled")
    End Sub

    ''' <summary>
    ''' Writes Value, 1 to disable or 0 to enable, under both hives for each checked policy, under
    ''' the keys that the scan reads. Hidden takes Value + 1 and HideFileExt Value, which are the
    ''' values that the scan counts as disabled and that the heal writes back.
    ''' </summary>
    Private Sub SetChecked(ByVal Value As Integer)
        ' sys and exp begin with a backslash and name no hive, because SetPolicy prefixes each
        ' hive name to them. adv already carries its hive and is passed straight to
        ' Registry.SetValue.
        Const sys As String = "\Software\Microsoft\Windows\CurrentVersion\Policies\System"
        Const exp As String = "\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer"
        Const adv As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
        ' Each If stands alone, so any mix of flags may be written in one call, always in this
        ' fixed order. A throw partway leaves the earlier writes in place.
        If regedit = True Then SetPolicy(sys, "DisableRegistryTools", Value)
        If taskmanager = True Then SetPolicy(sys, "DisableTaskMgr", Value)
        ' This key sits under Software\Policies rather than CurrentVersion\Policies, so it cannot
        ' share the sys constant.
        If cmd = True Then SetPolicy("\Software\Policies\Microsoft\Windows\System", "DisableCMD", Value)
        If folderoption = True Then SetPolicy(exp, "NoFolderOptions", Value)
        If displayproperties = True Then SetPolicy(sys, "NoDispCPL", Value)
        If controlpanel = True Then SetPolicy(exp, "NoControlPanel", Value)
        If logoff = True Then SetPolicy(exp, "StartMenuLogOff", Value)
        If shutdown = True Then SetPolicy(exp, "NoClose", Value)
        If run = True Then SetPolicy(exp, "NoRun", Value)
        If recentdoc = True Then SetPolicy(exp, "NoRecentDocsMenu", Value)
        If desktopitem = True Then SetPolicy(exp, "NoDesktop", Value)
        If winkey = True Then SetPolicy(exp, "NoWinKeys", Value)
        If find = True Then SetPolicy(exp, "NoFind", Value)
        ' Value + 1 maps Disable to 2 and Enable to 1; for example, SetChecked(1) stores Hidden =
        ' 2 and SetChecked(0) stores Hidden = 1.
        If hidden = True Then Microsoft.Win32.Registry.SetValue(adv, "Hidden", Value + 1)
        ' HideFileExt takes Value unchanged, so Disable stores 1 and Enable stores 0, in the
        ' opposite direction to the Hidden shift above.
        If fileext = True Then Microsoft.Win32.Registry.SetValue(adv, "HideFileExt", Value)
        If helpandsupport = True Then SetPolicy(exp, "NoSMHelp", Value)
        If taskbarsetting = True Then SetPolicy(exp, "NoSetTaskbar", Value)
        If expcontext = True Then SetPolicy(exp, "NoViewContextMenu", Value)
        If taskcontext = True Then SetPolicy(exp, "NoTrayContextMenu", Value)
        If Settinganbyk = True Then SetPolicy(exp, "NoSetFolders", Value)
        If trayitem = True Then SetPolicy(exp, "NoTrayItemsDisplay", Value)
    End Sub

    ''' <summary>
    ''' Builds the full key name by prefixing the hive, for example "HKEY_CURRENT_USER" &amp; sys.
    ''' Registry.SetValue creates the key when it is missing and stores an Integer as a DWORD. The
    ''' current-user write happens first, so if the local-machine write throws, the current-user
    ''' value has already been changed.
    ''' </summary>
    Private Sub SetPolicy(ByVal Key As String, ByVal Name As String, ByVal Value As Integer)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER" & Key, Name, Value)
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE" & Key, Name, Value)
    End Sub

    ''' <summary>
    ''' Shell with Wait True and no timeout blocks the UI thread until taskkill exits, and /f ends
    ''' Explorer without asking it to close. Only then is a new Explorer started, so the policy
    ''' values written by SetChecked are in the registry before it starts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Waits for the running Explorer to end before it starts again.
        Shell("taskkill /f /im explorer.exe", AppWinStyle.Hide, True)
        ' This Shell call does not wait, so the click returns as soon as the new Explorer process
        ' has been launched.
        Shell("explorer")
    End Sub

    Private Sub cmdtaskmanager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdtaskmanager.Click
        ' Shell, here and in the three handlers below, starts the program and returns without
        ' waiting. It throws FileNotFoundException when the name cannot be found on the search
        ' path, and nothing in these handlers catches that.
        Shell("taskmgr")
    End Sub

    Private Sub cmdregedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdregedit.Click
        Shell("regedit")
    End Sub

    Private Sub cmdcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcmd.Click
        Shell("cmd")
    End Sub

    Private Sub cmdmsconfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmsconfig.Click
        Shell("msconfig")
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the button for the system hover time, so
    ''' each description group appears after a short pause. Each group is hidden again on
    ''' MouseLeave, and each button has its own pair of handlers.
    ''' </summary>
    Private Sub cmdtaskmanager_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdtaskmanager.MouseHover
        grouptask.Visible = True
    End Sub

    Private Sub cmdtaskmanager_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdtaskmanager.MouseLeave
        grouptask.Visible = False
    End Sub

    Private Sub cmdregedit_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdregedit.MouseHover
        groupregedit.Visible = True
    End Sub

    Private Sub cmdregedit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdregedit.MouseLeave
        groupregedit.Visible = False
    End Sub

    Private Sub cmdcmd_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcmd.MouseHover
        groupcmd.Visible = True
    End Sub

    Private Sub cmdcmd_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcmd.MouseLeave
        groupcmd.Visible = False
    End Sub

    Private Sub cmdmsconfig_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmsconfig.MouseHover
        groupmsconfig.Visible = True
    End Sub

    Private Sub cmdmsconfig_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmsconfig.MouseLeave
        groupmsconfig.Visible = False
    End Sub

    ''' <summary>
    ''' Close raises the form's closing events and then disposes the form through the Dispose
    ''' override above.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The empty second argument keeps MsgBox's default OK button, and vbCrLf puts each section of
    ''' the program on its own line.
    ''' </summary>
    Private Sub HowToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToToolStripMenuItem.Click
        MsgBox("System Editor: scan for disabled settings, check the settings you want, then Disable or Enable them and restart Explorer." & vbCrLf & _
            "Realtime Function: watch the settings chosen in Settings, and heal them with Automatic Heal." & vbCrLf & _
            "Windows Functions and Other Tools: start Windows tools, time a shutdown or restart, manage processes and see system information.", , "How to")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The same MsgBox form as How to is used, with "About" as the title.
        MsgBox("CALRENO System Utilities" & vbCrLf & "Finds, disables and enables the registry policies that disable Windows tools, and watches them in real time.", , "About")
    End Sub
End Class
