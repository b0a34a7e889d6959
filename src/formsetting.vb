Imports Microsoft.Win32

''' <summary>
''' Options window: Load copies each saved setting into its checkbox, and Ok copies the checkboxes
''' back and updates the per-user startup entry.
''' </summary>
Public Class formsetting

    ''' <summary>
    ''' Settings are written in the same grouping as the checkboxes: applications, shortcuts, then
    ''' Explorer settings.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'WINDOWS APPLICATION
        If chktaskmanager.Checked = True Then
            My.Settings.taskmanager = True
        Else
            My.Settings.taskmanager = False
        End If

        If chkregedit.Checked = True Then
            My.Settings.regedit = True
        Else
            My.Settings.regedit = False
        End If

        If chkcmd.Checked = True Then
            My.Settings.cmd = True
        Else
            My.Settings.cmd = False
        End If

        If chkdisplayprop.Checked = True Then
            My.Settings.displayprop = True
        Else
            My.Settings.displayprop = False
        End If

        If chkwinkey.Checked = True Then
            My.Settings.winkey = True
        Else
            My.Settings.winkey = False
        End If

        'short cuts
        If chkrun.Checked = True Then
            My.Settings.run = True
        Else
            My.Settings.run = False
        End If

        If chkrecentdoc.Checked = True Then
            My.Settings.recentdoc = True
        Else
            My.Settings.recentdoc = False
        End If

        If chkhelp.Checked = True Then
            My.Settings.helpandsup = True
        Else
            My.Settings.helpandsup = False
        End If

        If chkcontrolpanel.Checked = True Then
            My.Settings.controlpanel = True
        Else
            My.Settings.controlpanel = False
        End If

        If chklogoff.Checked = True Then
            My.Settings.logoff = True
        Else
            My.Settings.logoff = False
        End If

        If chkshutdown.Checked = True Then
            My.Settings.shutdown = True
        Else
            My.Settings.shutdown = False
        End If

        If chkfind.Checked = True Then
            My.Settings.find = True
        Else
            My.Settings.find = False
        End If

        If chksettinganbyk.Checked = True Then
            My.Settings.settinganbyk = True
        Else
            My.Settings.settinganbyk = False
        End If

        'settings
        If chkfolderoption.Checked = True Then
            My.Settings.folderoption = True
        Else
            My.Settings.folderoption = False
        End If


        If chktaskbar.Checked = True Then
            My.Settings.taskbarsetting = True
        Else
            My.Settings.taskbarsetting = False
        End If

        If chkfileext.Checked = True Then
            My.Settings.fileext = True
        Else
            My.Settings.fileext = False
        End If

        If chkexcontext.Checked = True Then
            My.Settings.explorerconmenu = True
        Else
            My.Settings.explorerconmenu = False
        End If

        If chkdesktopitem.Checked = True Then
            My.Settings.desktopitem = True
        Else
            My.Settings.desktopitem = False
        End If

        If chkhidden.Checked = True Then
            My.Settings.hidden = True
        Else
            My.Settings.hidden = False
        End If

        If chktaskbarconmenu.Checked = True Then
            My.Settings.taskbarconmenu = True
        Else
            My.Settings.taskbarconmenu = False
        End If

        If chktrayitem.Checked = True Then
            My.Settings.trayitem = True
        Else
            My.Settings.trayitem = False
        End If

        If chkstartup.Checked = True Then
            My.Settings.startup = True
        Else
            My.Settings.startup = False
        End If

        If chkautoheal.Checked = True Then
            My.Settings.autoheal = True
        Else
            My.Settings.autoheal = False
        End If

        ' Startup and auto-heal use the same Run value, named after the window title, so they
        ' share a single registry entry: it stays while either is checked.
        If chkstartup.Checked = True Or chkautoheal.Checked = True Then
            AddStartup(Me.Text, Application.ExecutablePath)
        Else
            RemoveStartup(Me.Text)
        End If

        ' The form is only hidden, not closed, so the instance keeps its checkbox state. Load
        ' fires once per instance, so showing it again does not reload from settings.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The value name is the caller's string, here the form's Text. Renaming the window writes a
    ''' new value and leaves any value under the old name in place.
    ''' </summary>
    Public Shared Sub AddStartup(ByVal Name As String, ByVal Path As String)
        ' OpenSubKey returns Nothing if the Run key is missing or cannot be opened for writing.
        ' Nothing handles that here, so the error reaches Button1_Click.
        With Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            .SetValue(Name, Path, Microsoft.Win32.RegistryValueKind.String)
            .Close()
        End With
    End Sub

    Public Shared Sub RemoveStartup(ByVal Name As String)
        ' DeleteValue is told not to throw when the value does not exist, so the key is closed
        ' then too. Jumping to L0 makes a failed key open a silent no-op.
        On Error GoTo L0
        With Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            .DeleteValue(Name, False)
            .Close()
        End With
L0:
    End Sub

    ''' <summary>
    ''' The designer defaults are all checked, except the two startup options. Every box is
    ''' overwritten here from the saved settings, so those defaults never show.
    ''' </summary>
    Private Sub formsetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'WINDOWS APP

        If My.Settings.taskmanager = True Then
            chktaskmanager.Checked = True
        Else
            chktaskmanager.Checked = False
        End If

        If My.Settings.regedit = True Then
            chkregedit.Checked = True
        Else
            chkregedit.Checked = False
        End If

        If My.Settings.cmd = True Then
            chkcmd.Checked = True
        Else
            chkcmd.Checked = False
        End If

        If My.Settings.displayprop = True Then
            chkdisplayprop.Checked = True
        Else
            chkdisplayprop.Checked = False
        End If

        If My.Settings.winkey = True Then
            chkwinkey.Checked = True
        Else
            chkwinkey.Checked = False
        End If

        'short cuts
        If My.Settings.run = True Then
            chkrun.Checked = True
        Else
            chkrun.Checked = False
        End If

        If My.Settings.recentdoc = True Then
            chkrecentdoc.Checked = True
        Else
            chkrecentdoc.Checked = False
        End If

        If My.Settings.helpandsup = True Then
            chkhelp.Checked = True
        Else
            chkhelp.Checked = False
        End If

        If My.Settings.controlpanel = True Then
            chkcontrolpanel.Checked = True
        Else
            chkcontrolpanel.Checked = False
        End If

        If My.Settings.logoff = True Then
            chklogoff.Checked = True
        Else
            chklogoff.Checked = False
        End If

        If My.Settings.shutdown = True Then
            chkshutdown.Checked = True
        Else
            chkshutdown.Checked = False
        End If

        If My.Settings.find = True Then
            chkfind.Checked = True
        Else
            chkfind.Checked = False
        End If

        If My.Settings.settinganbyk = True Then
            chksettinganbyk.Checked = True
        Else
            chksettinganbyk.Checked = False
        End If

        'settings
        If My.Settings.folderoption = True Then
            chkfolderoption.Checked = True
        Else
            chkfolderoption.Checked = False
        End If


        If My.Settings.taskbarsetting = True Then
            chktaskbar.Checked = True
        Else
            chktaskbar.Checked = False
        End If

        If My.Settings.fileext = True Then
            chkfileext.Checked = True
        Else
            chkfileext.Checked = False
        End If

        If My.Settings.explorerconmenu = True Then
            chkexcontext.Checked = True
        Else
            chkexcontext.Checked = False
        End If

        If My.Settings.desktopitem = True Then
            chkdesktopitem.Checked = True
        Else
            chkdesktopitem.Checked = False
        End If

        If My.Settings.hidden = True Then
            chkhidden.Checked = True
        Else
            chkhidden.Checked = False
        End If

        If My.Settings.taskbarconmenu = True Then
            chktaskbarconmenu.Checked = True
        Else
            chktaskbarconmenu.Checked = False
        End If

        If My.Settings.trayitem = True Then
            chktrayitem.Checked = True
        Else
            chktrayitem.Checked = False
        End If

        ' These two checkboxes show only the saved flags. The registry Run entry is not read back
        ' here.
        If My.Settings.startup = True Then
            chkstartup.Checked = True
        Else
            chkstartup.Checked = False
        End If

        If My.Settings.autoheal = True Then
            chkautoheal.Checked = True
        Else
            chkautoheal.Checked = False
        End If

    End Sub
End Class
