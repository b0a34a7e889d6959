Public Class frmPreferences

    ' Variable to tell if something is changed
    Dim ColorHasChanged As Boolean = False

    ' Buttons
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' The handler keeps running after Close, so the process list is rebuilt once the dialog is
        ' gone.
        Me.Close()
        If ColorHasChanged = True Then
            Me.Cursor = Cursors.No

            ' Stop the timer
            Call frmMain.tProcs.Stop()
            ' Clear the list
            Call frmMain.lvwProcess.Clear()
            ' Call the method again
            Call frmMain.ListProcesses()
            ' Start the timer again
            Call frmMain.tProcs.Start()

            Me.Cursor = Cursors.Default
        End If
        ' Cleared so a later OK with no new change skips the rebuild.
        ColorHasChanged = False
    End Sub

    ' Process color changer
    Private Sub btnChangeOwnProc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangeOwnProc.Click
        ' Opens the picker on the current colour; Cancel changes nothing.
        cdProcColors.Color = picOwnProc.BackColor
        If cdProcColors.ShowDialog() = Windows.Forms.DialogResult.OK Then
            picOwnProc.BackColor = cdProcColors.Color
            lblOwnProc.BackColor = cdProcColors.Color
            ColorHasChanged = True
        End If
    End Sub


    ' Process Color Toggler
    Private Sub chkOwnProc_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkOwnProc.CheckedChanged
        ' Only unchecking acts; rechecking leaves the white and sets no flag.
        If chkOwnProc.Checked = False Then
            picOwnProc.BackColor = Color.White
            lblOwnProc.BackColor = Color.White
            ColorHasChanged = True
        End If
    End Sub
End Class
