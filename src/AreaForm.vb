''' <summary>
''' Converts an area typed in the first text box from the unit chosen in the first combo box to the
''' unit chosen in the second, and writes the result to the second text box. cal maps the source
''' unit name to its size in square metres and hands that factor to areaprocess, which multiplies
''' the entered value by it and divides by the target unit's size. A recalculation runs from the
''' calculate button, from Enter in either text box, and after a unit change, where moreindex first
''' sets the symbol label beside that combo box. The swap button exchanges both units and both
''' values, and the form's controls hold all state between calls.
''' </summary>
Public Class AreaForm

    ''' <summary>
    ''' count is the source unit's size in square metres, so Val(areatext1.Text) * count is the area
    ''' in square metres, and each branch divides that by the target unit's square-metre size. For
    ''' example, 1 acre to square kilometres gives 1 * 4046.8564224 / 1000000 = 0.0040468564224. The
    ''' factors here must stay equal to those cal passes for the same unit names, or converting a
    ''' unit to itself would not return the input. A name that matches no branch writes nothing, so
    ''' areatext2 keeps its previous text.
    ''' </summary>
    Public Sub areaprocess(ByVal count As Double)
        If areabox2.Text = "Acre" Then
            ' Val reads only the leading numeric part with a period or the user's decimal mark, so
            ' "12abc" gives 12 and empty or non-numeric text gives 0. The Double result is turned
            ' into text implicitly.
            areatext2.Text = Val(areatext1.Text) * count / 4046.8564224
        Else
            If areabox2.Text = "Are" Then
                areatext2.Text = Val(areatext1.Text) * count / 100.0
            Else
                If areabox2.Text = "Barn" Then
                    ' Dividing by 1.0E-28 scales the result up by 10^28, so 1 square metre becomes
                    ' 1E+28 barns, and the text box shows it in exponent form.
                    areatext2.Text = Val(areatext1.Text) * count / 1.0E-28
                Else
                    If areabox2.Text = "Hectare" Then
                        areatext2.Text = Val(areatext1.Text) * count / 10000.0
                    Else
                        If areabox2.Text = "Square Foot" Then
                            areatext2.Text = Val(areatext1.Text) * count / 0.09290304
                        Else
                            If areabox2.Text = "Square Inch" Then
                                areatext2.Text = Val(areatext1.Text) * count / 0.00064516
                            Else
                                If areabox2.Text = "Square Yard" Then
                                    areatext2.Text = Val(areatext1.Text) * count / 0.83612736
                                Else
                                    If areabox2.Text = "Square Millimetre" Then
                                        areatext2.Text = Val(areatext1.Text) * count / 0.000001
                                    Else
                                        If areabox2.Text = "Square Centimetre" Then
                                            areatext2.Text = Val(areatext1.Text) * count / 0.0001
                                        Else
                                            If areabox2.Text = "Square Metre" Then
                                                ' Dividing by 1.0 leaves the square-metre area as it
                                                ' is, so this branch outputs the intermediate value
                                                ' directly.
                                                areatext2.Text = Val(areatext1.Text) * count / 1.0
                                            Else
                                                If areabox2.Text = "Square Kilometre" Then
                                                    areatext2.Text = Val(areatext1.Text) * count / 1000000.0
                                                Else
                                                    If areabox2.Text = "Square Mile" Then
                                                        areatext2.Text = Val(areatext1.Text) * count / 2589988.110336
                                                    Else
                                                        If areabox2.Text = "Township" Then
                                                            ' 93239571.9721 is 36 times the square-mile factor
                                                            ' (36 * 2589988.110336 = 93239571.972096) rounded to
                                                            ' four decimals, so a township-to-square-mile
                                                            ' conversion gives a value very close to, but not
                                                            ' exactly, 36.
                                                            areatext2.Text = Val(areatext1.Text) * count / 93239571.9721
                                                        Else
                                                            ' The last three target units use 4, 400 and 1600
                                                            ' square metres, so 1600 square metres converts to
                                                            ' 400, 4 and 1 of them in turn.
                                                            If areabox2.Text = "ตารางวา" Then
                                                                areatext2.Text = Val(areatext1.Text) * count / 4.0
                                                            Else
                                                                If areabox2.Text = "งาน" Then
                                                                    areatext2.Text = Val(areatext1.Text) * count / 400.0
                                                                Else
                                                                    If areabox2.Text = "ไร่" Then
                                                                        areatext2.Text = Val(areatext1.Text) * count / 1600.0
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the square-metre size of the unit named in areabox1 and passes it to areaprocess; its
    ''' chain of names and factors mirrors the one in areaprocess. If areabox1 holds text matching
    ''' no name, areaprocess is not called and the output is left untouched.
    ''' </summary>
    Public Sub cal()
        ' Any exception raised during the conversion is caught and discarded, so the user sees no
        ' message and areatext2 keeps whatever text it held before.
        Try
            If areabox1.Text = "Acre" Then
                areaprocess(4046.8564224)
            Else
                If areabox1.Text = "Are" Then
                    areaprocess(100.0)
                Else
                    If areabox1.Text = "Barn" Then
                        areaprocess(1.0E-28)
                    Else
                        If areabox1.Text = "Hectare" Then
                            areaprocess(10000.0)
                        Else
                            If areabox1.Text = "Square Foot" Then
                                areaprocess(0.09290304)
                            Else
                                If areabox1.Text = "Square Inch" Then
                                    areaprocess(0.00064516)
                                Else
                                    If areabox1.Text = "Square Yard" Then
                                        areaprocess(0.83612736)
                                    Else
                                        If areabox1.Text = "Square Millimetre" Then
                                            areaprocess(0.000001)
                                        Else
                                            If areabox1.Text = "Square Centimetre" Then
                                                areaprocess(0.0001)
                                            Else
                                                If areabox1.Text = "Square Metre" Then
                                                    areaprocess(1.0)
                                                Else
                                                    If areabox1.Text = "Square Kilometre" Then
                                                        areaprocess(1000000.0)
                                                    Else
                                                        If areabox1.Text = "Square Mile" Then
                                                            areaprocess(2589988.110336)
                                                        Else
                                                            If areabox1.Text = "Township" Then
                                                                areaprocess(93239571.9721)
                                                            Else
                                                                If areabox1.Text = "ตารางวา" Then
                                                                    areaprocess(4.0)
                                                                Else
                                                                    If areabox1.Text = "งาน" Then
                                                                        areaprocess(400.0)
                                                                    Else
                                                                        If areabox1.Text = "ไร่" Then
                                                                            areaprocess(1600.0)
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Exchanges both units and both values, so the previous result becomes the new input and the
    ''' direction of conversion reverses. All four texts are read into locals first because
    ''' overwriting a control before reading it would lose its original text. After 1 acre gives
    ''' 0.0040468564224 square kilometres, a swap makes the input 0.0040468564224 square kilometres
    ''' and shows 1 acre as the result.
    ''' </summary>
    Private Sub tradebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.Click
        Dim unit1 As String = areabox1.Text
        Dim unit2 As String = areabox2.Text
        Dim value1 As String = areatext1.Text
        Dim value2 As String = areatext2.Text

        areatext1.Text = value2
        areatext2.Text = value1
        areabox1.Text = unit2
        areabox2.Text = unit1
    End Sub
    ''' <summary>
    ''' Performs the same exchange as the Click handler, so each time this handler runs the pair is
    ''' swapped again.
    ''' </summary>
    Private Sub tradebutt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.DoubleClick
        Dim unit1 As String = areabox1.Text
        Dim unit2 As String = areabox2.Text
        Dim value1 As String = areatext1.Text
        Dim value2 As String = areatext2.Text

        areatext1.Text = value2
        areatext2.Text = value1
        areabox1.Text = unit2
        areabox2.Text = unit1
    End Sub

    ''' <summary>
    ''' Converts on demand with the current input and units, without needing Enter or a unit change.
    ''' </summary>
    Private Sub calbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calbutt.Click
        cal()
    End Sub

    ''' <summary>
    ''' Enter in the input box recomputes areatext2 from areatext1 using the current units.
    ''' </summary>
    Private Sub areatext1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles areatext1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the result box also converts from areatext1, so any text typed into areatext2 is
    ''' replaced by the freshly computed result rather than being converted backwards.
    ''' </summary>
    Private Sub areatext2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles areatext2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub
    ''' <summary>
    ''' Sets the label beside the given combo box to the short symbol of its unit, then recalculates
    ''' so the result follows the new unit. Both combo boxes share this routine through its two
    ''' parameters. A unit name that matches no branch leaves the label's text unchanged, but cal
    ''' still runs.
    ''' </summary>
    Public Sub moreindex(idx As ComboBox, lab As Label)

        If idx.Text = "Acre" Then
            lab.Text = "ac"
        Else
            If idx.Text = "Are" Then
                lab.Text = "a"
            Else
                If idx.Text = "Barn" Then
                    lab.Text = "b"
                Else
                    If idx.Text = "Hectare" Then
                        lab.Text = "ha"
                    Else
                        If idx.Text = "Square Foot" Then
                            lab.Text = "ft²"
                        Else
                            If idx.Text = "Square Inch" Then
                                lab.Text = "in²"
                            Else
                                If idx.Text = "Square Yard" Then
                                    lab.Text = "yd²"
                                Else
                                    If idx.Text = "Square Millimetre" Then
                                        lab.Text = "mm²"
                                    Else
                                        If idx.Text = "Square Centimetre" Then
                                            lab.Text = "cm²"
                                        Else
                                            If idx.Text = "Square Metre" Then
                                                lab.Text = "m²"
                                            Else
                                                If idx.Text = "Square Kilometre" Then
                                                    lab.Text = "km²"
                                                Else
                                                    If idx.Text = "Square Mile" Then
                                                        lab.Text = "mi²"
                                                    Else
                                                        If idx.Text = "Township" Then
                                                            lab.Text = "twp"
                                                        Else
                                                            ' The last three units get an empty label, so no
                                                            ' symbol appears beside them.
                                                            If idx.Text = "ตารางวา" Then
                                                                lab.Text = ""
                                                            Else
                                                                If idx.Text = "งาน" Then
                                                                    lab.Text = ""
                                                                Else
                                                                    If idx.Text = "ไร่" Then
                                                                        lab.Text = ""
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Runs after the label update on every call, so changing either unit refreshes areatext2
        ' from areatext1 at once.
        cal()
    End Sub

    ''' <summary>
    ''' Passes the first combo box and its label, so a change of source unit updates arealab1 and
    ''' the result.
    ''' </summary>
    Private Sub areabox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles areabox1.SelectedIndexChanged
        moreindex(areabox1, arealab1)
    End Sub

    ''' <summary>
    ''' Passes the second combo box and its label; a change of target unit alters only the divisor
    ''' chosen in areaprocess.
    ''' </summary>
    Private Sub areabox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles areabox2.SelectedIndexChanged
        moreindex(areabox2, arealab2)
    End Sub

    ''' <summary>
    ''' Sets the starting units by their displayed names, which must match the strings compared in
    ''' cal, areaprocess and moreindex for conversions and labels to work.
    ''' </summary>
    Private Sub AreaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        areabox1.Text = "Acre"
        areabox2.Text = "Square Kilometre"
    End Sub

    ''' <summary>
    ''' Shows the highlighted image while the pointer rests on the button; the MouseLeave handler
    ''' below restores the normal one.
    ''' </summary>
    Private Sub tradebutt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tradebutt.MouseHover
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub

    Private Sub tradebutt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub
End Class
