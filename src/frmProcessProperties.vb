Public Class frmProcessProperties
    ''' <summary>
    ''' Enter and Esc also click this; ShowDialog returns Cancel.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
