''' <summary>
''' Main menu window: three menu handlers each show another form and hide this one, keeping it
''' loaded rather than closed, while a fourth ends the program.
''' </summary>
Public Class frmmain

    Private Sub فرممحاسبهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فرممحاسبهToolStripMenuItem.Click
        Frmcalculation.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End terminates the process at once, so no other form's closing events run.
    ''' </summary>
    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجToolStripMenuItem.Click
        End
    End Sub

    Private Sub راهنماToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles راهنماToolStripMenuItem.Click
        Frmhelp.Show()
        Me.Hide()
    End Sub

    Private Sub دربارهماToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهماToolStripMenuItem.Click
        Frmabout.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
