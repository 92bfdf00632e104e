''' <summary>
''' Drives the calculator by clicking its buttons in the order of a key string and reads the display
''' after the last key. Press makes a new window for each string, so no state carries between cases.
''' Single throws unless exactly one button's text equals each key.
''' </summary>
Public Class CalculatorTests
    Private Shared Function Press(keys As String) As String
        Dim calc As New Calculator.Calculator()
        calc.Show()
        For Each key As Char In keys
            Click(calc.Controls.OfType(Of Button)().Single(Function(b) b.Text = key))
        Next
        Dim display As String = calc.txtDisplay.Text
        calc.Close()
        Return display
    End Function

    <Fact>
    Public Sub ComputesInTheOrderTyped()
        OnUi(Sub()
                 Assert.Equal("20", Press("12.5+7.5="))
                 ' 2+3 becomes 5 before x applies, and 5x4 gives 20, not 14: operators apply in
                 ' the order typed, with no precedence.
                 Assert.Equal("20", Press("2+3x4="))
                 Assert.Equal("2.5", Press("9-4/2="))
                 ' A second operator replaces the first; a second point is ignored.
                 Assert.Equal("6", Press("2+x3="))
                 Assert.Equal("1.25", Press("1.2.5="))
             End Sub)
    End Sub

    <Fact>
    Public Sub ClearAndDivisionByZero()
        OnUi(Sub()
                 Assert.Equal("0", Press("7+8C"))
                 Assert.Equal("5", Press("7+C5="))
                 Assert.Equal("Cannot divide by zero", Press("8/0="))
                 ' After the error message, typing 3= shows 3, so a new entry starts fresh.
                 Assert.Equal("3", Press("8/0=3="))
             End Sub)
    End Sub
End Class
