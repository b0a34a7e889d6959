<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessAffinity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProcessAffinity))
        Me.lblProcAffinity = New System.Windows.Forms.Label
        Me.chkCPU0 = New System.Windows.Forms.CheckBox
        Me.chkCPU1 = New System.Windows.Forms.CheckBox
        Me.chkCPU2 = New System.Windows.Forms.CheckBox
        Me.chkCPU3 = New System.Windows.Forms.CheckBox
        Me.chkCPU4 = New System.Windows.Forms.CheckBox
        Me.chkCPU5 = New System.Windows.Forms.CheckBox
        Me.chkCPU6 = New System.Windows.Forms.CheckBox
        Me.chkCPU7 = New System.Windows.Forms.CheckBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblProcAffinity
        '
        Me.lblProcAffinity.Location = New System.Drawing.Point(13, 4)
        Me.lblProcAffinity.Name = "lblProcAffinity"
        Me.lblProcAffinity.Size = New System.Drawing.Size(324, 45)
        Me.lblProcAffinity.TabIndex = 0
        Me.lblProcAffinity.Text = "The Processor Affinity setting controls which cores the process will be allowed t" & _
            "o execute on."
        '
        'chkCPU0
        '
        Me.chkCPU0.AutoSize = True
        Me.chkCPU0.Enabled = False
        Me.chkCPU0.Location = New System.Drawing.Point(16, 52)
        Me.chkCPU0.Name = "chkCPU0"
        Me.chkCPU0.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU0.TabIndex = 1
        Me.chkCPU0.Text = "CPU 0"
        Me.chkCPU0.UseVisualStyleBackColor = True
        '
        'chkCPU1
        '
        Me.chkCPU1.AutoSize = True
        Me.chkCPU1.Enabled = False
        Me.chkCPU1.Location = New System.Drawing.Point(16, 81)
        Me.chkCPU1.Name = "chkCPU1"
        Me.chkCPU1.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU1.TabIndex = 2
        Me.chkCPU1.Text = "CPU 1"
        Me.chkCPU1.UseVisualStyleBackColor = True
        '
        'chkCPU2
        '
        Me.chkCPU2.AutoSize = True
        Me.chkCPU2.Enabled = False
        Me.chkCPU2.Location = New System.Drawing.Point(16, 110)
        Me.chkCPU2.Name = "chkCPU2"
        Me.chkCPU2.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU2.TabIndex = 3
        Me.chkCPU2.Text = "CPU 2"
        Me.chkCPU2.UseVisualStyleBackColor = True
        '
        'chkCPU3
        '
        Me.chkCPU3.AutoSize = True
        Me.chkCPU3.Enabled = False
        Me.chkCPU3.Location = New System.Drawing.Point(16, 139)
        Me.chkCPU3.Name = "chkCPU3"
        Me.chkCPU3.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU3.TabIndex = 4
        Me.chkCPU3.Text = "CPU 3"
        Me.chkCPU3.UseVisualStyleBackColor = True
        '
        'chkCPU4
        '
        Me.chkCPU4.AutoSize = True
        Me.chkCPU4.Enabled = False
        Me.chkCPU4.Location = New System.Drawing.Point(116, 52)
        Me.chkCPU4.Name = "chkCPU4"
        Me.chkCPU4.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU4.TabIndex = 5
        Me.chkCPU4.Text = "CPU 4"
        Me.chkCPU4.UseVisualStyleBackColor = True
        '
        'chkCPU5
        '
        Me.chkCPU5.AutoSize = True
        Me.chkCPU5.Enabled = False
        Me.chkCPU5.Location = New System.Drawing.Point(116, 81)
        Me.chkCPU5.Name = "chkCPU5"
        Me.chkCPU5.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU5.TabIndex = 6
        Me.chkCPU5.Text = "CPU 5"
        Me.chkCPU5.UseVisualStyleBackColor = True
        '
        'chkCPU6
        '
        Me.chkCPU6.AutoSize = True
        Me.chkCPU6.Enabled = False
        Me.chkCPU6.Location = New System.Drawing.Point(116, 110)
        Me.chkCPU6.Name = "chkCPU6"
        Me.chkCPU6.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU6.TabIndex = 7
        Me.chkCPU6.Text = "CPU 6"
        Me.chkCPU6.UseVisualStyleBackColor = True
        '
        'chkCPU7
        '
        Me.chkCPU7.AutoSize = True
        Me.chkCPU7.Enabled = False
        Me.chkCPU7.Location = New System.Drawing.Point(116, 139)
        Me.chkCPU7.Name = "chkCPU7"
        Me.chkCPU7.Size = New System.Drawing.Size(57, 17)
        Me.chkCPU7.TabIndex = 8
        Me.chkCPU7.Text = "CPU 7"
        Me.chkCPU7.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(122, 173)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmProcessAffinity
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(345, 211)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkCPU7)
        Me.Controls.Add(Me.chkCPU6)
        Me.Controls.Add(Me.chkCPU5)
        Me.Controls.Add(Me.chkCPU4)
        Me.Controls.Add(Me.chkCPU3)
        Me.Controls.Add(Me.chkCPU2)
        Me.Controls.Add(Me.chkCPU1)
        Me.Controls.Add(Me.chkCPU0)
        Me.Controls.Add(Me.lblProcAffinity)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmProcessAffinity"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Process Affinity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProcAffinity As System.Windows.Forms.Label
    Friend WithEvents chkCPU0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCPU7 As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
