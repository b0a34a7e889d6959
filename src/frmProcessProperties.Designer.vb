<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessProperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProcessProperties))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.pageProcessGeneral = New System.Windows.Forms.TabPage()
        Me.lblFileDescription = New System.Windows.Forms.Label()
        Me.lblProcessName = New System.Windows.Forms.Label()
        Me.boxStartUpInfo = New System.Windows.Forms.GroupBox()
        Me.lblMachineNameInfo = New System.Windows.Forms.Label()
        Me.lblMachineName = New System.Windows.Forms.Label()
        Me.lblProcessIDInfo = New System.Windows.Forms.Label()
        Me.lblStartTimeInfo = New System.Windows.Forms.Label()
        Me.lblProcessID = New System.Windows.Forms.Label()
        Me.lblStartTime = New System.Windows.Forms.Label()
        Me.picProcess = New System.Windows.Forms.PictureBox()
        Me.boxImageFileInfo = New System.Windows.Forms.GroupBox()
        Me.txtFilePath = New System.Windows.Forms.TextBox()
        Me.lblLastModifiedInfo = New System.Windows.Forms.Label()
        Me.lblFileSizeInfo = New System.Windows.Forms.Label()
        Me.lblCopyrightInfo = New System.Windows.Forms.Label()
        Me.lblVersionInfo = New System.Windows.Forms.Label()
        Me.lblCompanyInfo = New System.Windows.Forms.Label()
        Me.lblLastModified = New System.Windows.Forms.Label()
        Me.lblFileSize = New System.Windows.Forms.Label()
        Me.lblFilePath = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.pageModules = New System.Windows.Forms.TabPage()
        Me.boxModules = New System.Windows.Forms.GroupBox()
        Me.lvwModules = New System.Windows.Forms.ListView()
        Me.colModule = New System.Windows.Forms.ColumnHeader()
        Me.colDescription = New System.Windows.Forms.ColumnHeader()
        Me.colCompanyName = New System.Windows.Forms.ColumnHeader()
        Me.colPath = New System.Windows.Forms.ColumnHeader()
        Me.pageThreads = New System.Windows.Forms.TabPage()
        Me.lblCountInfo = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.boxThreadList = New System.Windows.Forms.GroupBox()
        Me.lvwThreads = New System.Windows.Forms.ListView()
        Me.colTID = New System.Windows.Forms.ColumnHeader()
        Me.colCPU = New System.Windows.Forms.ColumnHeader()
        Me.colStartTime = New System.Windows.Forms.ColumnHeader()
        Me.colBasePriority = New System.Windows.Forms.ColumnHeader()
        Me.colStartAddress = New System.Windows.Forms.ColumnHeader()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblModCount = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.pageProcessGeneral.SuspendLayout()
        Me.boxStartUpInfo.SuspendLayout()
        CType(Me.picProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxImageFileInfo.SuspendLayout()
        Me.pageModules.SuspendLayout()
        Me.boxModules.SuspendLayout()
        Me.pageThreads.SuspendLayout()
        Me.boxThreadList.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.pageProcessGeneral)
        Me.TabControl1.Controls.Add(Me.pageModules)
        Me.TabControl1.Controls.Add(Me.pageThreads)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(740, 383)
        Me.TabControl1.TabIndex = 1
        '
        'pageProcessGeneral
        '
        Me.pageProcessGeneral.Controls.Add(Me.lblFileDescription)
        Me.pageProcessGeneral.Controls.Add(Me.lblProcessName)
        Me.pageProcessGeneral.Controls.Add(Me.boxStartUpInfo)
        Me.pageProcessGeneral.Controls.Add(Me.picProcess)
        Me.pageProcessGeneral.Controls.Add(Me.boxImageFileInfo)
        Me.pageProcessGeneral.Location = New System.Drawing.Point(4, 22)
        Me.pageProcessGeneral.Name = "pageProcessGeneral"
        Me.pageProcessGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pageProcessGeneral.Size = New System.Drawing.Size(732, 357)
        Me.pageProcessGeneral.TabIndex = 0
        Me.pageProcessGeneral.Text = "General"
        Me.pageProcessGeneral.UseVisualStyleBackColor = True
        '
        'lblFileDescription
        '
        Me.lblFileDescription.AutoSize = True
        Me.lblFileDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileDescription.Location = New System.Drawing.Point(88, 36)
        Me.lblFileDescription.Name = "lblFileDescription"
        Me.lblFileDescription.Size = New System.Drawing.Size(95, 13)
        Me.lblFileDescription.TabIndex = 4
        Me.lblFileDescription.Text = "File Description"
        '
        'lblProcessName
        '
        Me.lblProcessName.AutoSize = True
        Me.lblProcessName.Location = New System.Drawing.Point(88, 15)
        Me.lblProcessName.Name = "lblProcessName"
        Me.lblProcessName.Size = New System.Drawing.Size(76, 13)
        Me.lblProcessName.TabIndex = 3
        Me.lblProcessName.Text = "Process Name"
        '
        'boxStartUpInfo
        '
        Me.boxStartUpInfo.Controls.Add(Me.lblMachineNameInfo)
        Me.boxStartUpInfo.Controls.Add(Me.lblMachineName)
        Me.boxStartUpInfo.Controls.Add(Me.lblProcessIDInfo)
        Me.boxStartUpInfo.Controls.Add(Me.lblStartTimeInfo)
        Me.boxStartUpInfo.Controls.Add(Me.lblProcessID)
        Me.boxStartUpInfo.Controls.Add(Me.lblStartTime)
        Me.boxStartUpInfo.Location = New System.Drawing.Point(23, 251)
        Me.boxStartUpInfo.Name = "boxStartUpInfo"
        Me.boxStartUpInfo.Size = New System.Drawing.Size(682, 100)
        Me.boxStartUpInfo.TabIndex = 2
        Me.boxStartUpInfo.TabStop = False
        Me.boxStartUpInfo.Text = "Start Up Information"
        '
        'lblMachineNameInfo
        '
        Me.lblMachineNameInfo.Location = New System.Drawing.Point(442, 27)
        Me.lblMachineNameInfo.Name = "lblMachineNameInfo"
        Me.lblMachineNameInfo.Size = New System.Drawing.Size(172, 13)
        Me.lblMachineNameInfo.TabIndex = 17
        '
        'lblMachineName
        '
        Me.lblMachineName.AutoSize = True
        Me.lblMachineName.Location = New System.Drawing.Point(367, 27)
        Me.lblMachineName.Name = "lblMachineName"
        Me.lblMachineName.Size = New System.Drawing.Size(63, 13)
        Me.lblMachineName.TabIndex = 16
        Me.lblMachineName.Text = "User Name:"
        '
        'lblProcessIDInfo
        '
        Me.lblProcessIDInfo.Location = New System.Drawing.Point(121, 58)
        Me.lblProcessIDInfo.Name = "lblProcessIDInfo"
        Me.lblProcessIDInfo.Size = New System.Drawing.Size(414, 13)
        Me.lblProcessIDInfo.TabIndex = 15
        '
        'lblStartTimeInfo
        '
        Me.lblStartTimeInfo.Location = New System.Drawing.Point(121, 24)
        Me.lblStartTimeInfo.Name = "lblStartTimeInfo"
        Me.lblStartTimeInfo.Size = New System.Drawing.Size(203, 16)
        Me.lblStartTimeInfo.TabIndex = 14
        '
        'lblProcessID
        '
        Me.lblProcessID.AutoSize = True
        Me.lblProcessID.Location = New System.Drawing.Point(6, 58)
        Me.lblProcessID.Name = "lblProcessID"
        Me.lblProcessID.Size = New System.Drawing.Size(62, 13)
        Me.lblProcessID.TabIndex = 2
        Me.lblProcessID.Text = "Process ID:"
        '
        'lblStartTime
        '
        Me.lblStartTime.AutoSize = True
        Me.lblStartTime.Location = New System.Drawing.Point(6, 27)
        Me.lblStartTime.Name = "lblStartTime"
        Me.lblStartTime.Size = New System.Drawing.Size(58, 13)
        Me.lblStartTime.TabIndex = 1
        Me.lblStartTime.Text = "Start Time:"
        '
        'picProcess
        '
        Me.picProcess.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picProcess.Location = New System.Drawing.Point(23, 6)
        Me.picProcess.Name = "picProcess"
        Me.picProcess.Size = New System.Drawing.Size(59, 45)
        Me.picProcess.TabIndex = 1
        Me.picProcess.TabStop = False
        '
        'boxImageFileInfo
        '
        Me.boxImageFileInfo.Controls.Add(Me.txtFilePath)
        Me.boxImageFileInfo.Controls.Add(Me.lblLastModifiedInfo)
        Me.boxImageFileInfo.Controls.Add(Me.lblFileSizeInfo)
        Me.boxImageFileInfo.Controls.Add(Me.lblCopyrightInfo)
        Me.boxImageFileInfo.Controls.Add(Me.lblVersionInfo)
        Me.boxImageFileInfo.Controls.Add(Me.lblCompanyInfo)
        Me.boxImageFileInfo.Controls.Add(Me.lblLastModified)
        Me.boxImageFileInfo.Controls.Add(Me.lblFileSize)
        Me.boxImageFileInfo.Controls.Add(Me.lblFilePath)
        Me.boxImageFileInfo.Controls.Add(Me.lblCopyright)
        Me.boxImageFileInfo.Controls.Add(Me.lblVersion)
        Me.boxImageFileInfo.Controls.Add(Me.lblCompany)
        Me.boxImageFileInfo.Location = New System.Drawing.Point(23, 69)
        Me.boxImageFileInfo.Name = "boxImageFileInfo"
        Me.boxImageFileInfo.Size = New System.Drawing.Size(682, 176)
        Me.boxImageFileInfo.TabIndex = 0
        Me.boxImageFileInfo.TabStop = False
        Me.boxImageFileInfo.Text = "Image File Information"
        '
        'txtFilePath
        '
        Me.txtFilePath.BackColor = System.Drawing.Color.White
        Me.txtFilePath.Location = New System.Drawing.Point(124, 93)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.ReadOnly = True
        Me.txtFilePath.Size = New System.Drawing.Size(525, 20)
        Me.txtFilePath.TabIndex = 12
        '
        'lblLastModifiedInfo
        '
        Me.lblLastModifiedInfo.Location = New System.Drawing.Point(124, 145)
        Me.lblLastModifiedInfo.Name = "lblLastModifiedInfo"
        Me.lblLastModifiedInfo.Size = New System.Drawing.Size(414, 13)
        Me.lblLastModifiedInfo.TabIndex = 11
        '
        'lblFileSizeInfo
        '
        Me.lblFileSizeInfo.Location = New System.Drawing.Point(124, 121)
        Me.lblFileSizeInfo.Name = "lblFileSizeInfo"
        Me.lblFileSizeInfo.Size = New System.Drawing.Size(414, 13)
        Me.lblFileSizeInfo.TabIndex = 10
        '
        'lblCopyrightInfo
        '
        Me.lblCopyrightInfo.Location = New System.Drawing.Point(124, 73)
        Me.lblCopyrightInfo.Name = "lblCopyrightInfo"
        Me.lblCopyrightInfo.Size = New System.Drawing.Size(414, 13)
        Me.lblCopyrightInfo.TabIndex = 8
        '
        'lblVersionInfo
        '
        Me.lblVersionInfo.Location = New System.Drawing.Point(124, 49)
        Me.lblVersionInfo.Name = "lblVersionInfo"
        Me.lblVersionInfo.Size = New System.Drawing.Size(414, 13)
        Me.lblVersionInfo.TabIndex = 7
        '
        'lblCompanyInfo
        '
        Me.lblCompanyInfo.Location = New System.Drawing.Point(124, 25)
        Me.lblCompanyInfo.Name = "lblCompanyInfo"
        Me.lblCompanyInfo.Size = New System.Drawing.Size(414, 13)
        Me.lblCompanyInfo.TabIndex = 6
        '
        'lblLastModified
        '
        Me.lblLastModified.AutoSize = True
        Me.lblLastModified.Location = New System.Drawing.Point(6, 145)
        Me.lblLastModified.Name = "lblLastModified"
        Me.lblLastModified.Size = New System.Drawing.Size(73, 13)
        Me.lblLastModified.TabIndex = 5
        Me.lblLastModified.Text = "Last Modified:"
        '
        'lblFileSize
        '
        Me.lblFileSize.AutoSize = True
        Me.lblFileSize.Location = New System.Drawing.Point(6, 121)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(49, 13)
        Me.lblFileSize.TabIndex = 4
        Me.lblFileSize.Text = "File Size:"
        '
        'lblFilePath
        '
        Me.lblFilePath.AutoSize = True
        Me.lblFilePath.Location = New System.Drawing.Point(6, 97)
        Me.lblFilePath.Name = "lblFilePath"
        Me.lblFilePath.Size = New System.Drawing.Size(51, 13)
        Me.lblFilePath.TabIndex = 3
        Me.lblFilePath.Text = "File Path:"
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Location = New System.Drawing.Point(6, 73)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(83, 13)
        Me.lblCopyright.TabIndex = 2
        Me.lblCopyright.Text = "Legal Copyright:"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(6, 49)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(45, 13)
        Me.lblVersion.TabIndex = 1
        Me.lblVersion.Text = "Version:"
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Location = New System.Drawing.Point(6, 25)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(54, 13)
        Me.lblCompany.TabIndex = 0
        Me.lblCompany.Text = "Company:"
        '
        'pageModules
        '
        Me.pageModules.Controls.Add(Me.lblModCount)
        Me.pageModules.Controls.Add(Me.Label2)
        Me.pageModules.Controls.Add(Me.boxModules)
        Me.pageModules.Location = New System.Drawing.Point(4, 22)
        Me.pageModules.Name = "pageModules"
        Me.pageModules.Padding = New System.Windows.Forms.Padding(3)
        Me.pageModules.Size = New System.Drawing.Size(732, 357)
        Me.pageModules.TabIndex = 2
        Me.pageModules.Text = "Modules"
        Me.pageModules.UseVisualStyleBackColor = True
        '
        'boxModules
        '
        Me.boxModules.Controls.Add(Me.lvwModules)
        Me.boxModules.Location = New System.Drawing.Point(18, 11)
        Me.boxModules.Name = "boxModules"
        Me.boxModules.Size = New System.Drawing.Size(696, 320)
        Me.boxModules.TabIndex = 1
        Me.boxModules.TabStop = False
        Me.boxModules.Text = "Module List"
        '
        'lvwModules
        '
        Me.lvwModules.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colModule, Me.colDescription, Me.colCompanyName, Me.colPath})
        Me.lvwModules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwModules.FullRowSelect = True
        Me.lvwModules.Location = New System.Drawing.Point(3, 16)
        Me.lvwModules.Name = "lvwModules"
        Me.lvwModules.Size = New System.Drawing.Size(690, 301)
        Me.lvwModules.TabIndex = 0
        Me.lvwModules.UseCompatibleStateImageBehavior = False
        Me.lvwModules.View = System.Windows.Forms.View.Details
        '
        'colModule
        '
        Me.colModule.Text = "Module"
        Me.colModule.Width = 146
        '
        'colDescription
        '
        Me.colDescription.Text = "Description"
        Me.colDescription.Width = 159
        '
        'colCompanyName
        '
        Me.colCompanyName.Text = "Company Name"
        Me.colCompanyName.Width = 127
        '
        'colPath
        '
        Me.colPath.Text = "Path"
        Me.colPath.Width = 249
        '
        'pageThreads
        '
        Me.pageThreads.Controls.Add(Me.lblCountInfo)
        Me.pageThreads.Controls.Add(Me.lblCount)
        Me.pageThreads.Controls.Add(Me.boxThreadList)
        Me.pageThreads.Location = New System.Drawing.Point(4, 22)
        Me.pageThreads.Name = "pageThreads"
        Me.pageThreads.Padding = New System.Windows.Forms.Padding(3)
        Me.pageThreads.Size = New System.Drawing.Size(732, 357)
        Me.pageThreads.TabIndex = 3
        Me.pageThreads.Text = "Threads"
        Me.pageThreads.UseVisualStyleBackColor = True
        '
        'lblCountInfo
        '
        Me.lblCountInfo.AutoSize = True
        Me.lblCountInfo.Location = New System.Drawing.Point(66, 337)
        Me.lblCountInfo.Name = "lblCountInfo"
        Me.lblCountInfo.Size = New System.Drawing.Size(14, 13)
        Me.lblCountInfo.TabIndex = 4
        Me.lblCountInfo.Text = "#"
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Location = New System.Drawing.Point(21, 337)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(38, 13)
        Me.lblCount.TabIndex = 3
        Me.lblCount.Text = "Count:"
        '
        'boxThreadList
        '
        Me.boxThreadList.Controls.Add(Me.lvwThreads)
        Me.boxThreadList.Location = New System.Drawing.Point(18, 11)
        Me.boxThreadList.Name = "boxThreadList"
        Me.boxThreadList.Size = New System.Drawing.Size(696, 320)
        Me.boxThreadList.TabIndex = 2
        Me.boxThreadList.TabStop = False
        Me.boxThreadList.Text = "Thread List"
        '
        'lvwThreads
        '
        Me.lvwThreads.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colTID, Me.colCPU, Me.colStartTime, Me.colBasePriority, Me.colStartAddress})
        Me.lvwThreads.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwThreads.FullRowSelect = True
        Me.lvwThreads.Location = New System.Drawing.Point(3, 16)
        Me.lvwThreads.Name = "lvwThreads"
        Me.lvwThreads.Size = New System.Drawing.Size(690, 301)
        Me.lvwThreads.TabIndex = 0
        Me.lvwThreads.UseCompatibleStateImageBehavior = False
        Me.lvwThreads.View = System.Windows.Forms.View.Details
        '
        'colTID
        '
        Me.colTID.Text = "TID"
        Me.colTID.Width = 47
        '
        'colCPU
        '
        Me.colCPU.Text = "CPU"
        Me.colCPU.Width = 50
        '
        'colStartTime
        '
        Me.colStartTime.Text = "Start Time"
        Me.colStartTime.Width = 109
        '
        'colBasePriority
        '
        Me.colBasePriority.Text = "Base Priority"
        Me.colBasePriority.Width = 87
        '
        'colStartAddress
        '
        Me.colStartAddress.Text = "Start Address"
        Me.colStartAddress.Width = 194
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(346, 401)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblModCount
        '
        Me.lblModCount.AutoSize = True
        Me.lblModCount.Location = New System.Drawing.Point(63, 336)
        Me.lblModCount.Name = "lblModCount"
        Me.lblModCount.Size = New System.Drawing.Size(14, 13)
        Me.lblModCount.TabIndex = 6
        Me.lblModCount.Text = "#"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Count:"
        '
        'frmProcessProperties
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(764, 429)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmProcessProperties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Process Properties"
        Me.TabControl1.ResumeLayout(False)
        Me.pageProcessGeneral.ResumeLayout(False)
        Me.pageProcessGeneral.PerformLayout()
        Me.boxStartUpInfo.ResumeLayout(False)
        Me.boxStartUpInfo.PerformLayout()
        CType(Me.picProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxImageFileInfo.ResumeLayout(False)
        Me.boxImageFileInfo.PerformLayout()
        Me.pageModules.ResumeLayout(False)
        Me.pageModules.PerformLayout()
        Me.boxModules.ResumeLayout(False)
        Me.pageThreads.ResumeLayout(False)
        Me.pageThreads.PerformLayout()
        Me.boxThreadList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents pageProcessGeneral As System.Windows.Forms.TabPage
    Friend WithEvents lblFileDescription As System.Windows.Forms.Label
    Friend WithEvents lblProcessName As System.Windows.Forms.Label
    Friend WithEvents boxStartUpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachineNameInfo As System.Windows.Forms.Label
    Friend WithEvents lblMachineName As System.Windows.Forms.Label
    Friend WithEvents lblProcessIDInfo As System.Windows.Forms.Label
    Friend WithEvents lblStartTimeInfo As System.Windows.Forms.Label
    Friend WithEvents lblProcessID As System.Windows.Forms.Label
    Friend WithEvents lblStartTime As System.Windows.Forms.Label
    Friend WithEvents picProcess As System.Windows.Forms.PictureBox
    Friend WithEvents boxImageFileInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents lblLastModifiedInfo As System.Windows.Forms.Label
    Friend WithEvents lblFileSizeInfo As System.Windows.Forms.Label
    Friend WithEvents lblCopyrightInfo As System.Windows.Forms.Label
    Friend WithEvents lblVersionInfo As System.Windows.Forms.Label
    Friend WithEvents lblCompanyInfo As System.Windows.Forms.Label
    Friend WithEvents lblLastModified As System.Windows.Forms.Label
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents lblFilePath As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents pageModules As System.Windows.Forms.TabPage
    Friend WithEvents boxModules As System.Windows.Forms.GroupBox
    Friend WithEvents lvwModules As System.Windows.Forms.ListView
    Friend WithEvents colModule As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCompanyName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents pageThreads As System.Windows.Forms.TabPage
    Friend WithEvents boxThreadList As System.Windows.Forms.GroupBox
    Friend WithEvents lvwThreads As System.Windows.Forms.ListView
    Friend WithEvents colTID As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCPU As System.Windows.Forms.ColumnHeader
    Friend WithEvents colStartAddress As System.Windows.Forms.ColumnHeader
    Friend WithEvents colStartTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBasePriority As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblCountInfo As System.Windows.Forms.Label
    Friend WithEvents lblModCount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
