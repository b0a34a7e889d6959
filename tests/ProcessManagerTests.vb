''' <summary>
''' What the Process Manager does, opened from the main window's Start Process Manager.
''' </summary>
Public Class ProcessManagerTests
    Inherits Fresh

    ''' <summary>
    ''' Each test gets its own instance, so every test starts a fresh process that runs for 600
    ''' seconds and appears in the manager's list.
    ''' </summary>
    Private ReadOnly Sleeper As Process = Process.Start("sleep", "600")

    Private Function Manager() As LanvaDor.frmMain
        ' Clicking Button2 on a newly opened main window should show the manager, which is then
        ' read back as the default frmMain instance.
        Raise(Opened().Button2)
        Return LanvaDor.My.MyProject.Forms.frmMain
    End Function

    Private Shared Function Row(ByVal List As ListView, ByVal Proc As Process) As ListViewItem
        ' Finds the row whose second column holds the process id. It returns Nothing when no row
        ' matches and throws if two rows match.
        Return List.Items.Cast(Of ListViewItem)().SingleOrDefault(Function(Item) Item.SubItems(1).Text = Proc.Id.ToString())
    End Function

    <Fact>
    Public Sub ListShowsEachProcessInItsColourAndKeepsCurrent()
        Dim Main As LanvaDor.frmMain = Manager()
        Assert.Equal("sleep", Row(Main.lvwProcess, Sleeper).Text)
        Assert.Equal(LanvaDor.My.MyProject.Forms.frmPreferences.picOwnProc.BackColor, Row(Main.lvwProcess, Sleeper).BackColor)
        ' This row is selected before the list changes, so the final assert checks that a refresh
        ' keeps the selection.
        Row(Main.lvwProcess, Process.GetCurrentProcess()).Selected = True
        Dim Later As Process = Process.Start("sleep", "600")
        Sleeper.Kill()
        Sleeper.WaitForExit()
        ' Sleeper has already exited and Later is new, so the pump gives the manager's timer time
        ' to rebuild the list with one row gone and one added.
        Pump(1500)
        Later.Kill()
        Assert.Null(Row(Main.lvwProcess, Sleeper))
        Assert.NotNull(Row(Main.lvwProcess, Later))
        Assert.True(Row(Main.lvwProcess, Process.GetCurrentProcess()).Selected)
    End Sub

    <Fact>
    Public Sub EndProcessEndsTheSelectedProcessButNotThisProgram()
        Dim Main As LanvaDor.frmMain = Manager()
        Row(Main.lvwProcess, Process.GetCurrentProcess()).Selected = True
        ' Ending this test's own process must be refused with exactly one message box. Ending
        ' Sleeper must show none and make it exit within five seconds.
        Assert.Single(Answering(Sub() Main.mnuEndProcess.PerformClick()))
        Row(Main.lvwProcess, Sleeper).Selected = True
        Assert.Empty(Answering(Sub() Main.mnuEndProcess.PerformClick()))
        Assert.True(Sleeper.WaitForExit(5000))
    End Sub

    <Fact>
    Public Sub PropertiesShowTheSelectedProcess()
        Dim Main As LanvaDor.frmMain = Manager()
        Row(Main.lvwProcess, Sleeper).Selected = True
        Dim Shown As String() = Nothing
        Answering(Sub() Main.mnuProperties.PerformClick(),
                  Sub(Dialog)
                      Dim Properties As LanvaDor.frmProcessProperties = Dialog
                      Shown = {Properties.lblProcessName.Text, Properties.lblProcessIDInfo.Text, Properties.txtFilePath.Text,
                               Properties.lblFileSizeInfo.Text, Properties.lblModCount.Text, Properties.lvwModules.Items.Count, Properties.lblCountInfo.Text}
                  End Sub)
        ' The module count is read after the dialog closes and is expected both in lblModCount and
        ' as the number of rows in lvwModules.
        Dim Modules As Integer = Sleeper.Modules.Count
        Assert.Equal({"sleep", Sleeper.Id.ToString(), Sleeper.MainModule.FileName,
                      New IO.FileInfo(Sleeper.MainModule.FileName).Length.ToString(), Modules.ToString(), Modules.ToString(), "1"}, Shown)
    End Sub

    <Fact>
    Public Sub AffinityShowsTheCoresAndReportsAProcessThatEnded()
        Dim Main As LanvaDor.frmMain = Manager()
        Row(Main.lvwProcess, Sleeper).Selected = True
        Dim Cores As Integer
        Dim Errors As New List(Of String)
        Answering(Sub() Main.mnuAffinity.PerformClick(),
                  Sub(Dialog)
                      Dim Affinity As LanvaDor.frmProcessAffinity = Dialog
                      Cores = Affinity.Controls.OfType(Of CheckBox)().Where(Function(Box) Box.Enabled).Count()
                      Affinity.chkCPU0.Checked = True
                      ' Exactly one message box is expected across both OK presses. The process is
                      ' still alive at the first press and has exited by the second.
                      Errors.AddRange(Answering(Sub() Raise(Affinity.btnOK)))
                      Sleeper.Kill()
                      Sleeper.WaitForExit()
                      Errors.AddRange(Answering(Sub() Raise(Affinity.btnOK)))
                  End Sub)
        ' Every core has an enabled box, but more than eight cores is expected to leave none
        ' enabled.
        Assert.Equal(If(Environment.ProcessorCount > 8, 0, Environment.ProcessorCount), Cores)
        Assert.Single(Errors)
    End Sub

    <Fact>
    Public Sub PreferencesTurnTheColourOffAndRebuildTheList()
        Dim Main As LanvaDor.frmMain = Manager()
        Answering(Sub() Main.mnuPreferences.PerformClick(),
                  Sub(Dialog)
                      Dim Preferences As LanvaDor.frmPreferences = Dialog
                      Preferences.chkOwnProc.Checked = False
                      Raise(Preferences.btnOK)
                  End Sub)
        ' Unticking chkOwnProc rebuilds the list with two columns and white rows.
        Assert.Equal(2, Main.lvwProcess.Columns.Count)
        Assert.Equal(Color.White, Row(Main.lvwProcess, Sleeper).BackColor)
    End Sub

    Public Overrides Sub Dispose()
        ' The process is killed only if it is still running, before the base class disposes the
        ' open windows.
        If Not Sleeper.HasExited Then Sleeper.Kill()
        MyBase.Dispose()
    End Sub
End Class
