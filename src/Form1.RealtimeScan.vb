' Polls a fixed set of Windows restriction values in the registry on every tick of timerscan and
' pops one warning each time a watched restriction goes from off to on. A button starts and stops
' the polling, or a separate timerheal instead. Most checks add the HKCU and HKLM copies of a
' policy value and warn on any sum above zero. Two checks read only Explorer's Advanced settings
' under HKCU. The flags rt1 to rt21 are shared between the tick and the button: the tick lowers a
' flag when it warns and raises it again once the value clears, and the button raises all of them
' on each click. The running count of warnings sits in jmlreal, and each tick copies it to
' lbljumlahreal.
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the 21 checks is edge-triggered by its rt flag. It warns only on a tick where the
    ''' value is set and the flag is still True, and then it keeps quiet until a tick reads the
    ''' value as cleared. Example for regedit: tick 1 reads 1 and warns, so rt1 becomes False. Tick
    ''' 2 reads 1 again and nothing happens. Tick 3 finds the value absent, the sum is 0, and rt1 is
    ''' raised. Tick 4 reads 1 and warns again.
    ''' </summary>
    Private Sub timerscan_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerscan.Tick

        ' Each policy value is read from both hives and added together. GetValue gives Nothing
        ' when the key or value is absent, and late-bound addition treats that as zero. A warning
        ' needs a sum above 0, so a 1 in either hive or in both warns.
        sregedit = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableRegistryTools", Nothing)
        ' While My.Settings.regedit is False this never warns and rt1 stays True. If the setting
        ' is turned on later while the policy is still set, the next tick warns at once.
        If sregedit > 0 And rt1 = True And My.Settings.regedit = True Then
            ' The flag is lowered before the modal MsgBox. Any tick handled while the box is open
            ' therefore already sees rt1 as False and cannot show a second box for the same
            ' change.
            rt1 = False
            ' Ticks the form's matching regedit checkbox, so the detected restriction shows as
            ' selected.
            chkregedit.Checked = True
            ' Val turns whatever jmlreal holds into a number before adding, so the count goes 0,
            ' 1, 2 across warnings since the last click of cmdrealscan.
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Regedit has been Disabled.", , "Realtime scan")
        End If

        ' The flag is raised only on exactly 0. A sum of 1 or 2 with rt1 already False does
        ' nothing, so the warning does not repeat while the policy stays set.
        If sregedit = 0 Then
            rt1 = True
        End If

        ' Same pattern as regedit, paired with rt2, chktaskmanager and My.Settings.taskmanager.
        staskmanager = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "DisableTaskMgr", Nothing)
        If staskmanager > 0 And rt2 = True And My.Settings.taskmanager = True Then
            rt2 = False
            chktaskmanager.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Task Manager has been Disabled.", , "Realtime scan")
        End If

        If staskmanager = 0 Then
            rt2 = True
        End If

        ' DisableCMD is read from Software\Policies\Microsoft\Windows\System, not from the
        ' CurrentVersion\Policies path that the other System checks use.
        scmd = Registry.GetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System", "DisableCMD", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Policies\Microsoft\Windows\System", "DisableCMD", Nothing)
        If scmd > 0 And rt3 = True And My.Settings.cmd = True Then
            rt3 = False
            chkcmd.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! CMD has been Disabled.", , "Realtime scan")
        End If

        If scmd = 0 Then
            rt3 = True
        End If

        ' Here the HKLM term comes first and HKCU second. The order has no effect on the sum or on
        ' the warning.
        sfolderoption = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", Nothing) + Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFolderOptions", Nothing)
        If sfolderoption > 0 And rt4 = True And My.Settings.folderoption = True Then
            rt4 = False
            chkfolderoption.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Folder Option has been Disabled.", , "Realtime scan")
        End If

        If sfolderoption = 0 Then
            rt4 = True
        End If

        ' NoDispCPL is read from the System policy key, like the first two checks, not from the
        ' Explorer key.
        sdisplayproperties = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", "NoDispCPL", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", "NoDispCPL", Nothing)
        If sdisplayproperties > 0 And rt5 = True And My.Settings.displayprop = True Then
            rt5 = False
            chkdisplayprop.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Display Properties has been Disabled.", , "Realtime scan")
        End If

        If sdisplayproperties = 0 Then
            rt5 = True
        End If

        ' Same pattern, with NoControlPanel under the Explorer policy key, paired with rt6 and
        ' chkcontrolpanel.
        scontrolpanel = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoControlPanel", Nothing)
        If scontrolpanel > 0 And rt6 = True And My.Settings.controlpanel = True Then
            rt6 = False
            chkcontrolpanel.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Control Panel has been Disabled.", , "Realtime scan")
        End If

        If scontrolpanel = 0 Then
            rt6 = True
        End If

        ' StartMenuLogOff follows the same sum-above-zero rule, paired with rt7 and chklogoff.
        slogoff = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "StartMenuLogOff", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "StartMenuLogOff", Nothing)
        If slogoff > 0 And rt7 = True And My.Settings.logoff = True Then
            rt7 = False
            chklogoff.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Log Off has been Disabled.", , "Realtime scan")
        End If

        If slogoff = 0 Then
            rt7 = True
        End If

        sshutdown = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoClose", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoClose", Nothing)
        If sshutdown > 0 And rt8 = True And My.Settings.shutdown = True Then
            rt8 = False
            chkshutdown.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Shutdown has been Disabled.", , "Realtime scan")
        End If

        If sshutdown = 0 Then
            rt8 = True
        End If

        ' From here through sfind the checks differ only in the value name, flag, checkbox and
        ' setting.
        srun = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRun", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRun", Nothing)
        If srun > 0 And rt9 = True And My.Settings.run = True Then
            rt9 = False
            chkrun.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Run has been Disabled.", , "Realtime scan")
        End If

        If srun = 0 Then
            rt9 = True
        End If

        srecentdoc = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsMenu", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoRecentDocsMenu", Nothing)
        If srecentdoc > 0 And rt10 = True And My.Settings.recentdoc = True Then
            rt10 = False
            chkrecentdoc.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Recent Document has been Disabled.", , "Realtime scan")
        End If

        If srecentdoc = 0 Then
            rt10 = True
        End If

        sdesktopitem = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoDesktop", Nothing)
        If sdesktopitem > 0 And rt11 = True And My.Settings.desktopitem = True Then
            rt11 = False
            chkdesktopitem.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Desktop Items has been Disabled.", , "Realtime scan")
        End If

        If sdesktopitem = 0 Then
            rt11 = True
        End If

        ' NoWinKeys, paired with rt12, chkwinkey and My.Settings.winkey.
        swinkey = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoWinKeys", Nothing)
        If swinkey > 0 And rt12 = True And My.Settings.winkey = True Then
            rt12 = False
            chkwinkey.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Windows Hotkeys has been Disabled.", , "Realtime scan")
        End If

        If swinkey = 0 Then
            rt12 = True
        End If

        sfind = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFind", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoFind", Nothing)
        If sfind > 0 And rt13 = True And My.Settings.find = True Then
            rt13 = False
            chkfind.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Find has been Disabled.", , "Realtime scan")
        End If

        If sfind = 0 Then
            rt13 = True
        End If

        ' Unlike the policy checks, this reads only the current user's Explorer setting, with no
        ' HKLM term. The warning value is 2, and any other value, such as 1 (shown) or an absent
        ' one, re-arms rt14.
        shidden = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Hidden", Nothing)
        ' Only the value 2 triggers the warning. A value of 1 neither warns nor lowers rt14.
        If shidden = 2 And rt14 = True And My.Settings.hidden = True Then
            rt14 = False
            chkhidden.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Hidden has been Disabled.", , "Realtime scan")
        End If

        If shidden <> 2 Then
            rt14 = True
        End If

        ' HideFileExt is read from HKCU only. The value 1 warns, and rt15 is raised only on a
        ' reading equal to 0. A value such as 2 neither warns nor re-arms, unlike the Hidden
        ' check, which re-arms on anything but 2.
        sfileext = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "HideFileExt", Nothing)
        If sfileext = 1 And rt15 = True And My.Settings.fileext = True Then
            rt15 = False
            chkfileext.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! File Extention has been Disabled.", , "Realtime scan")
        End If

        If sfileext = 0 Then
            rt15 = True
        End If

        ' Back to the two-hive sum, with NoSMHelp paired with rt16 and chkhelp.
        shelpandsupport = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSMHelp", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSMHelp", Nothing)
        If shelpandsupport > 0 And rt16 = True And My.Settings.helpandsup = True Then
            rt16 = False
            chkhelp.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Help And Support has been Disabled.", , "Realtime scan")
        End If

        If shelpandsupport = 0 Then
            rt16 = True
        End If

        staskbarsetting = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetTaskbar", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetTaskbar", Nothing)
        If staskbarsetting > 0 And rt17 = True And My.Settings.taskbarsetting = True Then
            rt17 = False
            chktaskbar.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Taskbar Settings has been Disabled.", , "Realtime scan")
        End If

        If staskbarsetting = 0 Then
            rt17 = True
        End If

        ' NoViewContextMenu, paired with rt18, chkexcontext and My.Settings.explorerconmenu.
        sexpcontext = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoViewContextMenu", Nothing)
        If sexpcontext > 0 And rt18 = True And My.Settings.explorerconmenu = True Then
            rt18 = False
            chkexcontext.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Explorer Context Menu has been Disabled.", , "Realtime scan")
        End If

        If sexpcontext = 0 Then
            rt18 = True
        End If

        ' NoTrayContextMenu, paired with rt19, chktaskbarconmenu and My.Settings.taskbarconmenu.
        staskcontext = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayContextMenu", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayContextMenu", Nothing)
        If staskcontext > 0 And rt19 = True And My.Settings.taskbarconmenu = True Then
            rt19 = False
            chktaskbarconmenu.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Taskbar Context Menu has been Disabled.", , "Realtime scan")
        End If

        If staskcontext = 0 Then
            rt19 = True
        End If

        ' NoSetFolders is the one check whose message names three items: Control Panel, Printers
        ' and Network Connection.
        sSettinganbyk = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetFolders", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSetFolders", Nothing)
        If sSettinganbyk > 0 And rt20 = True And My.Settings.settinganbyk = True Then
            rt20 = False
            chksettinganbyk.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Control Panel, Printers and Network Connection has been Disabled.", , "Realtime scan")
        End If

        If sSettinganbyk = 0 Then
            rt20 = True
        End If

        ' NoTrayItemsDisplay, paired with rt21 and chktrayitem. It is the last of the 21 flags.
        strayitem = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayItemsDisplay", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoTrayItemsDisplay", Nothing)
        If strayitem > 0 And rt21 = True And My.Settings.trayitem = True Then
            rt21 = False
            chktrayitem.Checked = True
            jmlreal = Val(jmlreal) + 1
            MsgBox("Attention! Taskbar Items has been Disabled.", , "Realtime scan")
        End If

        If strayitem = 0 Then
            rt21 = True
        End If

        ' The label is written once per tick, after all 21 checks, so it shows the total even on
        ' ticks with no warning.
        lbljumlahreal.Text = Val(jmlreal)

    End Sub


    ''' <summary>
    ''' Every click resets the counter and raises all 21 flags, whether the click starts or stops a
    ''' timer. The first tick after a start therefore warns once for each watched restriction that
    ''' is already set. The count label is not changed here, so it keeps its old number until the
    ''' next tick of timerscan.
    ''' </summary>
    Private Sub cmdrealscan_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdrealscan.Click
        jmlreal = 0
        rt1 = True
        rt2 = True
        rt3 = True
        rt4 = True
        rt5 = True
        rt6 = True
        rt7 = True
        rt8 = True
        rt9 = True
        rt10 = True
        rt11 = True
        rt12 = True
        rt13 = True
        rt14 = True
        rt15 = True
        rt16 = True
        rt17 = True
        rt18 = True
        rt19 = True
        rt20 = True
        rt21 = True

        ' chkautoheal decides which timer this click toggles. When it is checked, only timerheal
        ' is started or stopped and timerscan is left alone.
        If chkautoheal.Checked = True Then
            If timerheal.Enabled = False Then
                timerheal.Enabled = True
                cmdrealscan.Text = "Stop Realtime Scan"
                lblreal.Text = "Realtime Heal Activated"
                ' Greying out chkautoheal while a timer runs fixes the mode, so the next click
                ' stops the same timer this click started.
                chkautoheal.Enabled = False
                MsgBox("Realtime Heal Activated", , "Information")
            Else
                timerheal.Enabled = False
                cmdrealscan.Text = "Active Realtime Scan"
                lblreal.Text = "Realtime Function is Stopped"
                ' Stopping re-enables chkautoheal, so the mode can be changed before the next
                ' start.
                chkautoheal.Enabled = True
                MsgBox("Realtime Heal Stopped", , "Information")
            End If
        Else
            ' When chkautoheal is unchecked, the button toggles timerscan, which drives
            ' timerscan_Tick above.
            If timerscan.Enabled = False Then
                timerscan.Enabled = True
                cmdrealscan.Text = "Stop Realtime Scan"
                lblreal.Text = "Realtime Scan Activated"
                ' Greyed out for the same reason as in the heal branch, so the next click takes
                ' this branch again and stops timerscan.
                chkautoheal.Enabled = False
                MsgBox("Realtime Scan Activated", , "Information")
            Else
                timerscan.Enabled = False
                cmdrealscan.Text = "Active Realtime Scan"
                lblreal.Text = "Realtime Function is Stopped"
                chkautoheal.Enabled = True
                MsgBox("Realtime Scan Stopped", , "Information")
            End If
        End If

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
