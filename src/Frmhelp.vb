Public Class Frmhelp

    Private Sub Calculate_Click(sender As Object, e As EventArgs) Handles Calculate.Click
        frmmain.Show()
        ' Hiding instead of closing leaves this form undisposed for reuse.
        Me.Hide()
    End Sub
End Class
