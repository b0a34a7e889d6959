' Reads a set of Windows policy and Explorer settings from the registry into this form's
' checkboxes, and keeps a Boolean flag for some boxes by flipping it on every CheckedChanged
' event. It also offers a timed shutdown or restart, a memory readout and a dxdiag launcher. A
' scan sets each box from the registry and counts the active settings; because setting Checked
' raises CheckedChanged, the scan also flips the flags of boxes whose handlers are here. The
' shutdown and restart commands are built as text in two labels whenever any of the three time
' boxes changes, and the click handlers later run that label text through Shell.
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler flips the flag instead of copying chkhelp.Checked, so the flag matches the box
    ''' only if both started out agreeing. CheckedChanged fires only when Checked really changes, so
    ''' one flip per change keeps them paired. The other toggle handlers in this file follow the
    ''' same rule.
    ''' </summary>
    Private Sub chkhelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkhelp.CheckedChanged
        If helpandsupport = False Then
            helpandsupport = True
        Else
            helpandsupport = False
        End If
    End Sub


    ''' <summary>
    ''' Same flip-on-change pairing, here of taskbarsetting with chktaskbar; it runs whether the
    ''' user, the scan or the check-all and uncheck-all buttons change the box.
    ''' </summary>
    Private Sub chktaskbar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chktaskbar.CheckedChanged
        If taskbarsetting = False Then
            taskbarsetting = True
        Else
            taskbarsetting = False
        End If
    End Sub


    ''' <summary>
    ''' Pairs expcontext with chkexcontext by flipping it on each real change of the box.
    ''' </summary>
    Private Sub chkexcontext_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkexcontext.CheckedChanged
        If expcontext = False Then
            expcontext = True
        Else
            expcontext = False
        End If
    End Sub

    Private Sub chktaskbarconmenu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chktaskbarconmenu.CheckedChanged
        If taskcontext = False Then
            taskcontext = True
        Else
            taskcontext = False
        End If
    End Sub

    ''' <summary>
    ''' Rescans every setting from scratch, and the counter is reset first so repeated scans do not
    ''' add to the last total. Each block reads one setting, ticks or clears one box, and adds one
    ''' to jmldisable when the setting is active. The final count runs from 0 up to the 21 settings
    ''' checked here.
    ''' </summary>
    Private Sub cmdscan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdscan.Click
        jmldisable = 0

        'scan regedit
        sregedit = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", _
                "DisableRegistryTools", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", _
                "DisableRegistryTools", Nothing)
        ' The two policy values are added, so the test holds when either of them is set: 1 under
        ' the user key, the machine key or both is counted. Every policy check below uses this sum.
        If sregedit > 0 Then
            chkregedit.Checked = True
            ' Val reads the counter as a number before one is added.
            jmldisable = Val(jmldisable) + 1
        Else
            chkregedit.Checked = False
        End If

        'scan taskmanager
        staskmanager = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", _
                "DisableTaskMgr", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", _
                "DisableTaskMgr", Nothing)
        If staskmanager > 0 Then
            chktaskmanager.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chktaskmanager.Checked = False
        End If

        'scan cmd
        scmd = Registry.GetValue("HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System", _
                "DisableCMD", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Policies\Microsoft\Windows\System", _
                "DisableCMD", Nothing)
        ' DisableCMD is read under Software\Policies, not the CurrentVersion\Policies path used by
        ' the other System checks.
        If scmd > 0 Then
            chkcmd.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkcmd.Checked = False
        End If

        'scan folder option
        sfolderoption = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
              "NoFolderOptions", Nothing) + Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
              "NoFolderOptions", Nothing)
        ' Here the machine key is read before the user key, the reverse of the other checks;
        ' because the two are only added, the order does not change the result.
        If sfolderoption > 0 Then
            chkfolderoption.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkfolderoption.Checked = False
        End If

        'scan display properties
        sdisplayproperties = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System", _
                "NoDispCPL", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System", _
                "NoDispCPL", Nothing)
        If sdisplayproperties > 0 Then
            chkdisplayprop.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkdisplayprop.Checked = False
        End If

        'scan control panel
        scontrolpanel = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoControlPanel", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoControlPanel", Nothing)
        If scontrolpanel > 0 Then
            chkcontrolpanel.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkcontrolpanel.Checked = False
        End If

        'scan logooff
        slogoff = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "StartMenuLogOff", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "StartMenuLogOff", Nothing)
        If slogoff > 0 Then
            chklogoff.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chklogoff.Checked = False
        End If

        'scan shutdown
        sshutdown = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                                "NoClose", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                                "NoClose", Nothing)
        If sshutdown > 0 Then
            chkshutdown.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkshutdown.Checked = False
        End If

        'scan run
        srun = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoRun", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoRun", Nothing)
        If srun > 0 Then
            chkrun.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkrun.Checked = False
        End If

        'scan recent document
        srecentdoc = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoRecentDocsMenu", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoRecentDocsMenu", Nothing)
        If srecentdoc > 0 Then
            chkrecentdoc.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkrecentdoc.Checked = False
        End If

        'scan desktop item
        sdesktopitem = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoDesktop", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoDesktop", Nothing)
        If sdesktopitem > 0 Then
            chkdesktopitem.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkdesktopitem.Checked = False
        End If

        'scan win key
        swinkey = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoWinKeys", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoWinKeys", Nothing)
        If swinkey > 0 Then
            chkwinkey.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkwinkey.Checked = False
        End If

        'scan find
        sfind = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoFind", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoFind", Nothing)
        If sfind > 0 Then
            chkfind.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkfind.Checked = False
        End If

        'scan hidden
        shidden = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", _
                "Hidden", Nothing)
        ' Only the user key is read here, with no sum of two values, and the setting counts when
        ' its value is 2.
        If shidden = 2 Then
            chkhidden.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkhidden.Checked = False
        End If

        'scan file extention
        sfileext = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", _
                "HideFileExt", Nothing)
        ' HideFileExt counts only when it is exactly 1, and like Hidden it is read from the user
        ' key alone.
        If sfileext = 1 Then
            chkfileext.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkfileext.Checked = False
        End If

        'scan help and support
        shelpandsupport = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoSMHelp", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoSMHelp", Nothing)
        If shelpandsupport > 0 Then
            ' Setting chkhelp here fires chkhelp_CheckedChanged when the state changes, so a scan
            ' also flips helpandsupport.
            chkhelp.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkhelp.Checked = False
        End If

        'scan taskbar and start menu settings
        staskbarsetting = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoSetTaskbar", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoSetTaskbar", Nothing)
        If staskbarsetting > 0 Then
            chktaskbar.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chktaskbar.Checked = False
        End If


        'scan explorer context
        sexpcontext = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoViewContextMenu", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoViewContextMenu", Nothing)
        ' A real change of chkexcontext here runs its handler and flips expcontext.
        If sexpcontext > 0 Then
            chkexcontext.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chkexcontext.Checked = False
        End If

        'scan taskbar context menu
        staskcontext = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoTrayContextMenu", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoTrayContextMenu", Nothing)
        If staskcontext > 0 Then
            chktaskbarconmenu.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chktaskbarconmenu.Checked = False
        End If

        'scan Settinganbyk
        sSettinganbyk = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
              "NoSetFolders", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
              "NoSetFolders", Nothing)
        If sSettinganbyk > 0 Then
            ' A real change of chksettinganbyk here runs its handler and flips Settinganbyk.
            chksettinganbyk.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chksettinganbyk.Checked = False
        End If

        'scan tray item
        strayitem = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoTrayItemsDisplay", Nothing) + Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", _
                "NoTrayItemsDisplay", Nothing)
        If strayitem > 0 Then
            chktrayitem.Checked = True
            jmldisable = Val(jmldisable) + 1
        Else
            chktrayitem.Checked = False
        End If

        'tanggalscan
        My.Settings.tanggal = Date.Today()
        ' The scan date is stored in My.Settings as well as shown, and the label reads it back
        ' from the setting, so both hold the same day.
        lbltgl.Text = My.Settings.tanggal
        ' Shows how many of the 21 settings were found active; for example, with only Task Manager
        ' and Run disabled it reads 2.
        lbljumlahdisable.Text = Val(jmldisable)
        MsgBox("Scan Completed")

    End Sub

    ''' <summary>
    ''' The delay is computed directly from the three boxes, and then the command text held in
    ''' lblshutdown is run. Both use the same formula, so the checked delay equals the -t value in
    ''' the command; for example, 1 h 30 m 15 s gives 5415 and the command shutdown -s -f -t 5415.
    ''' </summary>
    Private Sub cmdshutdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdshutdown.Click
        ' The limit is 24 hours in seconds. For example, 23 h 59 m 60 s equals exactly 86400 and is
        ' allowed, while 24 h 0 m 1 s equals 86401 and is refused.
        If (Val(txtjam.Text) * 3600 + Val(txtmenit.Text) * 60 + Val(txtdetik.Text)) > 86400 Then
            MsgBox("You can't set more than 24 hours")
        Else
            ' Shell starts the command and returns without waiting for it; -s shuts down, -f
            ' forces open programs to close and -t gives the delay in seconds.
            Shell(lblshutdown.Text)
        End If
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        ' shutdown -a aborts a pending shutdown or restart, so this one button cancels a timer
        ' started by either the shutdown or the restart button.
        Shell("shutdown -a")
    End Sub

    Private Sub cmdrestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdrestart.Click
        ' Same 24-hour limit as the shutdown button, but runs the -r restart command held in
        ' lblrestart.
        If (Val(txtjam.Text) * 3600 + Val(txtmenit.Text) * 60 + Val(txtdetik.Text)) > 86400 Then
            MsgBox("You can't set more than 24 hours")
        Else
            Shell(lblrestart.Text)
        End If
    End Sub

    ''' <summary>
    ''' Each of the three TextChanged handlers rereads all three boxes, so the labels hold the
    ''' current total whichever box changed. Val reads the leading number and gives 0 for empty or
    ''' non-numeric text, so a blank minutes box counts as 0 minutes rather than raising an error.
    ''' </summary>
    Private Sub txtjam_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtjam.TextChanged
        jam = txtjam.Text
        menit = txtmenit.Text
        detik = txtdetik.Text
        ' Arithmetic binds before &, so the total in seconds is computed first and then appended
        ' to the command text.
        lblshutdown.Text = "shutdown -s -f -t " & Val(jam) * 3600 + Val(menit) * 60 + Val(detik)
        lblrestart.Text = "shutdown -r -f -t " & Val(jam) * 3600 + Val(menit) * 60 + Val(detik)
    End Sub


    ''' <summary>
    ''' Same body as the txtjam handler; a change to the command format must be made in all three
    ''' handlers.
    ''' </summary>
    Private Sub txtmenit_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmenit.TextChanged
        jam = txtjam.Text
        menit = txtmenit.Text
        detik = txtdetik.Text
        lblshutdown.Text = "shutdown -s -f -t " & Val(jam) * 3600 + Val(menit) * 60 + Val(detik)
        lblrestart.Text = "shutdown -r -f -t " & Val(jam) * 3600 + Val(menit) * 60 + Val(detik)
    End Sub


    ''' <summary>
    ''' Same body as the other two time handlers, rebuilding both labels from all three boxes.
    ''' </summary>
    Private Sub txtdetik_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdetik.TextChanged
        jam = txtjam.Text
        menit = txtmenit.Text
        detik = txtdetik.Text
        lblshutdown.Text = "shutdown -s -f -t " & Val(jam) * 3600 + Val(menit) * 60 + Val(detik)
        lblrestart.Text = "shutdown -r -f -t " & Val(jam) * 3600 + Val(menit) * 60 + Val(detik)
    End Sub

    ''' <summary>
    ''' Shows frmMain without closing or hiding this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmMain.Show()
    End Sub


    ''' <summary>
    ''' Refreshes both memory boxes on each tick. The byte counts are divided by 1,000,000, so the
    ''' figures are decimal megabytes, and Int drops the fraction.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        freeram = My.Computer.Info.AvailablePhysicalMemory
        TextBox7.Text = Int(Val(freeram) / 1000000)

        totalram = My.Computer.Info.TotalPhysicalMemory
        ' Used memory is total minus free, each truncated before subtracting: 8,000,000,000 total
        ' and 3,456,789,012 free give 8000 - 3456 = 4544.
        TextBox8.Text = Int(Val(totalram) / 1000000) - Int(Val(freeram) / 1000000)
    End Sub

    Private Sub cmddxdiag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddxdiag.Click
        ' Starts dxdiag without waiting for it to close.
        Shell("dxdiag")
    End Sub

    ''' <summary>
    ''' grpdxdiag is shown only while the pointer rests on the button, and the MouseLeave handler
    ''' hides it again.
    ''' </summary>
    Private Sub cmddxdiag_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddxdiag.MouseHover
        grpdxdiag.Visible = True
    End Sub

    Private Sub cmddxdiag_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddxdiag.MouseLeave
        grpdxdiag.Visible = False
    End Sub

    ''' <summary>
    ''' Only ticks the boxes. Boxes that were already ticked raise no CheckedChanged, so only the
    ''' flags of boxes that actually change get flipped. jmldisable and lbljumlahdisable are left as
    ''' the last scan set them.
    ''' </summary>
    Private Sub cmdcheckall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcheckall.Click

        chkcontrolpanel.Checked = True
        chkcmd.Checked = True
        chkdesktopitem.Checked = True
        chkdisplayprop.Checked = True
        chkexcontext.Checked = True
        chkfileext.Checked = True
        chkfind.Checked = True
        chkfolderoption.Checked = True
        chkhelp.Checked = True
        chkhidden.Checked = True
        chklogoff.Checked = True
        chkrecentdoc.Checked = True
        chkregedit.Checked = True
        chkrun.Checked = True
        chksettinganbyk.Checked = True
        chkshutdown.Checked = True
        chktaskbar.Checked = True
        chktaskbarconmenu.Checked = True
        chktaskmanager.Checked = True
        chkwinkey.Checked = True
        chktrayitem.Checked = True
    End Sub

    ''' <summary>
    ''' Mirror of check-all: it clears the same 21 boxes, and only boxes that were ticked raise
    ''' CheckedChanged.
    ''' </summary>
    Private Sub cmduncheckall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmduncheckall.Click
        chkcontrolpanel.Checked = False
        chkcmd.Checked = False
        chkdesktopitem.Checked = False
        chkdisplayprop.Checked = False
        chkexcontext.Checked = False
        chkfileext.Checked = False
        chkfind.Checked = False
        chkfolderoption.Checked = False
        chkhelp.Checked = False
        chkhidden.Checked = False
        chklogoff.Checked = False
        chkrecentdoc.Checked = False
        chkregedit.Checked = False
        chkrun.Checked = False
        chksettinganbyk.Checked = False
        chkshutdown.Checked = False
        chktaskbar.Checked = False
        chktaskbarconmenu.Checked = False
        chktaskmanager.Checked = False
        chkwinkey.Checked = False
        chktrayitem.Checked = False
    End Sub

    ''' <summary>
    ''' Pairs Settinganbyk with chksettinganbyk by the flip-on-change rule; the scan sets this box
    ''' from the NoSetFolders value.
    ''' </summary>
    Private Sub chksettinganbyk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chksettinganbyk.CheckedChanged
        If Settinganbyk = False Then
            Settinganbyk = True
        Else
            Settinganbyk = False
        End If
    End Sub

    ''' <summary>
    ''' Pairs trayitem with chktrayitem by the same rule; the scan sets this box from the
    ''' NoTrayItemsDisplay value.
    ''' </summary>
    Private Sub chktrayitem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chktrayitem.CheckedChanged
        If trayitem = False Then
            trayitem = True
        Else
            trayitem = False
        End If
    End Sub
End Class
