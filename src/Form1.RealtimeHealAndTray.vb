' Polls a fixed set of Windows policy and Explorer registry values on each timerheal tick. When a
' value shows a tool as disabled and its matching My.Settings switch is on, it writes the value
' back to the enabled state and adds one to the running count in jmlreal. That count is shown in
' lbljumlahreal at the end of the tick. Most checks sum the same value from HKEY_CURRENT_USER and
' HKEY_LOCAL_MACHINE and reset both hives, while the hidden-files and file-extension checks use
' only the current user's Explorer\Advanced key. The rest of the class moves the window into a
' tray icon on minimize (by resize or menu), brings it back when the icon is clicked, and opens
' formsetting.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each tick runs the checks in a fixed order, but they are independent, so the order only
    ''' decides the sequence of registry writes. Values are re-read on every tick, so a value that
    ''' something else sets again is reset on the next tick for as long as its switch stays on.
    ''' GetValue is given Nothing as its default, so a value that is absent reads as Nothing, and
    ''' under late binding Nothing plus Nothing adds to 0, which takes the empty Else path.
    ''' </summary>
    Private Sub timerheal_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerheal.Tick
        'Disable Registry Editor'
        sregedit = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", Nothing)
        ' The repair runs when the two hive values add up to more than 0, so a 1 in either hive
        ' resets both. The comparison with 0 works because VB converts the stored string to a
        ' number.
        If sregedit > 0 And My.Settings.regedit = True Then
            ' Both hives are written, not only the one that held the nonzero value, so the sum
            ' read on the next tick is 0 and the block stays idle. SetValue with an Integer stores
            ' a DWORD, and it creates the key path if it does not exist yet.
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", 0)
            ' jmlreal counts repairs, not hives: if DisableRegistryTools is 1 in HKCU and missing
            ' in HKLM, the sum is 1, both are set to 0 and the count goes up by one. The next tick
            ' reads 0 + 0 and adds nothing, unless the policy has been set again in the meantime.
            jmlreal = Val(jmlreal) + 1
        Else

        End If

        'Disable Task Manager'
        staskmanager = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", Nothing)
        ' Same pattern as the registry editor block, with its own switch, so turning off
        ' My.Settings.taskmanager leaves DisableTaskMgr as it is found without affecting the other
        ' checks.
        If staskmanager > 0 And My.Settings.taskmanager = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable CMD'
        scmd = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System", "DisableCMD", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Policies\Microsoft\Windows\System", "DisableCMD", Nothing)
        ' The CMD value lives under Software\Policies, not CurrentVersion\Policies, and the read
        ' and write paths have to name the same key. Otherwise the reset lands in a different
        ' place and the sum stays above 0, so the count would rise on every tick.
        If scmd > 0 And My.Settings.cmd = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System", "DisableCMD", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Policies\Microsoft\Windows\System", "DisableCMD", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Folder Option'
        sfolderoption = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", Nothing)
        ' This block reads HKLM before HKCU, unlike its neighbours. Addition does not depend on
        ' that order, and both hives are written anyway.
        If sfolderoption > 0 And My.Settings.folderoption = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Display Properties'
        sdisplayproperties = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "NoDispCPL", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "NoDispCPL", Nothing)
        ' Uses the System policy key, like the first two checks, while most of the later checks
        ' use the Explorer policy key.
        If sdisplayproperties > 0 And My.Settings.displayprop = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "NoDispCPL", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "NoDispCPL", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Control Panel'
        scontrolpanel = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", Nothing)
        ' As in the other blocks, the sum only tells whether some hive is nonzero. It does not
        ' tell which hive it is, which is why both are cleared together.
        If scontrolpanel > 0 And My.Settings.controlpanel = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If


        'Disable Log Off'
        slogoff = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "StartMenuLogOff", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "StartMenuLogOff", Nothing)
        ' The switch is My.Settings.logoff, so the value name in the registry and the setting name
        ' differ, as in several other blocks.
        If slogoff > 0 And My.Settings.logoff = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "StartMenuLogOff", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "StartMenuLogOff", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Shut Down'
        sshutdown = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoClose", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoClose", Nothing)
        ' Any positive total triggers the reset, so a value of 1 in both hives (sum 2) still
        ' counts as one repair.
        If sshutdown > 0 And My.Settings.shutdown = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoClose", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoClose", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Run'
        srun = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRun", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRun", Nothing)
        ' The switch read here is My.Settings.run, and the block follows the same read, sum, reset
        ' and count steps as the others.
        If srun > 0 And My.Settings.run = True Then

            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRun", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRun", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Recent Document'
        srecentdoc = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsMenu", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsMenu", Nothing)
        ' Reset to 0 like the other policy values, which lets the sum return to 0 on the next
        ' tick.
        If srecentdoc > 0 And My.Settings.recentdoc = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsMenu", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsMenu", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Desktop + IconS'
        sdesktopitem = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", Nothing)
        ' A desktop hidden by this value is restored by writing 0 into both hives when
        ' My.Settings.desktopitem is on.
        If sdesktopitem > 0 And My.Settings.desktopitem = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Win Logo Key'
        swinkey = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", Nothing)
        ' Same two-hive pattern, keyed to My.Settings.winkey.
        If swinkey > 0 And My.Settings.winkey = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Find'
        sfind = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFind", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFind", Nothing)
        ' Same two-hive pattern, keyed to My.Settings.find.
        If sfind > 0 And My.Settings.find = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFind", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFind", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Show Hidden File And Folder'
        shidden = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Hidden", Nothing)
        ' Only the current user's value is read, and it must equal exactly 2, so a value of 1 or a
        ' missing value leaves it alone. Writing 1 makes the next tick read 1 and skip, so this
        ' counts once per change.
        If shidden = 2 And My.Settings.hidden = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Hidden", 1)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Show File Extension'
        sfileext = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "HideFileExt", Nothing)
        ' Triggers only when HideFileExt is exactly 1. Writing 0 makes later ticks skip, and a
        ' missing value is left alone because Nothing compares equal to 0, not 1.
        If sfileext = 1 And My.Settings.fileext = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "HideFileExt", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Help And Support'
        shelpandsupport = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSMHelp", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSMHelp", Nothing)
        ' Back to the two-hive policy pattern, with the switch named helpandsup.
        If shelpandsupport > 0 And My.Settings.helpandsup = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSMHelp", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSMHelp", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Task Bar Setting'
        staskbarsetting = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetTaskbar", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetTaskbar", Nothing)
        ' Same two-hive pattern, keyed to My.Settings.taskbarsetting.
        If staskbarsetting > 0 And My.Settings.taskbarsetting = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetTaskbar", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetTaskbar", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Explorer Context Menu'
        sexpcontext = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", Nothing)
        ' The value name is NoViewContextMenu, and the switch is My.Settings.explorerconmenu.
        If sexpcontext > 0 And My.Settings.explorerconmenu = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Task Bar Context Menu'
        staskcontext = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayContextMenu", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayContextMenu", Nothing)
        ' The value name is NoTrayContextMenu, and the switch is My.Settings.taskbarconmenu.
        If staskcontext > 0 And My.Settings.taskbarconmenu = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayContextMenu", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayContextMenu", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Change Folder View Setting'
        sSettinganbyk = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetFolders", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetFolders", Nothing)
        ' The value name is NoSetFolders, and the switch is My.Settings.settinganbyk.
        If sSettinganbyk > 0 And My.Settings.settinganbyk = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetFolders", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetFolders", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If

        'Disable Tray Item'
        strayitem = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayItemsDisplay", Nothing) + Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayItemsDisplay", Nothing)
        ' Last check of the tick. The label update that follows shows the running total of
        ' jmlreal, not just the repairs made in this tick.
        If strayitem > 0 And My.Settings.trayitem = True Then
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayItemsDisplay", 0)
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayItemsDisplay", 0)
            jmlreal = Val(jmlreal) + 1
        Else
        End If


        'Show Number Of Disabled Utilities'
        lbljumlahreal.Text = Val(jmlreal)
    End Sub


    ''' <summary>
    ''' Show opens formsetting without blocking, so this form and timerheal keep running while it is
    ''' open.
    ''' </summary>
    Private Sub cmdsetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsetting.Click
        formsetting.Show()
    End Sub


    ''' <summary>
    ''' Resize also fires for changes that are not a minimize. The WindowState test makes only a
    ''' minimize send the window to the tray.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If WindowState = FormWindowState.Minimized Then
            Tray.Visible = True
            ' The argument is a timeout in milliseconds, and Windows applies its own display
            ' limits to it. The text is assigned after the balloon is shown, so it applies to the
            ' next balloon. The first balloon uses whatever text the icon already had.
            Tray.ShowBalloonTip(3)
            Me.Hide()
            Tray.BalloonTipText = "CALRENO System Utilities is still running! Click this icon to restore it."
        End If
    End Sub

    ''' <summary>
    ''' A single click on the icon raises both Click and MouseClick, so the restore runs twice.
    ''' Setting Normal and calling Show are both harmless to repeat. The tray icon stays visible
    ''' after the window comes back.
    ''' </summary>
    Private Sub Tray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tray.Click
        WindowState = FormWindowState.Normal
        Me.Show()
    End Sub

    ''' <summary>
    ''' Runs for any mouse button because e.Button is not checked, and it repeats the restore done
    ''' by Tray_Click.
    ''' </summary>
    Private Sub Tray_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tray.MouseClick
        WindowState = FormWindowState.Normal
        Me.Show()

    End Sub

    ''' <summary>
    ''' Hides the window to the tray from the menu, using the same steps as a minimize.
    ''' </summary>
    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        Tray.Visible = True
        ' Setting WindowState to Minimized can raise Resize, so Form1_Resize may also run here and
        ' show its balloon and hide the form before the lines below do the same again.
        WindowState = FormWindowState.Minimized
        Me.Hide()
        Tray.ShowBalloonTip(3)
        Tray.BalloonTipText = "CALRENO System Utilities is still running! Click this icon to restore it."
    End Sub
End Class
