''' <summary>
''' What the main window does, each through Form1's own controls.
''' </summary>
Public Class MainWindowTests
    Inherits Fresh

    ''' <summary>
    ''' Sys has no hive in front so that SetBoth and Both can put either HKEY_CURRENT_USER or
    ''' HKEY_LOCAL_MACHINE before it. Adv is a full path because the scan reads Hidden and
    ''' HideFileExt only under the user key.
    ''' </summary>
    Private Const Sys As String = "\Software\Microsoft\Windows\CurrentVersion\Policies\System"
    Private Const Adv As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"

    ''' <summary>
    ''' Writes the same value under both hives. These are the two keys whose values cmdscan adds
    ''' together for each policy check.
    ''' </summary>
    Private Shared Sub SetBoth(ByVal Key As String, ByVal Name As String, ByVal Value As Integer)
        Registry.SetValue("HKEY_CURRENT_USER" & Key, Name, Value)
        Registry.SetValue("HKEY_LOCAL_MACHINE" & Key, Name, Value)
    End Sub

    ''' <summary>
    ''' The user value comes first and the machine value second. Because Nothing is the default
    ''' passed to GetValue, an absent value gives Nothing in its place.
    ''' </summary>
    Private Shared Function Both(ByVal Key As String, ByVal Name As String) As Object()
        Return {Registry.GetValue("HKEY_CURRENT_USER" & Key, Name, Nothing), Registry.GetValue("HKEY_LOCAL_MACHINE" & Key, Name, Nothing)}
    End Function

    ' The 21 setting boxes of the System Editor tab.
    Private Shared Function SettingBoxes(ByVal Main As LanvaDor.Form1) As List(Of CheckBox)
        ' Controls lists only the direct children of each page, so only boxes placed straight on
        ' these three pages are gathered. The expected count of 21 matches the 21 boxes that
        ' cmdcheckall sets.
        Return {Main.Winapp, Main.Shorc, Main.Settings}.SelectMany(Function(Page) Page.Controls.OfType(Of CheckBox)()).ToList()
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsTrayIcon()
        Dim Main As LanvaDor.Form1 = Nothing
        Dim TrayShown As Boolean
        ' Run does not return until the main form closes, so a timer tick inside the message loop
        ' finds the shown window, records the tray icon's visibility before closing it, and then
        ' closes it.
        Using Closer As New Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        Main = Application.OpenForms.OfType(Of LanvaDor.Form1)().FirstOrDefault(Function(f) f.Visible)
                                        If Main IsNot Nothing Then
                                            TrayShown = Main.Tray.Visible
                                            Main.Close()
                                        End If
                                    End Sub
            Closer.Start()
            Call New LanvaDor.My.MyApplication().Run(New String() {})
        End Using
        Assert.Equal("CALRENO System Utilities", Main.Text)
        Assert.True(TrayShown)
    End Sub

    <Fact>
    Public Sub SystemInformationShowsTheMachineAndItsMemory()
        Dim Main As LanvaDor.Form1 = Opened()
        Assert.Equal(Environment.MachineName, Main.TextBox1.Text)
        Assert.Equal(Environment.UserName, Main.TextBox2.Text)
        Assert.Equal(My.Computer.Info.OSFullName, Main.TextBox3.Text)
        Assert.Equal(My.Computer.Info.OSPlatform, Main.TextBox4.Text)
        Assert.Equal(My.Computer.Info.OSVersion, Main.TextBox5.Text)
        ' More than 2 GB of memory here: the byte counts must not overflow.
        Pump(1500)
        ' TextBox7 holds free megabytes and TextBox8 holds total minus free, each truncated on its
        ' own, so the two add up to exactly the truncated total. For example, 4250 + 4339 = 8589
        ' for 8,589,934,592 total bytes.
        Assert.Equal(Int(My.Computer.Info.TotalPhysicalMemory / 1000000), Val(Main.TextBox7.Text) + Val(Main.TextBox8.Text))
    End Sub

    <Fact>
    Public Sub ScanCountsWhatEitherHiveOrTheExplorerValuesDisable()
        ' Regedit is set in both hives, so the sum 1 + 1 = 2 passes the > 0 test but is counted
        ' once. Task manager is set under the user key only. Hidden 2 and HideFileExt 1 each count
        ' once, which gives four.
        SetBoth(Sys, "DisableRegistryTools", 1)
        Registry.SetValue("HKEY_CURRENT_USER" & Sys, "DisableTaskMgr", 1)
        Registry.SetValue(Adv, "Hidden", 2)
        Registry.SetValue(Adv, "HideFileExt", 1)
        Dim Main As LanvaDor.Form1 = Opened()
        Assert.Equal({"Scan Completed"}, Answering(Sub() Raise(Main.cmdscan)))
        Assert.Equal("4", Main.lbljumlahdisable.Text)
        Assert.Equal({True, True, True, True}, {Main.chkregedit.Checked, Main.chktaskmanager.Checked, Main.chkhidden.Checked, Main.chkfileext.Checked})
        ' The scan stores today's date in My.Settings.tanggal, and a second window that is opened
        ' afterwards must show that same date.
        Assert.Equal(CStr(Date.Today), Main.lbltgl.Text)
        Assert.Equal(CStr(Date.Today), Opened().lbltgl.Text)
    End Sub

    <Fact>
    Public Sub CheckAllAndUncheckAllSetEveryBox()
        Dim Main As LanvaDor.Form1 = Opened()
        Raise(Main.cmdcheckall)
        ' Boxes that have toggle handlers also flip their Boolean fields as they change here.
        Assert.Equal(21, SettingBoxes(Main).Where(Function(Box) Box.Checked).Count())
        Raise(Main.cmduncheckall)
        Assert.Empty(SettingBoxes(Main).Where(Function(Box) Box.Checked))
    End Sub

    <Fact>
    Public Sub DisableWritesWhatTheScanCountsForTheTickedSettings()
        Dim Main As LanvaDor.Form1 = Opened()
        ' Only these five boxes are ticked. The assertions that follow show what the disable
        ' button writes for them and that it writes nothing for the task manager box.
        For Each Box As CheckBox In {Main.chkregedit, Main.chkcmd, Main.chkhelp, Main.chkhidden, Main.chkfileext}
            Box.Checked = True
        Next
        Assert.Single(Answering(Sub() Raise(Main.cmddisable)))
        Assert.Equal({1, 1}, Both(Sys, "DisableRegistryTools"))
        Assert.Equal({1, 1}, Both("\Software\Policies\Microsoft\Windows\System", "DisableCMD"))
        ' chktaskmanager was never ticked, so its value stays absent in both hives.
        Assert.Equal({Nothing, Nothing}, Both(Sys, "DisableTaskMgr"))
        Assert.Equal({2, 1}, {Registry.GetValue(Adv, "Hidden", Nothing), Registry.GetValue(Adv, "HideFileExt", Nothing)})
        Answering(Sub() Raise(Main.cmdscan))
        ' The five ticked settings are exactly what the scan then counts.
        Assert.Equal("5", Main.lbljumlahdisable.Text)
    End Sub

    <Fact>
    Public Sub EnableUndoesEveryTickedSetting()
        Dim Main As LanvaDor.Form1 = Opened()
        Raise(Main.cmdcheckall)
        Answering(Sub() Raise(Main.cmddisable))
        Assert.Single(Answering(Sub() Raise(Main.cmdenable)))
        ' Enable writes 0 in both hives. For the Explorer values it writes Hidden 1 and
        ' HideFileExt 0, which the scan does not count because it counts only Hidden 2 and
        ' HideFileExt 1.
        Assert.Equal({0, 0}, Both(Sys, "DisableRegistryTools"))
        Assert.Equal({1, 0}, {Registry.GetValue(Adv, "Hidden", Nothing), Registry.GetValue(Adv, "HideFileExt", Nothing)})
        Answering(Sub() Raise(Main.cmdscan))
        Assert.Equal("0", Main.lbljumlahdisable.Text)
    End Sub

    <Fact>
    Public Sub RestartExplorerEndsItThenStartsIt()
        Raise(Opened().Button1)
        ' The order is checked: explorer is ended with taskkill first and only then started again.
        Assert.Equal({"taskkill /f /im explorer.exe", "explorer"}, Started(2))
    End Sub

    <Fact>
    Public Sub RealtimeScanWarnsOnceForEachWatchedSettingNewlyDisabled()
        ' With the taskmanager setting off, the DisableTaskMgr change below must bring no warning.
        LanvaDor.My.MySettings.Default.taskmanager = False
        Dim Main As LanvaDor.Form1 = Opened()
        Assert.Equal({"Realtime Scan Activated"}, Answering(Sub() Raise(Main.cmdrealscan)))
        ' Only the machine hive is set here, and the realtime scan must still notice it.
        Registry.SetValue("HKEY_LOCAL_MACHINE" & Sys, "DisableRegistryTools", 1)
        SetBoth(Sys, "DisableTaskMgr", 1)
        Registry.SetValue(Adv, "Hidden", 2)
        Assert.Equal({"Attention! Regedit has been Disabled.", "Attention! Hidden has been Disabled."}, Answering(Sub() Pump(1000)))
        Registry.SetValue(Adv, "Hidden", 1)
        ' Setting Hidden back to 1 is a return to normal and brings no message. Setting it to 2
        ' again warns again, so a warning follows each new change, not just the first.
        Assert.Empty(Answering(Sub() Pump(500)))
        ' Shown again, then hidden again: warned again.
        Registry.SetValue(Adv, "Hidden", 2)
        Assert.Equal({"Attention! Hidden has been Disabled."}, Answering(Sub() Pump(1000)))
        ' Two warnings and then one more give three.
        Assert.Equal("3", Main.lbljumlahreal.Text)
        ' A second click on cmdrealscan stops the scan it started.
        Assert.Equal({"Realtime Scan Stopped"}, Answering(Sub() Raise(Main.cmdrealscan)))
        Assert.False(Main.timerscan.Enabled)
    End Sub

    <Fact>
    Public Sub RealtimeHealResetsEachWatchedSetting()
        LanvaDor.My.MySettings.Default.taskmanager = False
        Registry.SetValue("HKEY_CURRENT_USER" & Sys, "DisableRegistryTools", 1)
        SetBoth(Sys, "DisableTaskMgr", 1)
        Registry.SetValue(Adv, "Hidden", 2)
        Dim Main As LanvaDor.Form1 = Opened()
        Main.chkautoheal.Checked = True
        Assert.Equal({"Realtime Heal Activated"}, Answering(Sub() Raise(Main.cmdrealscan)))
        Pump(500)
        ' Regedit was set only under the user key, yet both hives end at 0. Task manager is left
        ' as it was because its setting is off.
        Assert.Equal({0, 0}, Both(Sys, "DisableRegistryTools"))
        Assert.Equal({1, 1}, Both(Sys, "DisableTaskMgr"))
        Assert.Equal(1, Registry.GetValue(Adv, "Hidden", Nothing))
        ' Two settings were healed, regedit and Hidden.
        Assert.Equal("2", Main.lbljumlahreal.Text)
        Answering(Sub() Raise(Main.cmdrealscan))
        Assert.False(Main.timerheal.Enabled)
    End Sub

    <Fact>
    Public Sub RealtimeSettingsAreKeptAndStartupKeepsTheRunEntry()
        Raise(Opened().cmdsetting)
        Dim Setting As LanvaDor.formsetting = LanvaDor.My.MyProject.Forms.formsetting
        Setting.chktaskmanager.Checked = False
        Setting.chkstartup.Checked = True
        Raise(Setting.Button1)
        Dim Run As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        ' With startup ticked, Button1 writes the program's own path into the user Run key.
        Assert.Equal(Application.ExecutablePath, Run.GetValue("RealTime Function Settings"))
        LanvaDor.My.MySettings.Default.Save()
        ' Saving and then reloading proves that the three choices were stored and are not only
        ' held in memory.
        LanvaDor.My.MySettings.Default.Reload()
        Assert.Equal({False, True, False}, {LanvaDor.My.MySettings.Default.taskmanager, LanvaDor.My.MySettings.Default.startup, LanvaDor.My.MySettings.Default.autoheal})
        Setting.chkstartup.Checked = False
        Raise(Setting.Button1)
        ' Unticking startup and saving again removes the Run value completely.
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("RealTime Function Settings"))
    End Sub

    <Fact>
    Public Sub StartWithSavedSettingsStartsTheRealtimeFunction()
        LanvaDor.My.MySettings.Default.startup = True
        Dim Main As LanvaDor.Form1 = Nothing
        ' A saved startup setting starts the realtime scan when the window opens.
        Assert.Equal({"Realtime Scan Activated"}, Answering(Sub() Main = Opened()))
        Assert.True(Main.timerscan.Enabled)
        LanvaDor.My.MySettings.Default.autoheal = True
        Assert.Equal({"Realtime Heal Activated"}, Answering(Sub() Main = Opened()))
        ' With autoheal saved as well, healing runs in place of scanning: the heal timer is on,
        ' the scan timer is off, and chkautoheal is ticked.
        Assert.True(Main.timerheal.Enabled And Main.chkautoheal.Checked And Not Main.timerscan.Enabled)
    End Sub

    <Fact>
    Public Sub WindowsFunctionsStartTheirToolAndShowItsGroupWhileHovered()
        Dim Main As LanvaDor.Form1 = Opened()
        Main.tab.SelectedTab = Main.TabPage3
        Dim Buttons As Button() = {Main.cmdtaskmanager, Main.cmdregedit, Main.cmdcmd, Main.cmdmsconfig, Main.cmddxdiag}
        Dim Groups As GroupBox() = {Main.grouptask, Main.groupregedit, Main.groupcmd, Main.groupmsconfig, Main.grpdxdiag}
        For i As Integer = 0 To Buttons.Length - 1
            Raise(Buttons(i))
            Raise(Buttons(i), "MouseHover")
            Assert.True(Groups(i).Visible, Groups(i).Name)
            Raise(Buttons(i), "MouseLeave")
            Assert.False(Groups(i).Visible, Groups(i).Name)
        Next
        ' Sorting makes the check independent of the order in which the five tools were started.
        Assert.Equal({"cmd", "dxdiag", "msconfig", "regedit", "taskmgr"}, Started(5).OrderBy(Function(Line) Line))
    End Sub

    <Fact>
    Public Sub TimingShutdownRunsItsCommandAndRefusesMoreThan24Hours()
        Dim Main As LanvaDor.Form1 = Opened()
        Main.txtjam.Text = "1"
        Main.txtmenit.Text = "30"
        Main.txtdetik.Text = "15"
        Raise(Main.cmdshutdown)
        ' The TextChanged handlers turned 1, 30 and 15 into 3600 + 1800 + 15 = 5415 seconds.
        Assert.Equal({"shutdown -s -f -t 5415"}, Started(1))
        Raise(Main.cmdrestart)
        Started(2)
        Raise(Main.cmdcancel)
        Assert.Equal({"shutdown -s -f -t 5415", "shutdown -r -f -t 5415", "shutdown -a"}, Started(3))
        Main.txtjam.Text = "24"
        Main.txtmenit.Text = "0"
        ' 24 h 0 m 1 s is 86401 seconds, one more than the 86400 limit.
        Main.txtdetik.Text = "1"
        Assert.Equal({"You can't set more than 24 hours"}, Answering(Sub() Raise(Main.cmdrestart)))
        ' The refused restart starts nothing, so the count stays at three.
        Assert.Equal(3, Started(4).Length)
    End Sub

    <Fact>
    Public Sub MenusHideToTheTrayRestoreHelpAndExit()
        Dim Main As LanvaDor.Form1 = Opened()
        Main.MinimizeToolStripMenuItem.PerformClick()
        ' Minimize hides the window while the tray icon stays, and raising the tray icon brings
        ' the window back.
        Assert.False(Main.Visible)
        Assert.True(Main.Tray.Visible)
        Raise(Main.Tray)
        Assert.True(Main.Visible)
        Dim Help As List(Of String) = Answering(Sub()
                                                    Main.HowToToolStripMenuItem.PerformClick()
                                                    Main.AboutToolStripMenuItem.PerformClick()
                                                End Sub)
        Assert.Contains("scan for disabled settings", Help(0))
        Assert.Contains("CALRENO System Utilities", Help(1))
        Main.ExitToolStripMenuItem.PerformClick()
        ' Exit closes the form and disposes it.
        Assert.True(Main.IsDisposed)
    End Sub
End Class
