''' <summary>
''' Process Manager: a row for each running process, its name in column 0 and its PID in column 1.
''' </summary>
Public Class frmMain

    ' This program's session, read once rather than for every row.
    Private ReadOnly OwnSession As Integer = Process.GetCurrentProcess().SessionId

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ListProcesses()
        Call tProcs.Start()
    End Sub

    ''' <summary>
    ''' Builds the columns and the rows into an empty list; frmPreferences clears it before calling
    ''' this again.
    ''' </summary>
    Public Sub ListProcesses()
        lvwProcess.Columns.Add("Process Name", 250)
        lvwProcess.Columns.Add("PID", 80)
        For Each Proc As Process In Process.GetProcesses()
            AddProcess(Proc)
        Next
    End Sub

    ' The current user's processes, those in this program's session, take the colour chosen in
    ' Preferences. A process that has ended since the processes were listed gets no row.
    Private Sub AddProcess(ByVal Proc As Process)
        Try
            Dim Item As New ListViewItem(New String() {Proc.ProcessName, Proc.Id.ToString()})
            If Proc.SessionId = OwnSession Then
                Item.BackColor = frmPreferences.picOwnProc.BackColor
            End If
            lvwProcess.Items.Add(Item)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Rows of ended processes go and new processes get a row; the other rows stay as they are,
    ''' so the selection stays.
    ''' </summary>
    Private Sub tProcs_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tProcs.Tick
        Dim Running As New Dictionary(Of String, Process)
        For Each Proc As Process In Process.GetProcesses()
            Running(Proc.Id.ToString()) = Proc
        Next
        For i As Integer = lvwProcess.Items.Count - 1 To 0 Step -1
            If Not Running.Remove(lvwProcess.Items(i).SubItems(1).Text) Then
                lvwProcess.Items.RemoveAt(i)
            End If
        Next
        For Each Proc As Process In Running.Values
            AddProcess(Proc)
        Next
    End Sub

    Private Sub mnuEndProcess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEndProcess.Click
        Try
            Dim Proc As Process = Process.GetProcessById(Integer.Parse(lvwProcess.SelectedItems.Item(0).SubItems(1).Text))
            If frmPreferences.chkPM.Checked = True And Proc.Id = Process.GetCurrentProcess().Id Then
                MessageBox.Show("Process Manager can't end itself while Preferences prevent it.")
            Else
                Proc.Kill()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ' Properties and affinity are new windows each time, as each loads the selected process; the
    ' preferences stay in the one frmPreferences that the list reads.
    Private Sub mnuProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        Using frm As New frmProcessProperties
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuAffinity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAffinity.Click
        Using frm As New frmProcessAffinity
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuPreferences_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPreferences.Click
        frmPreferences.ShowDialog(Me)
    End Sub
End Class
