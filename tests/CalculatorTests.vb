Public Class CalculatorTests
    ' Shows the form as the program does, types each box's text, clicks Calculer and reads the result box.
    Private Shared Function Calculate(form As Form, result As String, ParamArray boxesAndTexts() As String) As String
        Using form
            form.Show()
            For i = 0 To boxesAndTexts.Length - 1 Step 2
                form.Controls(boxesAndTexts(i)).Text = boxesAndTexts(i + 1)
            Next
            CType(form.Controls("Button1"), Button).PerformClick()
            Return form.Controls(result).Text
        End Using
    End Function

    <Fact>
    Public Sub TUUDividesDurationByQuantity()
        Assert.Equal("3", Calculate(New TUU(), "NB", "EF", "12", "DH", "4"))
        ' A comma is the decimal separator on this French interface.
        Assert.Equal("3", Calculate(New TUU(), "NB", "EF", "1,5", "DH", "0,5"))
    End Sub

    <Fact>
    Public Sub Form2MultipliesTeamTimeByWorkers()
        Assert.Equal("6", Calculate(New Form2(), "N", "H", "2", "D", "3"))
        Assert.Equal("3", Calculate(New Form2(), "N", "H", "1,5", "D", "2"))
    End Sub

    <Fact>
    Public Sub Form3DividesWorkerTimeByWorkers()
        Assert.Equal("3", Calculate(New Form3(), "N", "H", "12", "D", "4"))
        Assert.Equal(CStr(1.5), Calculate(New Form3(), "N", "H", "4,5", "D", "3"))
    End Sub

    <Fact>
    Public Sub BlankOrNonNumericBoxCountsAsZero()
        Assert.Equal("0", Calculate(New TUU(), "NB", "EF", "", "DH", "4"))
        Assert.Equal("0", Calculate(New Form2(), "N", "H", "abc", "D", "3"))
        ' A blank divisor gives Infinity, not an exception.
        Assert.True(Double.IsPositiveInfinity(Double.Parse(Calculate(New Form3(), "N", "H", "12", "D", ""))))
    End Sub
End Class
