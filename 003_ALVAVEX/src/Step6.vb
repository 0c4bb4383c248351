Public Class Step6

    ''' <summary>
    ''' The last step: the transfer is done and the file has been sent, so the wizard ends here.
    ''' </summary>
    Private Sub btnileri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnileri.Click
        Application.Exit()
    End Sub

    Private Sub Step6_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

End Class
