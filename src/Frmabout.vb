''' <summary>
''' Clicking Back shows frmmain, then hides this form instead of closing it.
''' </summary>
Public Class Frmabout

    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Back.Click
        frmmain.Show()
        Me.Hide()
    End Sub
End Class
