''' <summary>
''' Converts a mass typed in masstext1 from the unit chosen in massbox1 to the unit chosen in
''' massbox2, and writes the result to masstext2. cal picks a factor for the source unit and hands
''' it to massprocess, which divides by the factor of the target unit. Every conversion therefore
''' passes through grams, since Gram has factor 1. Changing either unit list updates that list's
''' abbreviation label through moreindex and then recalculates. The calculate button and Enter in
''' either text box also recalculate, and the trade button swaps both amounts and both units.
''' </summary>
Public Class MassWeightForm
    ''' <summary>
    ''' count is grams per unit of the source unit. The input times count gives grams, and dividing
    ''' by the target's grams-per-unit gives the result. Val reads the leading numeric part of the
    ''' text and gives 0 when there is none, so bad input shows 0 rather than raising an error.
    ''' Example: 1 Tonne to Quarter is 1 * 1000000 / 12700.58636, about 78.74. A target name that
    ''' matches no branch leaves masstext2 unchanged.
    ''' </summary>
    Public Sub massprocess(ByVal count As Double)
        If massbox2.Text = "Atomic mass unit" Then
            masstext2.Text = Val(masstext1.Text) * count / 1.6605402E-24
        ElseIf massbox2.Text = "Milligram" Then
            masstext2.Text = Val(masstext1.Text) * count / 0.001
        ElseIf massbox2.Text = "Gram" Then
            masstext2.Text = Val(masstext1.Text) * count / 1
        ElseIf massbox2.Text = "Kilogram" Then
            masstext2.Text = Val(masstext1.Text) * count / 1000
        ElseIf massbox2.Text = "Dram" Then
            masstext2.Text = Val(masstext1.Text) * count / 1.771845195312
        ElseIf massbox2.Text = "Grain" Then
            masstext2.Text = Val(masstext1.Text) * count / 0.06479891
        ElseIf massbox2.Text = "Newton" Then
            masstext2.Text = Val(masstext1.Text) * count / 101.9716212978
        ElseIf massbox2.Text = "Ounce" Then
            masstext2.Text = Val(masstext1.Text) * count / 28.349523125
        ElseIf massbox2.Text = "Penny" Then
            masstext2.Text = Val(masstext1.Text) * count / 1.55517384
        ElseIf massbox2.Text = "Pound" Then
            masstext2.Text = Val(masstext1.Text) * count / 453.59237
        ElseIf massbox2.Text = "Quarter" Then
            masstext2.Text = Val(masstext1.Text) * count / 12700.58636
        ElseIf massbox2.Text = "Stone" Then
            masstext2.Text = Val(masstext1.Text) * count / 6350.29318
        ElseIf massbox2.Text = "Tonne" Then
            masstext2.Text = Val(masstext1.Text) * count / 1000000
        ElseIf massbox2.Text = "Carat" Then
            masstext2.Text = Val(masstext1.Text) * count / 0.2
        ElseIf massbox2.Text = "Cental" Then
            masstext2.Text = Val(masstext1.Text) * count / 45359.237
        ElseIf massbox2.Text = "Hundredweight" Then
            masstext2.Text = Val(masstext1.Text) * count / 50802.34544
        ElseIf massbox2.Text = "ÊÅÖ§" Then
            masstext2.Text = Val(masstext1.Text) * count / 4
        ElseIf massbox2.Text = "ºÒ·" Then
            masstext2.Text = Val(masstext1.Text) * count / 15
        ElseIf massbox2.Text = "ªÑè§" Then
            masstext2.Text = Val(masstext1.Text) * count / 1000
        ElseIf massbox2.Text = "ËÒº" Then
            masstext2.Text = Val(masstext1.Text) * count / 60
        End If
    End Sub
    ''' <summary>
    ''' Maps the source unit name to its grams-per-unit factor, using the same factors that
    ''' massprocess divides by. A unit added to one chain needs the same entry in the other chain
    ''' and in moreindex. An unmatched source unit does nothing, and any exception raised during the
    ''' conversion is caught and discarded without a message.
    ''' </summary>
    Public Sub cal()
        Try
            If massbox1.Text = "Atomic mass unit" Then
                massprocess(1.6605402E-24)
            ElseIf massbox1.Text = "Milligram" Then
                massprocess(0.001)
            ElseIf massbox1.Text = "Gram" Then
                massprocess(1)
            ElseIf massbox1.Text = "Kilogram" Then
                massprocess(1000)
            ElseIf massbox1.Text = "Dram" Then
                massprocess(1.771845195312)
            ElseIf massbox1.Text = "Grain" Then
                massprocess(0.06479891)
            ElseIf massbox1.Text = "Newton" Then
                massprocess(101.9716212978)
            ElseIf massbox1.Text = "Ounce" Then
                massprocess(28.349523125)
            ElseIf massbox1.Text = "Penny" Then
                massprocess(1.55517384)
            ElseIf massbox1.Text = "Pound" Then
                massprocess(453.59237)
            ElseIf massbox1.Text = "Quarter" Then
                massprocess(12700.58636)
            ElseIf massbox1.Text = "Stone" Then
                massprocess(6350.29318)
            ElseIf massbox1.Text = "Tonne" Then
                massprocess(1000000)
            ElseIf massbox1.Text = "Carat" Then
                massprocess(0.2)
            ElseIf massbox1.Text = "Cental" Then
                massprocess(45359.237)
            ElseIf massbox1.Text = "Hundredweight" Then
                massprocess(50802.34544)
            ElseIf massbox1.Text = "ÊÅÖ§" Then
                massprocess(4)
            ElseIf massbox1.Text = "ºÒ·" Then
                massprocess(15)
            ElseIf massbox1.Text = "ªÑè§" Then
                massprocess(1000)
            ElseIf massbox1.Text = "ËÒº" Then
                massprocess(60)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads all four values before writing any, so no assignment overwrites a value that is still
    ''' to be read. The amounts are written before the units. If a unit change raises
    ''' SelectedIndexChanged, moreindex then recalculates masstext2 from the already swapped
    ''' masstext1.
    ''' </summary>
    Private Sub tradebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.Click
        Dim unit1 As String = massbox1.Text
        Dim unit2 As String = massbox2.Text
        Dim value1 As String = masstext1.Text
        Dim value2 As String = masstext2.Text

        masstext1.Text = value2
        masstext2.Text = value1
        massbox1.Text = unit2
        massbox2.Text = unit1

    End Sub

    ''' <summary>
    ''' Performs the same swap as tradebutt_Click, in response to a double-click.
    ''' </summary>
    Private Sub tradebutt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.DoubleClick
        Dim unit1 As String = massbox1.Text
        Dim unit2 As String = massbox2.Text
        Dim value1 As String = masstext1.Text
        Dim value2 As String = masstext2.Text

        masstext1.Text = value2
        masstext2.Text = value1
        massbox1.Text = unit2
        massbox2.Text = unit1
    End Sub

    Private Sub tradebutt_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.MouseHover
        ' Shows the highlighted icon while the pointer rests on the button; MouseLeave restores
        ' the normal icon.
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub

    Private Sub tradebutt_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub

    ''' <summary>
    ''' Sets lab to the short symbol of the unit named in idx, then recalculates so the result
    ''' follows the new unit. Text that matches no entry leaves lab unchanged, but the recalculation
    ''' still runs.
    ''' </summary>
    Sub moreindex(ByVal idx As ComboBox, ByVal lab As Label)
        If idx.Text = "Atomic mass unit" Then
            lab.Text = "amu"
        ElseIf idx.Text = "Milligram" Then
            lab.Text = "mg"
        ElseIf idx.Text = "Gram" Then
            lab.Text = "g"
        ElseIf idx.Text = "Kilogram" Then
            lab.Text = "kg"
        ElseIf idx.Text = "Dram" Then
            lab.Text = "dr"
        ElseIf idx.Text = "Grain" Then
            lab.Text = "gr"
        ElseIf idx.Text = "Newton" Then
            lab.Text = "N"
        ElseIf idx.Text = "Ounce" Then
            lab.Text = "oz"
        ElseIf idx.Text = "Penny" Then
            lab.Text = "dwt"
        ElseIf idx.Text = "Pound" Then
            lab.Text = "lb"
        ElseIf idx.Text = "Quarter" Then
            lab.Text = "qrt"
        ElseIf idx.Text = "Stone" Then
            lab.Text = "st"
        ElseIf idx.Text = "Tonne" Then
            lab.Text = "t"
        ElseIf idx.Text = "Carat" Then
            lab.Text = "K"
        ElseIf idx.Text = "Cental" Then
            lab.Text = "ct"
        ElseIf idx.Text = "Hundredweight" Then
            lab.Text = "cwt"
        ElseIf idx.Text = "ÊÅÖ§" Then
            ' These four units have no symbol, so the label is cleared rather than left showing
            ' the previous unit's symbol.
            lab.Text = ""
        ElseIf idx.Text = "ºÒ·" Then
            lab.Text = ""
        ElseIf idx.Text = "ªÑè§" Then
            lab.Text = ""
        ElseIf idx.Text = "ËÒº" Then
            lab.Text = ""
        End If
        cal()
    End Sub

    ''' <summary>
    ''' Each unit list drives its own label, and both paths end in cal.
    ''' </summary>
    Private Sub massbox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles massbox1.SelectedIndexChanged
        moreindex(massbox1, masslab1)
    End Sub

    Private Sub massbox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles massbox2.SelectedIndexChanged
        moreindex(massbox2, masslab2)
    End Sub

    Private Sub MassWeightForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starting pair for the two lists. The text must match a name in the branch chains for any
        ' conversion to happen.
        massbox1.Text = "Tonne"
        massbox2.Text = "Quarter"
    End Sub

    Private Sub calbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calbutt.Click
        Call cal()
    End Sub

    Private Sub masstext1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles masstext1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the result box also recalculates from masstext1 and overwrites masstext2, so a
    ''' value typed here is replaced rather than converted back.
    ''' </summary>
    Private Sub masstext2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles masstext2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub
End Class
