''' <summary>
''' Shows three calculator forms without blocking, then runs the message loop with a TUU form as the
''' main form.
''' </summary>
Module Program
    Sub Main()
        For Each form As Form In {New Form2(), New Form3(), New Form4()}
            form.Show()
        Next
        ' Closing this TUU form ends the loop and the program, even if other forms are still open.
        Application.Run(New TUU())
    End Sub
End Module
