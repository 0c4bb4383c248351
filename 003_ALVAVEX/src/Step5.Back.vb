' Back navigation shows the Step4 form, then hides this one.
Imports System.Data.SqlServerCe
Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Step4.Show()
        ' Hiding, unlike closing, leaves this form undisposed.
        Me.Hide()
    End Sub

End Class
