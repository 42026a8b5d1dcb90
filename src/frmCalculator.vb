''' <summary>
''' A button-driven calculator that keeps a running total and a pending operator and applies
''' operations strictly left to right, with no precedence. Digit and point handlers build the entry
''' in the display text box. InputStatus decides whether the next digit appends to the display or
''' replaces it: results set it true so the next digit starts a new entry. An operator press either
''' takes the display as the first total or folds the display into the total through
''' CalculateTotals, and then records itself as pending. Equals folds once more and clears the
''' pending operator, while square root, inverse and sign switch act on the display alone.
''' </summary>
Public Class frmCalculator

    ''' <summary>
    ''' True once the current entry has a point; operators, equals, both clears and backspacing over
    ''' a point set it back to False.
    ''' </summary>
    Dim DecimalButtonClicked As Boolean = False
    Dim PercentageButtonClicked As Boolean = False
    ''' <summary>
    ''' InputStatus is True while the display shows a computed result rather than typed input.
    ''' </summary>
    Dim InputStatus As Boolean = False, ClearCalc As Boolean = False
    ''' <summary>
    ''' OperandHolder1 is the running total; OperandHolder2 holds the right-hand operand last read
    ''' from the display.
    ''' </summary>
    Dim OperandHolder1, OperandHolder2 As Double, CurrentNumber As Double = 0.0R
    ''' <summary>
    ''' Scratch value for the one-operand buttons, overwritten on each use.
    ''' </summary>
    Dim Memory As Double = 0.0R
    ''' <summary>
    ''' Pending operator name, starting as Nothing; VB string comparison treats Nothing as equal to
    ''' String.Empty, so the first operator press takes the capture branch.
    ''' </summary>
    Dim CurrentFunction As String

    Private Sub frmCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DecimalButtonClicked = False
        PercentageButtonClicked = False

    End Sub

    ''' <summary>
    ''' Applies the pending operator to the total, using the display as the right operand, and shows
    ''' the new total. For example, 8 then minus then 3 then equals gives OperandHolder1 = 8 and
    ''' display "3", and Subtract yields 5. With no operator pending, no case matches and the
    ''' display is simply replaced by the unchanged total.
    ''' </summary>
    Private Sub CalculateTotals()

        ' Every caller checks that the display is not empty first, because CDbl cannot convert an
        ' empty string.
        OperandHolder2 = CDbl(txtCalcEntryResult.Text)

        Select Case CurrentFunction

            Case "Add"

                OperandHolder1 += OperandHolder2

            Case "Subtract"

                OperandHolder1 -= OperandHolder2

            Case "Divide"

                ' Double division does not throw on a zero divisor; it yields Infinity or NaN,
                ' which then shows in the display.
                OperandHolder1 /= OperandHolder2

            Case "Multiply"

                OperandHolder1 *= OperandHolder2

            Case "PowerOf"

                OperandHolder1 = OperandHolder1 ^ OperandHolder2

        End Select

        ' The result goes back into the display so that a chained operator or equals reads it as
        ' the next operand.
        txtCalcEntryResult.Text = CStr(OperandHolder1)
        ' Makes the next digit replace the shown result instead of appending to it.
        InputStatus = True

    End Sub

    ''' <summary>
    ''' Zero is appended only while typing and only after at least one other character, so an empty
    ''' display never gets a leading zero. After a result the press is ignored. For example, "5"
    ''' becomes "50".
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click

        If InputStatus = False Then

            If txtCalcEntryResult.Text.Length >= 1 Then

                txtCalcEntryResult.Text += btn0.Text

            End If

        End If

    End Sub

    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click

        ' One point is allowed per entry.
        If DecimalButtonClicked = False Then

            DecimalButtonClicked = True

            ' A point after a result, or on an empty display, starts a new entry "0.".
            If InputStatus = False AndAlso txtCalcEntryResult.Text.Length <> 0 Then

                txtCalcEntryResult.Text += "."

            Else

                txtCalcEntryResult.Text = "0."
                InputStatus = False

            End If

        Else

            ' Reached when the current entry already has a point.
            MsgBox("Error: You can only have one decimal point in a single calculation.", MsgBoxStyle.Critical, "Error")

        End If

    End Sub

    ''' <summary>
    ''' While typing, the digit is appended; after a result, it replaces the display and switches
    ''' back to typing mode. For example, a shown result "5" followed by 1 gives "1".
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn1.Text

        Else

            txtCalcEntryResult.Text = btn1.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn2.Text

        Else

            txtCalcEntryResult.Text = btn2.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn3.Text

        Else

            txtCalcEntryResult.Text = btn3.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn4.Text

        Else

            txtCalcEntryResult.Text = btn4.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn5.Text

        Else

            txtCalcEntryResult.Text = btn5.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn6.Text

        Else

            txtCalcEntryResult.Text = btn6.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn7.Text

        Else

            txtCalcEntryResult.Text = btn7.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn8.Text

        Else

            txtCalcEntryResult.Text = btn8.Text
            InputStatus = False

        End If

    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn9.Text

        Else

            txtCalcEntryResult.Text = btn9.Text
            InputStatus = False

        End If

    End Sub

    ''' <summary>
    ''' Follows the same append-or-replace pattern as the other digit buttons, using whatever text
    ''' this button shows.
    ''' </summary>
    Private Sub btn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10.Click

        If InputStatus = False Then

            txtCalcEntryResult.Text += btn10.Text

        Else

            txtCalcEntryResult.Text = btn10.Text
            InputStatus = False

        End If

    End Sub

    ''' <summary>
    ''' Ignored on an empty display, so a second operator pressed right after the first does nothing
    ''' and the first stays pending.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            ' On the first operator, the display becomes the total and is cleared for the second
            ' operand. Otherwise the pending operation is folded in first, so 2 + 3 + shows 5.
            If CurrentFunction = String.Empty Then

                OperandHolder1 = CDbl(txtCalcEntryResult.Text)
                txtCalcEntryResult.Text = String.Empty

            Else

                CalculateTotals()

            End If

            CurrentFunction = "Add"
            ' Lets the next operand carry its own point.
            DecimalButtonClicked = False

        End If

    End Sub

    ''' <summary>
    ''' Same capture-or-fold pattern as add, then Subtract becomes pending.
    ''' </summary>
    Private Sub btnSubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubtract.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            If CurrentFunction = String.Empty Then

                OperandHolder1 = CDbl(txtCalcEntryResult.Text)
                txtCalcEntryResult.Text = String.Empty

            Else

                CalculateTotals()

            End If

            CurrentFunction = "Subtract"
            DecimalButtonClicked = False

        End If

    End Sub

    ''' <summary>
    ''' Same capture-or-fold pattern as add, then Multiply becomes pending.
    ''' </summary>
    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            If CurrentFunction = String.Empty Then

                OperandHolder1 = CDbl(txtCalcEntryResult.Text)
                txtCalcEntryResult.Text = String.Empty

            Else

                CalculateTotals()

            End If

            CurrentFunction = "Multiply"
            DecimalButtonClicked = False

        End If

    End Sub

    ''' <summary>
    ''' Same capture-or-fold pattern as add, then Divide becomes pending.
    ''' </summary>
    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            If CurrentFunction = String.Empty Then

                OperandHolder1 = CDbl(txtCalcEntryResult.Text)
                txtCalcEntryResult.Text = String.Empty

            Else

                CalculateTotals()

            End If

            CurrentFunction = "Divide"
            DecimalButtonClicked = False

        End If

    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        ' Needs a display value and either a pending operator or a non-zero total. With a total
        ' but no operator, CalculateTotals matches no case and just shows the total again.
        If txtCalcEntryResult.Text.Length <> 0 AndAlso (OperandHolder1 <> 0.0R OrElse CurrentFunction <> String.Empty) Then

            CalculateTotals()
            ' Clearing the operator makes the next operator press capture the display as a fresh
            ' total.
            CurrentFunction = ""
            DecimalButtonClicked = False

        End If

    End Sub

    ''' <summary>
    ''' Clears only the entry; the total and the pending operator are kept, so a new operand can be
    ''' typed.
    ''' </summary>
    Private Sub btnClearLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLast.Click

        txtCalcEntryResult.Text = String.Empty
        DecimalButtonClicked = False

    End Sub

    ''' <summary>
    ''' Full reset of entry, total and operator; InputStatus is left as it was.
    ''' </summary>
    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click

        txtCalcEntryResult.Text = String.Empty
        OperandHolder1 = 0
        OperandHolder2 = 0
        CurrentFunction = String.Empty
        DecimalButtonClicked = False

    End Sub

    ''' <summary>
    ''' Same capture-or-fold pattern; the power is applied when the next operand is folded in, for
    ''' example 2 then power then 10 then equals gives 1024.
    ''' </summary>
    Private Sub btnPowerOf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPowerOf.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            If CurrentFunction = String.Empty Then

                OperandHolder1 = CDbl(txtCalcEntryResult.Text)
                txtCalcEntryResult.Text = String.Empty

            Else

                CalculateTotals()

            End If

            CurrentFunction = "PowerOf"
            DecimalButtonClicked = False

        End If

    End Sub

    ''' <summary>
    ''' Math.Sqrt returns NaN for a negative input. The total and the pending operator are
    ''' untouched, so the result can serve as the next operand.
    ''' </summary>
    Private Sub btnSquareRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquareRoot.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            Memory = CDbl(txtCalcEntryResult.Text)
            Memory = Math.Sqrt(Memory)
            txtCalcEntryResult.Text = CStr(Memory)
            DecimalButtonClicked = False
            InputStatus = True

        End If

    End Sub

    Private Sub btnSignSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSignSwitch.Click

        ' Only allowed while typing.
        If InputStatus = False Then

            If txtCalcEntryResult.Text.Length > 0 Then

                ' CStr re-formats the number, so typed text such as "2.50" comes back as "-2.5".
                Memory = -1.0R * CDbl(txtCalcEntryResult.Text)
                txtCalcEntryResult.Text = CStr(Memory)

            End If

        End If

    End Sub

    Private Sub btnInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInverse.Click

        If txtCalcEntryResult.Text.Length <> 0 Then

            Memory = CDbl(txtCalcEntryResult.Text)
            ' A zero display gives Infinity, since Double division does not throw.
            Memory = 1.0R / Memory
            txtCalcEntryResult.Text = CStr(Memory)
            DecimalButtonClicked = False
            InputStatus = True

        End If

    End Sub

    ''' <summary>
    ''' Removes the last character. If that character is a point, another point is allowed again.
    ''' </summary>
    Private Sub btnBackspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackspace.Click

        If txtCalcEntryResult.Text.Length > 0 Then

            Dim strLastDigit As String = txtCalcEntryResult.Text.Chars(txtCalcEntryResult.Text.Length - 1)

            If strLastDigit = "." Then

                DecimalButtonClicked = False

            End If

            txtCalcEntryResult.Text = txtCalcEntryResult.Text.Remove(txtCalcEntryResult.Text.Length - 1, 1)

            ' A sign left alone is no number, so it goes with the last digit.
            If txtCalcEntryResult.Text = "-" Then

                txtCalcEntryResult.Text = String.Empty

            End If

        End If

    End Sub

End Class
