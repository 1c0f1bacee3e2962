''' <summary>
''' On Button1 click, divides EF's number by DH's and writes the quotient to NB.
''' </summary>
Public Class TUU
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commas become dots so Val reads "2,5" as 2.5; empty text gives 0.
        NB.Text = Val(EF.Text.Replace(",", ".")) / Val(DH.Text.Replace(",", "."))
    End Sub
End Class
