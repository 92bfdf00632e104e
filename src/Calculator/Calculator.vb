Namespace Global.Calculator
    ''' <summary>
    ''' A pocket calculator: each operation applies to the running total in the order typed, so
    ''' 2 + 3 x 4 = gives 20.
    ''' </summary>
    Public Class Calculator
        ''' <summary>
        ''' Running result. Each operator folds the displayed number into it using the operator
        ''' pressed before, so 2 + 3 x 4 = gives 2, then 5, then 20.
        ''' </summary>
        Private total As Double
        ''' <summary>
        ''' An empty value makes the next operator copy the display into total (Case Else). This
        ''' happens at start, after Clear and after equals.
        ''' </summary>
        Private pendingOp As String = ""
        ' True when the next digit starts a new number on the display.
        Private startNew As Boolean = True

        Private Sub Digit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnPoint.Click
            Dim key As String = CType(sender, Button).Text
            ' The first key of a new number wipes the display, including a previous result or the
            ' divide-by-zero message.
            If startNew Then
                txtDisplay.Text = "0"
                startNew = False
            End If
            If key = "." Then
                If Not txtDisplay.Text.Contains(".") Then txtDisplay.Text &= key
            ElseIf txtDisplay.Text = "0" Then
                txtDisplay.Text = key
            Else
                txtDisplay.Text &= key
            End If
        End Sub

        Private Sub Operator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click, btnSubtract.Click, btnMultiply.Click, btnDivide.Click, btnEquals.Click
            ' A second operator in a row replaces the first.
            If Not startNew Then
                Dim value As Double = Val(txtDisplay.Text)
                Select Case pendingOp
                    Case "+" : total += value
                    Case "-" : total -= value
                    Case "x" : total *= value
                    Case "/"
                        ' Clear runs first and resets total, pendingOp and startNew, so the next
                        ' digit overwrites the message. Return skips storing this operator.
                        If value = 0 Then
                            btnClear_Click(sender, e)
                            txtDisplay.Text = "Cannot divide by zero"
                            Return
                        End If
                        total /= value
                    Case Else : total = value
                End Select
                ' The invariant culture keeps "." as the separator that Val and the point key use,
                ' so 2.5 shows "2.5".
                txtDisplay.Text = total.ToString(Globalization.CultureInfo.InvariantCulture)
                startNew = True
            End If
            pendingOp = If(sender Is btnEquals, "", CType(sender, Button).Text)
        End Sub

        Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
            total = 0
            pendingOp = ""
            startNew = True
            txtDisplay.Text = "0"
        End Sub
    End Class
End Namespace
