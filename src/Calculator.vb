''' <summary>
''' A Windows Forms calculator that builds each number as text in HuraTextBox1 and chains binary
''' operations left to right through the Double fields. An operator button either stores the shown
''' value in valHolder1 when nothing is pending, or first runs CalculateTotals to fold the shown
''' value into valHolder1, and then records its own operation name in calcFunc. The equals handler
''' runs CalculateTotals and clears calcFunc. inputStatus marks that the box holds a computed
''' result, so the next digit or point replaces the text instead of appending to it. hasDecimal
''' stops a second point from being added to one number.
''' </summary>
Public Class Calculator
    ''' <summary>
    ''' valHolder1 is the running total, valHolder2 is the right operand read in CalculateTotals,
    ''' and tmpValue carries the value for the one-operand buttons.
    ''' </summary>
    Dim valHolder1, valHolder2, tmpValue, Memory As Double
    Dim hasDecimal, inputStatus, clearText As Boolean
    ''' <summary>
    ''' The name of the pending operation, matched in CalculateTotals. It starts as Nothing, which
    ''' the VB string = operator treats as equal to String.Empty, so the first operator press takes
    ''' the store branch.
    ''' </summary>
    Dim calcFunc As String


    ''' <summary>
    ''' Applies calcFunc to valHolder1 and the shown value. The result goes into valHolder1 and the
    ''' box, and inputStatus is set so that the next digit starts a fresh number. Example:
    ''' valHolder1 = 8, calcFunc "Divide", box "2" gives 4.
    ''' </summary>
    Private Sub CalculateTotals()

        ' Implicit conversion from the box text to Double. Callers check that the box is not empty
        ' first.
        valHolder2 = HuraTextBox1.Text

        Select Case calcFunc
            Case "Add"
                valHolder1 = valHolder1 + valHolder2
            Case "Subtract"
                valHolder1 = valHolder1 - valHolder2
            Case "Divide"
                ' This is Double division, so a zero divisor gives Infinity or NaN and raises no
                ' exception.
                valHolder1 = valHolder1 / valHolder2
            Case "Multiply"
                valHolder1 = valHolder1 * valHolder2
            Case "PowerOf"
                valHolder1 = valHolder1 ^ valHolder2
            ' An empty or unmatched calcFunc leaves valHolder1 unchanged, and the box then shows
            ' it again.
            Case Else

        End Select

        HuraTextBox1.Text = valHolder1
        inputStatus = True
    End Sub

    ''' <summary>
    ''' Appends 0 only while typing and only after other text, so an empty box never gets a leading
    ''' zero. After a result it does nothing.
    ''' </summary>
    Private Sub zero_Click(sender As Object, e As EventArgs) Handles zero.Click

        If inputStatus = False Then

            If HuraTextBox1.Text.Length >= 1 Then
                HuraTextBox1.Text += zero.Text
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each digit handler follows this pattern: while typing it appends the digit; after a result
    ''' it replaces the text and returns to typing mode.
    ''' </summary>
    Private Sub one_Click(sender As Object, e As EventArgs) Handles one.Click

        If inputStatus = False Then
            HuraTextBox1.Text += one.Text
        Else
            HuraTextBox1.Text = one.Text
            inputStatus = False
        End If

    End Sub

    Private Sub two_Click(sender As Object, e As EventArgs) Handles two.Click

        If inputStatus = False Then
            HuraTextBox1.Text += two.Text
        Else
            HuraTextBox1.Text = two.Text
            inputStatus = False
        End If

    End Sub

    Private Sub three_Click(sender As Object, e As EventArgs) Handles three.Click
        If inputStatus = False Then
            HuraTextBox1.Text += three.Text
        Else
            HuraTextBox1.Text = three.Text
            inputStatus = False
        End If


    End Sub

    Private Sub four_Click(sender As Object, e As EventArgs) Handles four.Click
        If inputStatus = False Then
            HuraTextBox1.Text += four.Text
        Else
            HuraTextBox1.Text = four.Text
            inputStatus = False
        End If


    End Sub

    Private Sub five_Click(sender As Object, e As EventArgs) Handles five.Click
        If inputStatus = False Then
            HuraTextBox1.Text += five.Text
        Else
            HuraTextBox1.Text = five.Text
            inputStatus = False
        End If

    End Sub

    Private Sub six_Click(sender As Object, e As EventArgs) Handles six.Click

        If inputStatus = False Then
            HuraTextBox1.Text += six.Text
        Else
            HuraTextBox1.Text = six.Text
            inputStatus = False
        End If

    End Sub

    Private Sub seven_Click(sender As Object, e As EventArgs) Handles seven.Click

        If inputStatus = False Then
            HuraTextBox1.Text += seven.Text
        Else
            HuraTextBox1.Text = seven.Text
            inputStatus = False
        End If

    End Sub

    Private Sub eight_Click(sender As Object, e As EventArgs) Handles eight.Click

        If inputStatus = False Then
            HuraTextBox1.Text += eight.Text
        Else
            HuraTextBox1.Text = eight.Text
            inputStatus = False
        End If

    End Sub

    Private Sub nine_Click(sender As Object, e As EventArgs) Handles nine.Click

        If inputStatus = False Then
            HuraTextBox1.Text += nine.Text
        Else
            HuraTextBox1.Text = nine.Text
            inputStatus = False
        End If

    End Sub

    ''' <summary>
    ''' Add operator. Example: 2, Add, 3, Add stores 2, computes 2 + 3 = 5 on the second press and
    ''' leaves Add pending with 5 shown. There is no operator precedence, so 2 + 3 × 4 gives 20.
    ''' </summary>
    Private Sub HuraButton4_Click(sender As Object, e As EventArgs) Handles HuraButton4.Click

        If HuraTextBox1.Text.Length <> 0 Then

            ' Clearing the box here lets the next digit start the second operand.
            If calcFunc = String.Empty Then
                valHolder1 = HuraTextBox1.Text
                HuraTextBox1.Text = String.Empty
            Else
                CalculateTotals()
            End If

            calcFunc = "Add"
            hasDecimal = False

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Add handler, leaving Subtract pending.
    ''' </summary>
    Private Sub HuraButton15_Click(sender As Object, e As EventArgs) Handles HuraButton15.Click
        If HuraTextBox1.Text.Length <> 0 Then

            If calcFunc = String.Empty Then
                valHolder1 = HuraTextBox1.Text
                HuraTextBox1.Text = String.Empty
            Else
                CalculateTotals()
            End If

            calcFunc = "Subtract"
            hasDecimal = False

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Add handler, leaving Divide pending.
    ''' </summary>
    Private Sub HuraButton17_Click(sender As Object, e As EventArgs) Handles HuraButton17.Click

        If HuraTextBox1.Text.Length <> 0 Then

            If calcFunc = String.Empty Then
                valHolder1 = HuraTextBox1.Text
                HuraTextBox1.Text = String.Empty
            Else
                CalculateTotals()
            End If

            calcFunc = "Divide"
            hasDecimal = False

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Add handler, leaving Multiply pending.
    ''' </summary>
    Private Sub HuraButton16_Click(sender As Object, e As EventArgs) Handles HuraButton16.Click

        If HuraTextBox1.Text.Length <> 0 Then

            If calcFunc = String.Empty Then
                valHolder1 = HuraTextBox1.Text
                HuraTextBox1.Text = String.Empty
            Else
                CalculateTotals()
            End If

            calcFunc = "Multiply"
            hasDecimal = False

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Add handler, leaving PowerOf (the ^ operator) pending.
    ''' </summary>
    Private Sub HuraButton20_Click(sender As Object, e As EventArgs) Handles HuraButton20.Click

        If HuraTextBox1.Text.Length <> 0 Then

            If calcFunc = String.Empty Then
                valHolder1 = HuraTextBox1.Text
                HuraTextBox1.Text = String.Empty
            Else
                CalculateTotals()
            End If

            calcFunc = "PowerOf"
            hasDecimal = False

        End If

    End Sub

    ''' <summary>
    ''' Replaces the shown value with its square root and leaves valHolder1 and calcFunc untouched,
    ''' so a pending operation uses the root as its operand. A negative input gives NaN.
    ''' </summary>
    Private Sub HuraButton19_Click(sender As Object, e As EventArgs) Handles HuraButton19.Click

        If HuraTextBox1.Text.Length <> 0 Then

            tmpValue = HuraTextBox1.Text
            tmpValue = Math.Sqrt(tmpValue)
            HuraTextBox1.Text = tmpValue

            hasDecimal = False
            inputStatus = True

        End If

    End Sub

    Private Sub HuraButton5_Click(sender As Object, e As EventArgs) Handles HuraButton5.Click

        ' Does nothing unless an operation is pending.
        If HuraTextBox1.Text.Length <> 0 AndAlso calcFunc <> String.Empty Then

            ' Clearing calcFunc afterwards means the next operator stores the shown result as the
            ' new valHolder1 instead of computing again.
            CalculateTotals()
            calcFunc = ""
            hasDecimal = False

        End If

    End Sub

    ''' <summary>
    ''' Reciprocal of the shown value. An input of 0 gives Infinity, since this is Double division.
    ''' </summary>
    Private Sub HuraButton18_Click(sender As Object, e As EventArgs) Handles HuraButton18.Click

        If HuraTextBox1.Text.Length <> 0 Then

            tmpValue = HuraTextBox1.Text
            tmpValue = 1 / tmpValue
            HuraTextBox1.Text = tmpValue
            hasDecimal = False
            inputStatus = True

        End If

    End Sub

    ''' <summary>
    ''' Negates only while a number is being typed; after a result it does nothing. The text is
    ''' rebuilt from the Double, so its formatting comes from the number.
    ''' </summary>
    Private Sub HuraButton2_Click(sender As Object, e As EventArgs) Handles HuraButton2.Click

        If inputStatus = False Then

            If HuraTextBox1.Text.Length > 0 Then

                tmpValue = -1 * HuraTextBox1.Text
                HuraTextBox1.Text = tmpValue

            End If

        End If

    End Sub

    ''' <summary>
    ''' Clears only the current entry. valHolder1 and the pending operation are kept.
    ''' </summary>
    Private Sub HuraButton6_Click(sender As Object, e As EventArgs) Handles HuraButton6.Click

        HuraTextBox1.Text = String.Empty
        hasDecimal = False

    End Sub

    ''' <summary>
    ''' Full reset of the entry, both operands and the pending operation.
    ''' </summary>
    Private Sub HuraButton1_Click(sender As Object, e As EventArgs) Handles HuraButton1.Click

        HuraTextBox1.Text = String.Empty
        valHolder1 = 0
        valHolder2 = 0
        calcFunc = String.Empty
        hasDecimal = False

    End Sub

    ''' <summary>
    ''' Adds at most one point per number. An empty box becomes "0.", and a box showing exactly "0"
    ''' is left as it is.
    ''' </summary>
    Private Sub HuraButton3_Click(sender As Object, e As EventArgs) Handles HuraButton3.Click

        If inputStatus = False Then

            If hasDecimal = False Then

                If HuraTextBox1.Text.Length > 0 Then

                    If HuraTextBox1.Text <> "0" Then
                        HuraTextBox1.Text += HuraButton3.Text
                        hasDecimal = True
                    End If


                Else

                    HuraTextBox1.Text = "0."
                    hasDecimal = True

                End If
            End If

        Else

            ' A point after a shown result starts a new number, as a digit does.
            HuraTextBox1.Text = "0."
            hasDecimal = True
            inputStatus = False

        End If

    End Sub

    Private Sub HuraButton7_Click(sender As Object, e As EventArgs) Handles HuraButton7.Click
        Close()
    End Sub

    Private Sub HuraButton8_Click(sender As Object, e As EventArgs) Handles HuraButton8.Click
        ' ShowInTaskbar keeps a taskbar button, so the minimized window can be restored.
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = True
    End Sub
End Class
