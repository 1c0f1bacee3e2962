Public Class Form3
    ''' <summary>
    ''' Runs as the form loads and on the button click.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles Button1.Click, Me.Load
        ' Zero workers gives Infinity or NaN text, not an exception.
        N.Text = Val(H.Text.Replace(",", ".")) / Val(D.Text)
    End Sub
End Class
