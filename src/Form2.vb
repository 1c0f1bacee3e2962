Public Class Form2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val turns empty or non-numeric text into 0.
        N.Text = Val(H.Text.Replace(",", ".")) * Val(D.Text)
    End Sub
End Class
