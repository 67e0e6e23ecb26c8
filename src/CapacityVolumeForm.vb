''' <summary>
''' Converts a volume typed in the first text box from the unit chosen in volbox1 to the unit chosen
''' in volbox2, and writes the result to the second box. Each unit has a factor on one shared scale
''' where Litre is 1, so cal looks up the source unit's factor and volumeprocess divides by the
''' target unit's factor. Changing either unit box updates its abbreviation label and recalculates
''' at once. The Calculate button and the Enter key also recalculate. The swap button exchanges both
''' the units and the two values.
''' </summary>
Public Class CapacityVolumeForm

    Private Sub CapacityVolumeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These are the default units. The abbreviation labels are only set when a unit box raises
        ' its change event.
        volbox1.Text = "Litre" : volbox2.Text = "Cubic Centimetre"
    End Sub

    'volume process
    Public Sub volumeprocess(ByVal count As Double)
        ' If no branch matches the target unit's text, voltext2 keeps its old contents.
        If volbox2.Text = "Cubic Millimetre" Then voltext2.Text = Val(voltext1.Text) * count / (0.000001)
        If volbox2.Text = "Cubic Centimetre" Then voltext2.Text = Val(voltext1.Text) * count / (0.001)
        If volbox2.Text = "Cubic Metre" Then voltext2.Text = Val(voltext1.Text) * count / (1000)
        If volbox2.Text = "Millilitre" Then voltext2.Text = Val(voltext1.Text) * count / (0.001)
        If volbox2.Text = "Litre" Then voltext2.Text = Val(voltext1.Text) * count / (1)
        If volbox2.Text = "Bushel" Then voltext2.Text = Val(voltext1.Text) * count / (35.23907016688)
        If volbox2.Text = "Gallon" Then voltext2.Text = Val(voltext1.Text) * count / (3.785411784)
        If volbox2.Text = "Quart" Then voltext2.Text = Val(voltext1.Text) * count / (0.946352946)
        If volbox2.Text = "Pint" Then voltext2.Text = Val(voltext1.Text) * count / (0.473176473)
        If volbox2.Text = "Barrel (Petroleum)" Then voltext2.Text = Val(voltext1.Text) * count / (158.987294929)
        If volbox2.Text = "Cup" Then voltext2.Text = Val(voltext1.Text) * count / (0.24)
        If volbox2.Text = "Tablespoon" Then voltext2.Text = Val(voltext1.Text) * count / (0.015)
        If volbox2.Text = "Teaspoon" Then voltext2.Text = Val(voltext1.Text) * count / (0.005)
        ' These units sit on the same scale as the metric ones, so converting between them and any
        ' other unit goes through the same multiply-then-divide.
        If volbox2.Text = "ทะนาน" Then voltext2.Text = Val(voltext1.Text) * count / 1.0
        If volbox2.Text = "ถัง" Then voltext2.Text = Val(voltext1.Text) * count / 20.0
        If volbox2.Text = "ปั้น" Then voltext2.Text = Val(voltext1.Text) * count / 1000.0
        If volbox2.Text = "เกวียน" Then voltext2.Text = Val(voltext1.Text) * count / 2000.0
    End Sub

    ''' <summary>
    ''' Exceptions thrown during the lookup or the conversion are caught and ignored, so the output
    ''' box keeps whatever it held. An unrecognised source unit also leaves the output unchanged.
    ''' </summary>
    Public Sub cal()
        Try
            If volbox1.Text = "Cubic Millimetre" Then volumeprocess(0.000001)
            If volbox1.Text = "Cubic Centimetre" Then volumeprocess(0.001)
            If volbox1.Text = "Cubic Metre" Then volumeprocess(1000.0)
            If volbox1.Text = "Millilitre" Then volumeprocess(0.001)
            If volbox1.Text = "Litre" Then volumeprocess(1.0)
            If volbox1.Text = "Bushel" Then volumeprocess(35.23907016688)
            If volbox1.Text = "Gallon" Then volumeprocess(3.785411784)
            If volbox1.Text = "Quart" Then volumeprocess(0.946352946)
            If volbox1.Text = "Pint" Then volumeprocess(0.473176473)
            If volbox1.Text = "Barrel (Petroleum)" Then volumeprocess(158.987294929)
            If volbox1.Text = "Cup" Then volumeprocess(0.24)
            If volbox1.Text = "Tablespoon" Then volumeprocess(0.015)
            If volbox1.Text = "Teaspoon" Then volumeprocess(0.005)
            If volbox1.Text = "ทะนาน" Then volumeprocess(1.0)
            If volbox1.Text = "ถัง" Then volumeprocess(20.0)
            If volbox1.Text = "ปั้น" Then volumeprocess(1000.0)
            If volbox1.Text = "เกวียน" Then volumeprocess(2000.0)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Used by both unit boxes. Units with no abbreviation clear the label, so it does not keep the
    ''' previous unit's text.
    ''' </summary>
    Public Sub moreindex(ByVal idx As ComboBox, ByVal lab As Label)
        If idx.Text = "Cubic Millimetre" Then lab.Text = "mm³"
        If idx.Text = "Cubic Centimetre" Then lab.Text = "cc"
        If idx.Text = "Cubic Metre" Then lab.Text = "m³"
        If idx.Text = "Millilitre" Then lab.Text = "ml"
        If idx.Text = "Litre" Then lab.Text = "l"
        If idx.Text = "Bushel" Then lab.Text = "bu"
        If idx.Text = "Gallon" Then lab.Text = "gal"
        If idx.Text = "Quart" Then lab.Text = "qt"
        If idx.Text = "Pint" Then lab.Text = "pt"
        If idx.Text = "Barrel (Petroleum)" Then lab.Text = "bbl"
        If idx.Text = "Cup" Then lab.Text = ""
        If idx.Text = "Tablespoon" Then lab.Text = ""
        If idx.Text = "Teaspoon" Then lab.Text = ""
        If idx.Text = "ทะนาน" Then lab.Text = ""
        If idx.Text = "ถัง" Then lab.Text = ""
        If idx.Text = "ปั้น" Then lab.Text = ""
        If idx.Text = "เกวียน" Then lab.Text = ""

        ' Recalculates after every unit change, whichever box changed, so the result always
        ' matches both current units.
        cal()
    End Sub

    Private Sub volbox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volbox1.SelectedIndexChanged
        moreindex(volbox1, vollab1)
    End Sub

    Private Sub volbox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volbox2.SelectedIndexChanged
        moreindex(volbox2, vollab2)
    End Sub

    Private Sub calbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calbutt.Click
        cal()
    End Sub

    Private Sub voltext1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles voltext1.KeyDown
        If e.KeyCode = Keys.Enter Then cal()

    End Sub

    ''' <summary>
    ''' Pressing Enter here does not convert backwards. It recomputes voltext2 from voltext1 and
    ''' overwrites what was typed here.
    ''' </summary>
    Private Sub voltext2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles voltext2.KeyDown
        If e.KeyCode = Keys.Enter Then cal()
    End Sub

    Private Sub tradebutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.Click, tradebutt.DoubleClick
        ' All four values are captured before any assignment, because each write below would
        ' otherwise overwrite a value the swap still needs.
        Dim unit1 As String = volbox1.Text, unit2 As String = volbox2.Text, value1 As String = voltext1.Text, value2 As String = voltext2.Text
        voltext1.Text = value2 : voltext2.Text = value1
        ' The values are swapped before the units. So if setting a unit box's text raises its
        ' change event, the recalculation it runs reads the already swapped input.
        volbox1.Text = unit2 : volbox2.Text = unit1
    End Sub

    Private Sub tradebutt_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.MouseHover
        ' The hover image is swapped in here, and the MouseLeave handler restores the normal one.
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub

    Private Sub tradebutt_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub
End Class
