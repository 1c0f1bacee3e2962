Public Class Form3
    ''' <summary>
    ''' Runs on the button click, not on form load, despite its name.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles Button1.Click
        ' Zero workers gives Infinity or NaN text, not an exception; 12 / 4 gives 3.
        N.Text = Val(H.Text) / Val(D.Text)
    End Sub
End Class
