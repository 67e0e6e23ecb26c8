Imports System.Globalization
Imports System.Threading

''' <summary>
''' Each test drives a fresh Calculator on its own thread by pressing keys through Press, then reads
''' screen.Text.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' Each character of keys becomes one click. Operators, ".", and "C" map to their named
    ''' buttons. Any other character, such as a digit d, is looked up as the child control named
    ''' "butt" followed by d.
    ''' </summary>
    Private Shared Sub Press(calc As LorriTec.Calculator, keys As String)
        For Each key In keys
            Dim button As Button
            Select Case key
                Case "+"c : button = calc.buttplus
                Case "-"c : button = calc.buttminus
                Case "x"c : button = calc.buttmultiply
                Case "/"c : button = calc.buttdivide
                Case "^"c : button = calc.buttsq
                Case "√"c : button = calc.buttroot
                Case "="c : button = calc.buttequal
                Case "."c : button = calc.buttdot
                Case "C"c : button = calc.buttclear
                Case Else : button = calc.Controls("butt" & key)
            End Select
            Click(button)
        Next
    End Sub

    <Fact>
    Sub AddsAndChainsLeftToRight()
        OnOwnThread(
            Sub()
                Dim calc = Pages.Calculator
                calc.Show()
                Press(calc, "12+3=")
                Assert.Equal("15", calc.screen.Text)
                ' After C, pressing "2+3+" should already show the total 5 with the new operator
                ' pending. Each operator press therefore folds the steps so far, left to right.
                Press(calc, "C2+3+")
                Assert.Equal("5 + ", calc.screen.Text)
                Press(calc, "4=")
                Assert.Equal("9", calc.screen.Text)

                ' A result shown with a decimal comma goes on whole into the next step.
                Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                ' Under de-DE, 3/2 shows "1,5", and adding 1 must give "2,5". If the comma were
                ' not taken as the decimal mark, Conversion.Val would stop at it and read 1, and
                ' the result would be 2.
                Press(calc, "C3/2=")
                Assert.Equal("1,5", calc.screen.Text)
                Press(calc, "+1=")
                Assert.Equal("2,5", calc.screen.Text)
            End Sub)
    End Sub

    <Fact>
    Sub PowerRootDivisionAndClear()
        OnOwnThread(
            Sub()
                Dim calc = Pages.Calculator
                calc.Show()
                Press(calc, "2^10=")
                Assert.Equal("1024", calc.screen.Text)
                ' Expects 4, so "16√2" reads as the 2nd root of 16.
                Press(calc, "C16√2=")
                Assert.Equal("4", calc.screen.Text)
                ' Expects 14: 7/2 gives 3.5 when x is pressed, then 3.5 × 4 gives 14.
                Press(calc, "C7/2x4=")
                Assert.Equal("14", calc.screen.Text)
                ' The double-zero key and ".5" extend the shown result 14 to 1400.5, so a result
                ' can be typed onto.
                Click(calc.but00)
                Press(calc, ".5-")
                Assert.Equal("1400.5 - ", calc.screen.Text)
                Press(calc, "C")
                Assert.Equal("", calc.screen.Text)
                ' With nothing typed, an operator key does nothing.
                Press(calc, "+")
                Assert.Equal("", calc.screen.Text)
            End Sub)
    End Sub
End Class
