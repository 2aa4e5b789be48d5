''' <summary>
''' Drives the Calculator form as a user would. Press finds each key in HuraGroupBox2 by its
''' caption, clicks it, and returns the text of the display, HuraTextBox1. Calculate makes a new
''' form for each key sequence and disposes of it, so no pending operation carries over between
''' cases. The first test instead opens the project's default instance and clears it with C between
''' sums. The expected values fix the rules the form must keep: operations chain left to right,
''' one-operand keys act on the display at once, and the next digit after one of them starts a new
''' number.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' Clicks the calculator's keys by their captions and returns the display.
    ''' </summary>
    Private Shared Function Press(calc As Calculator, ParamArray keys As String()) As String
        For Each key In keys
            ' Single throws when no key, or more than one key, has the caption, so a renamed or
            ' duplicated key fails here.
            calc.HuraGroupBox2.Controls.OfType(Of HuraButton).Single(Function(b) b.Text = key).PerformClick()
        Next
        Return calc.HuraTextBox1.Text
    End Function

    Private Shared Function Calculate(ParamArray keys As String()) As String
        Return Run(Function()
                       Using calc As New Calculator
                           calc.Show()
                           Return Press(calc, keys)
                       End Using
                   End Function)
    End Function

    <Fact>
    Sub OpensFromCodeAndDoesTheFourOperations()
        Run(Sub()
                Dim calc = Daily_Partner.My.MyProject.Forms.Calculator
                calc.Show()
                Assert.Equal("15", Press(calc, "1", "2", "+", "3", "="))
                Assert.Equal("9", Press(calc, "C", "1", "2", "-", "3", "="))
                Assert.Equal("36", Press(calc, "C", "1", "2", "*", "3", "="))
                Assert.Equal("4", Press(calc, "C", "1", "2", "/", "3", "="))
                calc.Close()
            End Sub)
    End Sub

    <Fact>
    Sub ChainsOperationsLeftToRight()
        Assert.Equal("20", Calculate("2", "+", "3", "*", "4", "="))
        ' The steps run left to right: 9 - 3 gives 6, / 2 gives 3, and x^ 2 gives 9.
        Assert.Equal("9", Calculate("9", "-", "3", "/", "2", "x^", "2", "="))
    End Sub

    <Fact>
    Sub OneOperandKeysActOnTheDisplay()
        Assert.Equal("4", Calculate("1", "6", "√"))
        Assert.Equal("0.25", Calculate("4", "1/x"))
        ' +/- turns the 3 into -3, so the sum is 5 + -3 = 2.
        Assert.Equal("2", Calculate("5", "+", "3", "+/-", "="))
        Assert.Equal("2", Calculate("1", "6", "√", "2"))
        Assert.Equal("0.5", Calculate("4", "1/x", ".", "5"))
    End Sub

    <Fact>
    Sub TakesOneDecimalPointAnOperand()
        Assert.Equal("0.", Calculate("."))
        Assert.Equal("1.5", Calculate("1", ".", ".", "5"))
        Assert.Equal("2", Calculate("1", ".", "5", "+", ".", "5", "="))
        Assert.Equal("8.5", Calculate("5", "+", "3", "=", "+", ".", "5", "="))
    End Sub

    <Fact>
    Sub ClearEntryKeepsThePendingOperationAndClearDropsIt()
        Assert.Equal("9", Calculate("7", "+", "5", "CE", "2", "="))
        Assert.Equal("2", Calculate("7", "+", "C", "2", "="))
    End Sub

    <Fact>
    Sub EqualsWithAnEmptyDisplayOrNothingPendingDoesNothing()
        ' Equals with an empty display leaves the display empty but keeps 7 + pending. The next
        ' line shows this, giving 9 once 2 is typed.
        Assert.Equal("", Calculate("7", "+", "="))
        Assert.Equal("9", Calculate("7", "+", "=", "2", "="))
        Assert.Equal("5", Calculate("5", "="))
    End Sub

    <Fact>
    Sub FinishesASumWhoseLeftOperandIsZero()
        ' The "." key shows "0.", so the left operand is 0 and 0 - 5 gives -5.
        Assert.Equal("-5", Calculate(".", "-", "5", "="))
        Assert.Equal("0", Calculate("5", "-", "5", "=", "*", "3", "="))
    End Sub

End Class
