''' <summary>
''' Shows details of the process selected in frmMain's process list. The load handler fills labels
''' from the main module's file and version data, lists the modules and threads, and shows the owner
''' reported by WMI. Everything runs in one Try block, so the first exception shows its message and
''' leaves the later fields blank.
''' </summary>
Public Class frmProcessProperties
    ''' <summary>
    ''' Fills the three pages from the process selected in frmMain. The user name comes from WMI,
    ''' and the thread rows come last, after their count.
    ''' </summary>
    Private Sub frmProcessProperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Column 1 of the first selected row holds the ID; with no row selected, Item(0)
            ' throws and the catch below shows the message.
            Dim iProcID As Integer = Integer.Parse(frmMain.lvwProcess.SelectedItems.Item(0).SubItems(1).Text)
            Dim Proc As Process = Process.GetProcessById(iProcID)
            Dim sPath As String = Proc.MainModule.FileName
            Dim Info As FileVersionInfo = Proc.MainModule.FileVersionInfo

            ' General
            lblProcessName.Text = Proc.ProcessName
            lblFileDescription.Text = Info.FileDescription
            lblProcessIDInfo.Text = Proc.Id
            lblStartTimeInfo.Text = Proc.StartTime
            picProcess.Image = System.Drawing.Icon.ExtractAssociatedIcon(sPath).ToBitmap()
            txtFilePath.Text = sPath
            lblCompanyInfo.Text = Info.CompanyName
            lblVersionInfo.Text = Info.FileVersion
            lblCopyrightInfo.Text = Info.LegalCopyright
            lblLastModifiedInfo.Text = System.IO.File.GetLastWriteTime(sPath)
            lblFileSizeInfo.Text = New System.IO.FileInfo(sPath).Length

            ' Modules
            For Each ProcModule As ProcessModule In Proc.Modules
                With lvwModules.Items.Add(ProcModule.ModuleName).SubItems
                    .Add(ProcModule.FileVersionInfo.FileDescription)
                    .Add(ProcModule.FileVersionInfo.CompanyName)
                    .Add(ProcModule.FileName)
                End With
            Next
            lblModCount.Text = Proc.Modules.Count

            lblCountInfo.Text = Proc.Threads.Count
            Dim Owner() As Object = {Nothing, Nothing}
            ' GetOwner writes its out parameters into the Owner array: element 0 gets the user and
            ' element 1 the domain, so a user bob in domain PC1 shows as PC1\bob.
            Call New System.Management.ManagementObject("Win32_Process.Handle='" & iProcID & "'").InvokeMethod("GetOwner", Owner)
            lblMachineNameInfo.Text = Owner(1) & "\" & Owner(0)

            ' Threads
            For Each ProcThread As ProcessThread In Proc.Threads
                ' Each thread row holds, in column order, the thread ID, CPU time, start time,
                ' base priority and start address.
                With lvwThreads.Items.Add(ProcThread.Id).SubItems
                    .Add(ProcThread.TotalProcessorTime.ToString())
                    .Add(ProcThread.StartTime)
                    .Add(ProcThread.BasePriority)
                    .Add(ProcThread.StartAddress.ToString())
                End With
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter and Esc also click this; ShowDialog returns Cancel.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
