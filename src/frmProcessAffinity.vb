''' <summary>
''' Shows and changes which CPUs the process selected in the main form's process list may run on. On
''' load, it reads that process's ID from the second column of the selected row and enables one
''' checkbox for each logical processor, up to eight. It then ticks the boxes whose bits are set in
''' the process's current affinity mask. On OK, it builds a mask from the ticked boxes and assigns
''' it to the process. Both handlers need a row still selected in that list, and each shows any
''' exception's message in a message box.
''' </summary>
Public Class frmProcessAffinity
    Private Declare Function SetProcessAffinityMask Lib "kernel32" (ByVal hProcess As Int32, ByVal dwProcessAffinityMask As Int32) As Integer
    Private Declare Function GetProcessAffinityMask Lib "kernel32" (ByVal hProcess As Int32, ByVal lpProcessAffinityMask As Int32, ByVal lpSystemAffinityMask As Int32) As Integer

    Private Sub frmProcessAffinity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Item(0) throws when no row is selected, which lands in the Catch below.
            Dim iProcID As Integer = Integer.Parse(frmMain.lvwProcess.SelectedItems.Item(0).SubItems(1).Text)
            Dim Proc As Process = Process.GetProcessById(iProcID)
            ' For example, a count of 4 enables boxes 0 to 3; a count above eight matches no case,
            ' so this code enables no box.
            Select Case Environment.ProcessorCount
                Case 1 : chkCPU0.Enabled = True
                Case 2 : chkCPU0.Enabled = True : chkCPU1.Enabled = True
                Case 3 : chkCPU0.Enabled = True : chkCPU1.Enabled = True : chkCPU2.Enabled = True
                Case 4
                    chkCPU0.Enabled = True : chkCPU1.Enabled = True : chkCPU2.Enabled = True : chkCPU3.Enabled = True
                Case 5 : chkCPU0.Enabled = True : chkCPU1.Enabled = True : chkCPU2.Enabled = True : chkCPU3.Enabled = True : chkCPU4.Enabled = True
                Case 6 : chkCPU0.Enabled = True : chkCPU1.Enabled = True : chkCPU2.Enabled = True : chkCPU3.Enabled = True : chkCPU4.Enabled = True : chkCPU5.Enabled = True
                Case 7 : chkCPU0.Enabled = True : chkCPU1.Enabled = True : chkCPU2.Enabled = True : chkCPU3.Enabled = True : chkCPU4.Enabled = True : chkCPU5.Enabled = True : chkCPU6.Enabled = True
                Case 8 : chkCPU0.Enabled = True : chkCPU1.Enabled = True : chkCPU2.Enabled = True : chkCPU3.Enabled = True : chkCPU4.Enabled = True : chkCPU5.Enabled = True : chkCPU6.Enabled = True : chkCPU7.Enabled = True
            End Select
            ' Box CPU n, where enabled, is ticked when bit n of the process's affinity mask is set.
            Dim chkCPUs() As CheckBox = {chkCPU0, chkCPU1, chkCPU2, chkCPU3, chkCPU4, chkCPU5, chkCPU6, chkCPU7}
            For i As Integer = 0 To chkCPUs.Length - 1
                ' For example, a mask of 5 (binary 101) ticks CPU0 and CPU2.
                If chkCPUs(i).Enabled = True And (Proc.ProcessorAffinity.ToInt64() And (1L << i)) <> 0 Then chkCPUs(i).Checked = True
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the selected process's affinity mask: bit n for each ticked CPU n.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim iProcID As Integer = Integer.Parse(frmMain.lvwProcess.SelectedItems.Item(0).SubItems(1).Text)
            Dim chkCPUs() As CheckBox = {chkCPU0, chkCPU1, chkCPU2, chkCPU3, chkCPU4, chkCPU5, chkCPU6, chkCPU7}
            Dim iMask As Integer = 0
            For i As Integer = 0 To chkCPUs.Length - 1
                ' For example, ticking CPU0 and CPU3 gives 1 Or 8 = 9.
                If chkCPUs(i).Checked = True Then iMask = iMask Or (1 << i)
            Next
            ' The process is looked up again by ID here, so one that has exited since the form
            ' loaded makes this throw.
            Process.GetProcessById(iProcID).ProcessorAffinity = New IntPtr(iMask)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
