''' <summary>
''' Clicking Back shows frmmain again and hides this form instead of closing it.
''' </summary>
Public Class Frmhelp

    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Back.Click
        frmmain.Show()
        Me.Hide()
    End Sub
End Class
