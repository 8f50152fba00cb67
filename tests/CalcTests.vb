''' <summary>
''' Opens the calculator with F16, enters 12 + 3 = and then clears and takes a square root, checking
''' the newest log form's lines after each step.
''' </summary>
Public Class CalcTests
    <Fact>
    Sub F16OpensTheCalculatorWhoseLogHoldsTheResult()
        Ui.Run(Sub()
                   Click(Keyboard().KeyF16)
                   Dim calc As Calc = Application.OpenForms.OfType(Of Calc).Last()
                   Click(calc.Digit1Button, calc.Digit2Button, calc.PlusButton, calc.Digit3Button, calc.EqualsButton)
                   Dim log As LogForm = Application.OpenForms.OfType(Of LogForm).Last()
                   ' 12 + 3 is logged as "=12", "+3" and the sum "=15", each number led by the
                   ' operator it came with.
                   Assert.Equal({"=12", "+3", "=15"}, log.List.Items.Cast(Of String).ToArray())
                   ' The square root of a line cleared to its operator is that of 0.
                   Click(calc.ClearButton, calc.SquareRootButton)
                   Assert.Equal({"=12", "+3", "=", "=0"}, log.List.Items.Cast(Of String).ToArray())
                   calc.Close()
               End Sub)
    End Sub
End Class
