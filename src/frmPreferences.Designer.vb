<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreferences))
        Me.btnOK = New System.Windows.Forms.Button
        Me.tabConProcess = New System.Windows.Forms.TabControl
        Me.pageProcessPref = New System.Windows.Forms.TabPage
        Me.boxOptions = New System.Windows.Forms.GroupBox
        Me.chkPM = New System.Windows.Forms.CheckBox
        Me.pageProcHighlight = New System.Windows.Forms.TabPage
        Me.panOwnProcess = New System.Windows.Forms.Panel
        Me.btnChangeOwnProc = New System.Windows.Forms.Button
        Me.lblOwnProc = New System.Windows.Forms.Label
        Me.picOwnProc = New System.Windows.Forms.PictureBox
        Me.chkOwnProc = New System.Windows.Forms.CheckBox
        Me.cdProcColors = New System.Windows.Forms.ColorDialog
        Me.tabConProcess.SuspendLayout()
        Me.pageProcessPref.SuspendLayout()
        Me.boxOptions.SuspendLayout()
        Me.pageProcHighlight.SuspendLayout()
        Me.panOwnProcess.SuspendLayout()
        CType(Me.picOwnProc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(269, 306)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'tabConProcess
        '
        Me.tabConProcess.Controls.Add(Me.pageProcessPref)
        Me.tabConProcess.Controls.Add(Me.pageProcHighlight)
        Me.tabConProcess.Location = New System.Drawing.Point(12, 12)
        Me.tabConProcess.Name = "tabConProcess"
        Me.tabConProcess.SelectedIndex = 0
        Me.tabConProcess.Size = New System.Drawing.Size(588, 285)
        Me.tabConProcess.TabIndex = 3
        '
        'pageProcessPref
        '
        Me.pageProcessPref.Controls.Add(Me.boxOptions)
        Me.pageProcessPref.Location = New System.Drawing.Point(4, 22)
        Me.pageProcessPref.Name = "pageProcessPref"
        Me.pageProcessPref.Padding = New System.Windows.Forms.Padding(3)
        Me.pageProcessPref.Size = New System.Drawing.Size(580, 259)
        Me.pageProcessPref.TabIndex = 0
        Me.pageProcessPref.Text = "Process Handling"
        Me.pageProcessPref.UseVisualStyleBackColor = True
        '
        'boxOptions
        '
        Me.boxOptions.Controls.Add(Me.chkPM)
        Me.boxOptions.Location = New System.Drawing.Point(13, 16)
        Me.boxOptions.Name = "boxOptions"
        Me.boxOptions.Size = New System.Drawing.Size(550, 88)
        Me.boxOptions.TabIndex = 1
        Me.boxOptions.TabStop = False
        Me.boxOptions.Text = "Options"
        '
        'chkPM
        '
        Me.chkPM.AutoSize = True
        Me.chkPM.Checked = True
        Me.chkPM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPM.Location = New System.Drawing.Point(20, 20)
        Me.chkPM.Name = "chkPM"
        Me.chkPM.Size = New System.Drawing.Size(232, 17)
        Me.chkPM.TabIndex = 0
        Me.chkPM.Text = "Prevent Process Manager from closing itself"
        Me.chkPM.UseVisualStyleBackColor = True
        '
        'pageProcHighlight
        '
        Me.pageProcHighlight.Controls.Add(Me.panOwnProcess)
        Me.pageProcHighlight.Location = New System.Drawing.Point(4, 22)
        Me.pageProcHighlight.Name = "pageProcHighlight"
        Me.pageProcHighlight.Padding = New System.Windows.Forms.Padding(3)
        Me.pageProcHighlight.Size = New System.Drawing.Size(580, 259)
        Me.pageProcHighlight.TabIndex = 1
        Me.pageProcHighlight.Text = "Process Highlighting"
        Me.pageProcHighlight.UseVisualStyleBackColor = True
        '
        'panOwnProcess
        '
        Me.panOwnProcess.Controls.Add(Me.btnChangeOwnProc)
        Me.panOwnProcess.Controls.Add(Me.lblOwnProc)
        Me.panOwnProcess.Controls.Add(Me.picOwnProc)
        Me.panOwnProcess.Controls.Add(Me.chkOwnProc)
        Me.panOwnProcess.Location = New System.Drawing.Point(6, 18)
        Me.panOwnProcess.Name = "panOwnProcess"
        Me.panOwnProcess.Size = New System.Drawing.Size(477, 48)
        Me.panOwnProcess.TabIndex = 0
        '
        'btnChangeOwnProc
        '
        Me.btnChangeOwnProc.Location = New System.Drawing.Point(202, 12)
        Me.btnChangeOwnProc.Name = "btnChangeOwnProc"
        Me.btnChangeOwnProc.Size = New System.Drawing.Size(75, 23)
        Me.btnChangeOwnProc.TabIndex = 3
        Me.btnChangeOwnProc.Text = "Change..."
        Me.btnChangeOwnProc.UseVisualStyleBackColor = True
        '
        'lblOwnProc
        '
        Me.lblOwnProc.AutoSize = True
        Me.lblOwnProc.BackColor = System.Drawing.Color.SkyBlue
        Me.lblOwnProc.Location = New System.Drawing.Point(67, 17)
        Me.lblOwnProc.Name = "lblOwnProc"
        Me.lblOwnProc.Size = New System.Drawing.Size(81, 13)
        Me.lblOwnProc.TabIndex = 2
        Me.lblOwnProc.Text = "User Processes"
        '
        'picOwnProc
        '
        Me.picOwnProc.BackColor = System.Drawing.Color.SkyBlue
        Me.picOwnProc.Location = New System.Drawing.Point(30, 13)
        Me.picOwnProc.Name = "picOwnProc"
        Me.picOwnProc.Size = New System.Drawing.Size(156, 20)
        Me.picOwnProc.TabIndex = 1
        Me.picOwnProc.TabStop = False
        '
        'chkOwnProc
        '
        Me.chkOwnProc.AutoSize = True
        Me.chkOwnProc.Checked = True
        Me.chkOwnProc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOwnProc.Location = New System.Drawing.Point(8, 16)
        Me.chkOwnProc.Name = "chkOwnProc"
        Me.chkOwnProc.Size = New System.Drawing.Size(15, 14)
        Me.chkOwnProc.TabIndex = 0
        Me.chkOwnProc.UseVisualStyleBackColor = True
        '
        'frmPreferences
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(612, 338)
        Me.Controls.Add(Me.tabConProcess)
        Me.Controls.Add(Me.btnOK)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPreferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences"
        Me.tabConProcess.ResumeLayout(False)
        Me.pageProcessPref.ResumeLayout(False)
        Me.boxOptions.ResumeLayout(False)
        Me.boxOptions.PerformLayout()
        Me.pageProcHighlight.ResumeLayout(False)
        Me.panOwnProcess.ResumeLayout(False)
        Me.panOwnProcess.PerformLayout()
        CType(Me.picOwnProc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents tabConProcess As System.Windows.Forms.TabControl
    Friend WithEvents pageProcessPref As System.Windows.Forms.TabPage
    Friend WithEvents boxOptions As System.Windows.Forms.GroupBox
    Friend WithEvents chkPM As System.Windows.Forms.CheckBox
    Friend WithEvents pageProcHighlight As System.Windows.Forms.TabPage
    Friend WithEvents panOwnProcess As System.Windows.Forms.Panel
    Friend WithEvents btnChangeOwnProc As System.Windows.Forms.Button
    Friend WithEvents lblOwnProc As System.Windows.Forms.Label
    Friend WithEvents picOwnProc As System.Windows.Forms.PictureBox
    Friend WithEvents chkOwnProc As System.Windows.Forms.CheckBox
    Friend WithEvents cdProcColors As System.Windows.Forms.ColorDialog
End Class
