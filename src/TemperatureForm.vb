''' <summary>
''' Converts a temperature typed into temptext1 from the unit named in tempbox1 to the unit named in
''' tempbox2, and writes the result into temptext2. Choosing a unit in either box updates that
''' side's symbol label and then calls cal. The calculate button and the Enter key in either text
''' box also call cal. The swap button exchanges both the unit names and the two values. Every
''' conversion depends on the exact unit strings that cal, the two SelectedIndexChanged handlers and
''' the Load handler all share.
''' </summary>
Public Class TemperatureForm
    'Swap button
    Private Sub tradebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.Click
        ' All four values are read before any is written, because assigning temptext1 first would
        ' otherwise overwrite the value that temptext2 still needs to receive.
        Dim type1 As String = tempbox1.Text
        Dim type2 As String = tempbox2.Text
        Dim value1 As String = temptext1.Text
        Dim value2 As String = temptext2.Text
        temptext1.Text = value2
        temptext2.Text = value1
        tempbox1.Text = type2
        tempbox2.Text = type1
    End Sub

    ''' <summary>
    ''' This repeats the Click handler's exchange line for line, so any change to one of these
    ''' handlers has to be mirrored in the other.
    ''' </summary>
    Private Sub tradebutt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.DoubleClick
        Dim type1 As String = tempbox1.Text
        Dim type2 As String = tempbox2.Text
        Dim value1 As String = temptext1.Text
        Dim value2 As String = temptext2.Text
        temptext1.Text = value2
        temptext2.Text = value1
        tempbox1.Text = type2
        tempbox2.Text = type1
    End Sub

    Private Sub tradebutt_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.MouseHover
        ' Hovering shows the highlighted icon, and MouseLeave restores the plain one, so these two
        ' resources are always used as a pair.
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub

    Private Sub tradebutt_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub

    ''' <summary>
    ''' The outer If picks the source unit and the inner If picks the target unit. Each of the 64
    ''' branches applies one closed-form formula to Val(temptext1.Text). The Double result goes into
    ''' temptext2.Text through VB's implicit conversion to String. Input is only ever read from
    ''' temptext1. If either unit name matches no branch, temptext2 is left untouched. The empty
    ''' Catch also swallows any exception and leaves the previous result in place.
    ''' </summary>
    Sub cal()
        Try
            If tempbox1.Text = "degree Celsius" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' Val reads only the leading number and accepts '.' or the user's decimal mark,
                    ' so "12abc" gives 12 and an empty or non-numeric entry gives 0.
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    ' For example, 100 °C gives 100 * 1.8 + 32 = 212 °F.
                    temptext2.Text = (Val(temptext1.Text) * 1.8) + 32
                ElseIf tempbox2.Text = "Kelvin" Then
                    ' For example, 0 °C gives 273.15 K.
                    temptext2.Text = Val(temptext1.Text) + 273.15
                ElseIf tempbox2.Text = "degree Rankine" Then
                    ' The value is shifted to absolute zero first and then scaled, so 0 °C gives
                    ' 273.15 * 1.8 = 491.67 °R.
                    temptext2.Text = (Val(temptext1.Text) + 273.15) * 1.8
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' Delisle runs backwards from the boiling point, so 100 °C gives 0 and 0 °C
                    ' gives 150.
                    temptext2.Text = (100 - Val(temptext1.Text)) * 1.5
                ElseIf tempbox2.Text = "degree Newton" Then
                    ' 100 °C gives 33 °N, the Newton boiling point.
                    temptext2.Text = (Val(temptext1.Text) * 0.33)
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    temptext2.Text = Val(temptext1.Text) * 0.8
                ElseIf tempbox2.Text = "degree Rømer" Then
                    ' Rømer puts freezing at 7.5 and boiling at 60, so 100 °C gives 52.5 + 7.5 =
                    ' 60.
                    temptext2.Text = (Val(temptext1.Text) * 0.525) + 7.5
                End If
            ElseIf tempbox1.Text = "degree Fahrenheit" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' The / operator always divides in floating point, so 5 / 9 is about 0.556 and
                    ' not 0. For example, 212 °F gives 180 * 5/9 = 100 °C.
                    temptext2.Text = (Val(temptext1.Text) - 32) * (5 / 9)
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = (Val(temptext1.Text) + 459.67) * (5 / 9)
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = Val(temptext1.Text) + 459.67
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' 32 °F gives 180 * 5/6 = 150 °De, and 212 °F gives 0.
                    temptext2.Text = (212 - Val(temptext1.Text)) * (5 / 6)
                ElseIf tempbox2.Text = "degree Newton" Then
                    ' The factor 0.18333… equals 11/60, so 212 °F gives 180 * 11/60 = 33 °N.
                    temptext2.Text = (Val(temptext1.Text) - 32) * 0.18333333333333332
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    temptext2.Text = (Val(temptext1.Text) - 32) * (4 / 9)
                ElseIf tempbox2.Text = "degree Rømer" Then
                    temptext2.Text = ((Val(temptext1.Text) - 32) * (7 / 24)) + 7.5
                End If
            ElseIf tempbox1.Text = "Kelvin" Then
                If tempbox2.Text = "degree Celsius" Then
                    temptext2.Text = Val(temptext1.Text) - 273.15
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    ' 273.15 K gives 491.67 - 459.67 = 32 °F.
                    temptext2.Text = Val(temptext1.Text) * 1.8 - 459.67
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = Val(temptext1.Text) * 1.8
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' 373.15 K gives 0 °De, and 273.15 K gives 150.
                    temptext2.Text = (373.15 - Val(temptext1.Text)) * 1.5
                ElseIf tempbox2.Text = "degree Newton" Then
                    temptext2.Text = (Val(temptext1.Text) - 273.15) * 0.33
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    temptext2.Text = (Val(temptext1.Text) - 273.15) * 0.8
                ElseIf tempbox2.Text = "degree Rømer" Then
                    temptext2.Text = ((Val(temptext1.Text) - 273.15) * 0.525) + 7.5
                End If
            ElseIf tempbox1.Text = "degree Rankine" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' 491.67 °R is the freezing point, so it gives 0 °C.
                    temptext2.Text = (Val(temptext1.Text) - 491.67) * (5 / 9)
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    temptext2.Text = Val(temptext1.Text) - 459.67
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = Val(temptext1.Text) * (5 / 9)
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' 491.67 °R gives 180 * 5/6 = 150 °De.
                    temptext2.Text = (671.67 - Val(temptext1.Text)) * (5 / 6)
                ElseIf tempbox2.Text = "degree Newton" Then
                    temptext2.Text = (Val(temptext1.Text) - 491.67) * 0.18333333333333332
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    temptext2.Text = (Val(temptext1.Text) - 491.67) * (4 / 9)
                ElseIf tempbox2.Text = "degree Rømer" Then
                    temptext2.Text = ((Val(temptext1.Text) - 491.67) * (7 / 24)) + 7.5
                End If
            ElseIf tempbox1.Text = "degree Delisle" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' This inverts the Celsius-to-Delisle rule, so 150 °De gives 100 - 100 = 0 °C.
                    temptext2.Text = 100 - (Val(temptext1.Text) * (2 / 3))
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    temptext2.Text = 212 - (Val(temptext1.Text) * 1.2)
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = 373.15 - (Val(temptext1.Text) * (2 / 3))
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = 671.67 - (Val(temptext1.Text) * 1.2)
                ElseIf tempbox2.Text = "degree Delisle" Then
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "degree Newton" Then
                    ' The factor 0.22 equals 33/150, so 150 °De gives 0 °N and 0 °De gives 33.
                    temptext2.Text = 33 - (Val(temptext1.Text) * 0.22)
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    temptext2.Text = 80 - (Val(temptext1.Text) * (8 / 15))
                ElseIf tempbox2.Text = "degree Rømer" Then
                    ' The factor 0.35 equals 52.5/150, so 150 °De gives 60 - 52.5 = 7.5 °Rø.
                    temptext2.Text = 60 - (Val(temptext1.Text) * 0.35)
                End If
            ElseIf tempbox1.Text = "degree Newton" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' 33 °N gives 100 °C.
                    temptext2.Text = Val(temptext1.Text) * (100 / 33)
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    ' The factor 5.4545… equals 180/33, so 33 °N gives 180 + 32 = 212 °F.
                    temptext2.Text = Val(temptext1.Text) * 5.454545454545454 + 32
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = (Val(temptext1.Text) * (100 / 33)) + 273.15
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = Val(temptext1.Text) * 5.454545454545454 + 491.67
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' 33 °N gives 0 °De, and 0 °N gives 33 * 50/11 = 150.
                    temptext2.Text = (33 - Val(temptext1.Text)) * (50 / 11)
                ElseIf tempbox2.Text = "degree Newton" Then
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    ' The factor 2.4242… equals 80/33, so 33 °N gives 80 °Ré.
                    temptext2.Text = Val(temptext1.Text) * 2.4242424242424243
                ElseIf tempbox2.Text = "degree Rømer" Then
                    ' The factor 1.5909… equals 52.5/33, so 33 °N gives 52.5 + 7.5 = 60 °Rø.
                    temptext2.Text = (Val(temptext1.Text) * 1.5909090909090908) + 7.5
                End If
            ElseIf tempbox1.Text = "degree Réaumur" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' 80 °Ré gives 100 °C.
                    temptext2.Text = Val(temptext1.Text) * 1.25
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    temptext2.Text = (Val(temptext1.Text) * (9 / 4)) + 32
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = (Val(temptext1.Text) * 1.25) + 273.15
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = ((Val(temptext1.Text) * (9 / 4)) + 491.67)
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' 80 °Ré gives 0 °De, and 0 °Ré gives 150.
                    temptext2.Text = (80 - Val(temptext1.Text)) * (15 / 8)
                ElseIf tempbox2.Text = "degree Newton" Then
                    ' The factor 0.4125 equals 33/80, so 80 °Ré gives 33 °N.
                    temptext2.Text = Val(temptext1.Text) * 0.4125
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    temptext2.Text = Val(temptext1.Text)
                ElseIf tempbox2.Text = "degree Rømer" Then
                    ' 80 °Ré gives 52.5 + 7.5 = 60 °Rø.
                    temptext2.Text = (Val(temptext1.Text) * (21 / 32)) + 7.5
                End If
            ElseIf tempbox1.Text = "degree Rømer" Then
                If tempbox2.Text = "degree Celsius" Then
                    ' The 7.5 offset is removed before scaling, so 60 °Rø gives 52.5 * 40/21 = 100
                    ' °C.
                    temptext2.Text = (Val(temptext1.Text) - 7.5) * (40 / 21)
                ElseIf tempbox2.Text = "degree Fahrenheit" Then
                    temptext2.Text = ((Val(temptext1.Text) - 7.5) * (24 / 7)) + 32
                ElseIf tempbox2.Text = "Kelvin" Then
                    temptext2.Text = ((Val(temptext1.Text) - 7.5) * (40 / 21)) + 273.15
                ElseIf tempbox2.Text = "degree Rankine" Then
                    temptext2.Text = ((Val(temptext1.Text) - 7.5) * (24 / 7)) + 491.67
                ElseIf tempbox2.Text = "degree Delisle" Then
                    ' 60 °Rø gives 0 °De, and 7.5 °Rø gives 52.5 * 20/7 = 150.
                    temptext2.Text = (60 - Val(temptext1.Text)) * (20 / 7)
                ElseIf tempbox2.Text = "degree Newton" Then
                    ' The factor 11/17.5 is about 0.6286, so 60 °Rø gives 52.5 * 11/17.5 = 33 °N.
                    temptext2.Text = (Val(temptext1.Text) - 7.5) * (11 / 17.5)
                ElseIf tempbox2.Text = "degree Réaumur" Then
                    ' 60 °Rø gives 52.5 * 32/21 = 80 °Ré.
                    temptext2.Text = (Val(temptext1.Text) - 7.5) * (32 / 21)
                ElseIf tempbox2.Text = "degree Rømer" Then
                    temptext2.Text = Val(temptext1.Text)
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tempbox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempbox1.SelectedIndexChanged
        ' The label shows the short symbol for the chosen unit. For a name outside these eight,
        ' the label keeps its old text.
        If tempbox1.Text = "degree Celsius" Then
            templab1.Text = "°C"
        ElseIf tempbox1.Text = "degree Fahrenheit" Then
            templab1.Text = "°F"
        ElseIf tempbox1.Text = "Kelvin" Then
            templab1.Text = "K"
        ElseIf tempbox1.Text = "degree Rankine" Then
            templab1.Text = "°R"
        ElseIf tempbox1.Text = "degree Delisle" Then
            templab1.Text = "°D"
        ElseIf tempbox1.Text = "degree Newton" Then
            templab1.Text = "°N"
        ElseIf tempbox1.Text = "degree Réaumur" Then
            templab1.Text = "°Ré"
        ElseIf tempbox1.Text = "degree Rømer" Then
            templab1.Text = "°Rø"
        End If
        ' The value is reconverted right after the source unit changes, so temptext2 always
        ' matches the new choice.
        cal()
    End Sub

    ''' <summary>
    ''' This mirrors the source-side handler but updates templab2, which is the label for the target
    ''' unit.
    ''' </summary>
    Private Sub tempbox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempbox2.SelectedIndexChanged
        If tempbox2.Text = "degree Celsius" Then
            templab2.Text = "°C"
        ElseIf tempbox2.Text = "degree Fahrenheit" Then
            templab2.Text = "°F"
        ElseIf tempbox2.Text = "Kelvin" Then
            templab2.Text = "K"
        ElseIf tempbox2.Text = "degree Rankine" Then
            templab2.Text = "°R"
        ElseIf tempbox2.Text = "degree Delisle" Then
            templab2.Text = "°D"
        ElseIf tempbox2.Text = "degree Newton" Then
            templab2.Text = "°N"
        ElseIf tempbox2.Text = "degree Réaumur" Then
            templab2.Text = "°Ré"
        ElseIf tempbox2.Text = "degree Rømer" Then
            templab2.Text = "°Rø"
        End If
        ' Changing the target unit also reconverts the current input at once.
        cal()
    End Sub


    ''' <summary>
    ''' These two names must match the strings tested in cal exactly, or no conversion branch will
    ''' ever be chosen.
    ''' </summary>
    Private Sub TemperatureForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tempbox1.Text = "degree Celsius"
        tempbox2.Text = "degree Fahrenheit"
    End Sub

    Private Sub calbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calbutt.Click
        ' The button gives an explicit way to rerun the conversion after editing temptext1.
        cal()
    End Sub

    Private Sub temptext1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles temptext1.KeyDown
        ' Pressing Enter in the input box runs the same conversion as the button.
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub

    Private Sub temptext2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles temptext2.KeyDown
        ' Pressing Enter here still converts from temptext1, so any text typed into temptext2 is
        ' replaced by the computed result.
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub
End Class
