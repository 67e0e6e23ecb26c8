''' <summary>
''' Converts a length typed in the first text box from the unit chosen in the first combo box to the
''' unit in the second, and writes the result to the second text box. cal maps the source unit name
''' to its size in metres and hands it to lengthprocess, which multiplies the typed value by it and
''' divides by the target unit's size in metres, so metres act as the common base. Changing a unit,
''' pressing the calculate button or pressing Enter in either text box runs cal. Changing a unit
''' also refreshes an abbreviation label first, through moreindex. The swap button exchanges both
''' values and both units.
''' </summary>
Public Class DistanceLengthForm

    ''' <summary>
    ''' Both pairs are read into locals before any write, because writing lengthtext1 first would
    ''' lose its old value. No conversion runs here, so the value moved into box 1 is shown as it
    ''' was, not recalculated.
    ''' </summary>
    Private Sub tradebutt_Click(sender As Object, e As EventArgs) Handles tradebutt.Click
        Dim unit1 As String = lengthbox1.Text
        Dim unit2 As String = lengthbox2.Text
        Dim value1 As String = lengthtext1.Text
        Dim value2 As String = lengthtext2.Text

        lengthtext1.Text = value2
        lengthtext2.Text = value1
        lengthbox1.Text = unit2
        lengthbox2.Text = unit1
    End Sub
    ''' <summary>
    ''' Makes the same exchange as the click handler, on the double-click event.
    ''' </summary>
    Private Sub tradebutt_DoubleClick(sender As Object, e As EventArgs) Handles tradebutt.DoubleClick
        Dim unit1 As String = lengthbox1.Text
        Dim unit2 As String = lengthbox2.Text
        Dim value1 As String = lengthtext1.Text
        Dim value2 As String = lengthtext2.Text

        lengthtext1.Text = value2
        lengthtext2.Text = value1
        lengthbox1.Text = unit2
        lengthbox2.Text = unit1
    End Sub
    ''' <summary>
    ''' Hovering and leaving switch between two resource images on the swap button.
    ''' </summary>
    Private Sub tradebutt_MouseHover(sender As Object, e As EventArgs) Handles tradebutt.MouseHover
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub
    Private Sub tradebutt_MouseLeave(sender As Object, e As EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub

    ''' <summary>
    ''' count is the source unit's size in metres, so Val(input) * count is the length in metres,
    ''' and dividing by the target's size gives the target amount. Example, 2 Metre to Inch: 2 * 1.0
    ''' / 0.0254 gives about 78.74. If the target text matches none of the names exactly,
    ''' lengthtext2 is left untouched. The Double result is turned into text by implicit conversion
    ''' when it is assigned.
    ''' </summary>
    Public Sub lengthprocess(ByVal count As Double)
        If lengthbox2.Text = "Fermi" Then
            ' Val reads only the leading number and takes a period or the user's decimal mark, so
            ' "2.5km" gives 2.5, and empty or non-numeric text gives 0.
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1.0E-15
        ElseIf lengthbox2.Text = "X Unit" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1.0E-13
        ElseIf lengthbox2.Text = "Micron" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.000001
        ElseIf lengthbox2.Text = "Inch" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.0254
        ElseIf lengthbox2.Text = "Feet" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.3048
        ElseIf lengthbox2.Text = "Yard" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.9144
        ElseIf lengthbox2.Text = "Millimetre" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.001
        ElseIf lengthbox2.Text = "Centimetre" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.01
        ElseIf lengthbox2.Text = "Metre" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1
        ElseIf lengthbox2.Text = "Kilometre" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1000.0
        ElseIf lengthbox2.Text = "Fathom" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1.8288
        ElseIf lengthbox2.Text = "Mile" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1609.344
        ElseIf lengthbox2.Text = "Astronomical Unit" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 1.495978707E+11
        ElseIf lengthbox2.Text = "Light Year" Then
            ' The light year size is built as a product with 10 ^ 15, and ^ yields a Double. It is
            ' the same expression cal passes for this unit, so converting a light year to itself
            ' gives back the input.
            lengthtext2.Text = Val(lengthtext1.Text) * count / (9.4607304725808 * (10 ^ 15))
        ElseIf lengthbox2.Text = "Parsec" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 3.08567758146719E+16
        ElseIf lengthbox2.Text = "คืบ" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.25
        ElseIf lengthbox2.Text = "ศอก" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 0.5
        ElseIf lengthbox2.Text = "วา" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 2.0
        ElseIf lengthbox2.Text = "เส้น" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 40.0
        ElseIf lengthbox2.Text = "โยชน์" Then
            lengthtext2.Text = Val(lengthtext1.Text) * count / 16000.0
        End If
    End Sub
    ''' <summary>
    ''' Picks the source unit's size in metres from lengthbox1 and passes it to lengthprocess. Both
    ''' lists must hold the same factor for each name, or a unit converted to itself would not give
    ''' back its input. If the source name matches nothing, no conversion happens. Any exception is
    ''' caught and dropped, leaving the output as it was.
    ''' </summary>
    Public Sub cal()
        Try
            If lengthbox1.Text = "Fermi" Then
                lengthprocess(1.0E-15)
            ElseIf lengthbox1.Text = "X Unit" Then
                lengthprocess(1.0E-13)
            ElseIf lengthbox1.Text = "Micron" Then
                lengthprocess(0.000001)
            ElseIf lengthbox1.Text = "Inch" Then
                lengthprocess(0.0254)
            ElseIf lengthbox1.Text = "Feet" Then
                lengthprocess(0.3048)
            ElseIf lengthbox1.Text = "Yard" Then
                lengthprocess(0.9144)
            ElseIf lengthbox1.Text = "Millimetre" Then
                lengthprocess(0.001)
            ElseIf lengthbox1.Text = "Centimetre" Then
                lengthprocess(0.01)
            ElseIf lengthbox1.Text = "Metre" Then
                lengthprocess(1.0)
            ElseIf lengthbox1.Text = "Kilometre" Then
                lengthprocess(1000.0)
            ElseIf lengthbox1.Text = "Fathom" Then
                lengthprocess(1.8288)
            ElseIf lengthbox1.Text = "Mile" Then
                lengthprocess(1609.344)
            ElseIf lengthbox1.Text = "Astronomical Unit" Then
                lengthprocess(1.495978707E+11)
            ElseIf lengthbox1.Text = "Light Year" Then
                lengthprocess(9.4607304725808 * (10 ^ 15))
            ElseIf lengthbox1.Text = "Parsec" Then
                lengthprocess(3.08567758146719E+16)
            ElseIf lengthbox1.Text = "คืบ" Then
                lengthprocess(0.25)
            ElseIf lengthbox1.Text = "ศอก" Then
                lengthprocess(0.5)
            ElseIf lengthbox1.Text = "วา" Then
                lengthprocess(2.0)
            ElseIf lengthbox1.Text = "เส้น" Then
                lengthprocess(40.0)
                ' 1 เส้น = 20 วา
            ElseIf lengthbox1.Text = "โยชน์" Then
                lengthprocess(16000.0)
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Both unit combo boxes share this method. It sets the given label to the chosen unit's
    ''' abbreviation, then recalculates so the output follows the new unit at once. The Thai-script
    ''' units get an empty label, and a name not in the list leaves the label unchanged.
    ''' </summary>
    Public Sub moreindex(ByVal idx As ComboBox, ByVal lab As Label)
        If idx.Text = "Fermi" Then
            lab.Text = "fm"
        ElseIf idx.Text = "X Unit" Then
            lab.Text = "xu"
        ElseIf idx.Text = "Micron" Then
            lab.Text = "µm"
        ElseIf idx.Text = "Inch" Then
            lab.Text = "in"
        ElseIf idx.Text = "Feet" Then
            lab.Text = "ft"
        ElseIf idx.Text = "Yard" Then
            lab.Text = "yd"
        ElseIf idx.Text = "Millimetre" Then
            lab.Text = "mm"
        ElseIf idx.Text = "Centimetre" Then
            lab.Text = "cm"
        ElseIf idx.Text = "Metre" Then
            lab.Text = "m"
        ElseIf idx.Text = "Kilometre" Then
            lab.Text = "km"
        ElseIf idx.Text = "Fathom" Then
            lab.Text = "ftm"
        ElseIf idx.Text = "Mile" Then
            lab.Text = "mi"
        ElseIf idx.Text = "Astronomical Unit" Then
            lab.Text = "au"
        ElseIf idx.Text = "Light Year" Then
            lab.Text = "ly"
        ElseIf idx.Text = "Parsec" Then
            lab.Text = "pc"
        ElseIf idx.Text = "คืบ" Then
            lab.Text = ""
        ElseIf idx.Text = "ศอก" Then
            lab.Text = ""
        ElseIf idx.Text = "วา" Then
            lab.Text = ""
        ElseIf idx.Text = "เส้น" Then
            lab.Text = ""
        ElseIf idx.Text = "โยชน์" Then
            lab.Text = ""
        End If
        cal()
    End Sub
    Private Sub lengthbox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lengthbox1.SelectedIndexChanged
        moreindex(lengthbox1, lengthlab1)
    End Sub
    Private Sub lengthbox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lengthbox2.SelectedIndexChanged
        moreindex(lengthbox2, lengthlab2)
    End Sub
    ''' <summary>
    ''' The form starts on a Metre to Inch pair, set through the combo box text.
    ''' </summary>
    Private Sub DistanceLengthForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lengthbox1.Text = "Metre"
        lengthbox2.Text = "Inch"
    End Sub
    ''' <summary>
    ''' The button converts with the current inputs, the same as Enter in either text box.
    ''' </summary>
    Private Sub calbutt_Click(sender As System.Object, e As System.EventArgs) Handles calbutt.Click
        cal()
    End Sub
    Private Sub lengthtext1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lengthtext1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub
    ''' <summary>
    ''' Enter in the result box also runs cal, which still reads lengthtext1 and overwrites
    ''' lengthtext2, so a value typed here is replaced.
    ''' </summary>
    Private Sub lengthtext2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lengthtext2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub
End Class
