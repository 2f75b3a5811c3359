''' <summary>
''' Solves a·x² + b·x + c = 0 from three text boxes and writes the real roots to x1 and x2.
''' Calculate checks a and the discriminant and reports each case by message box, while Button3
''' fills the roots without messages and also copies a, b, c and the discriminant's square root into
''' labels l1–l12.
''' </summary>
Public Class Frmcalculation

    Private Sub Frmcalculation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click

        Dim a, b, c, delta As Double
        ' Val gives 0 for empty or non-numeric text, so a blank first box is caught by the a=0
        ' check.
        a = Val(box1.Text)
        b = Val(box2.Text)
        c = Val(box3.Text)
        ' With a=0 the equation is not quadratic and the formulas below would divide by zero.
        If (a = 0) Then
            MsgBox("معادله درجه دوم نیست", MsgBoxStyle.OkOnly)
            x1.Text = ""
            x2.Text = ""
            Exit Sub
        End If
        ' A negative discriminant makes Math.Sqrt return NaN, and every comparison with NaN is
        ' false, so both blocks below are skipped.
        delta = Math.Sqrt(b ^ 2 - 4 * a * c)


        If (b ^ 2 - 4 * a * c < 0) Then
            MsgBox("معادله ریشه حقیقی ندارد", MsgBoxStyle.OkOnly)
            x1.Text = ""
            x2.Text = ""
        End If

        If (delta = 0) Then
            MsgBox("معادله یک ریشه مضاعف دارد", MsgBoxStyle.OkOnly)
            ' For example, a=1, b=-2, c=1 gives delta 0 and both roots (2±0)/2 = 1.
            x1.Text = (-1 * b - delta) / (2 * a)
            x2.Text = (-1 * b + delta) / (2 * a)
        End If


        If (delta > 0) Then
            ' For example, a=1, b=-3, c=2 gives delta 1, so x1 = (3−1)/2 = 1 and x2 = 2.
            x1.Text = (-1 * b - delta) / (2 * a)
            x2.Text = (-1 * b + delta) / (2 * a)
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmmain.Show()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        box1.Text = ""
        box2.Text = ""
        box3.Text = ""
        x1.Text = ""
        x2.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim a, b, c, delta As Double
        a = Val(box1.Text)
        b = Val(box2.Text)
        c = Val(box3.Text)
        delta = Math.Sqrt(b ^ 2 - 4 * a * c)
        ' With a=0 or no real root the formulas give no root to show.
        If (a = 0 Or b ^ 2 - 4 * a * c < 0) Then
            x1.Text = ""
            x2.Text = ""
        Else
            x1.Text = (-1 * b - delta) / (2 * a)
            x2.Text = (-1 * b + delta) / (2 * a)
        End If

        ' With a negative discriminant, delta is NaN here, so l4, l6 and l8 show NaN.
        l1.Text = b
        l2.Text = a
        l3.Text = c
        l4.Text = delta
        l5.Text = b
        l6.Text = delta
        l7.Text = b
        l8.Text = delta
        l9.Text = a
        l10.Text = a
        l11.Text = x1.Text
        l12.Text = x2.Text
    End Sub
End Class
