''' <summary>
''' Converts an amount between byte-based and bit-based data units chosen in two unit lists, reading
''' the source amount from dattext1 and writing the result to dattext2. Every trigger runs cal:
''' changing either unit list, clicking the calculate button, or pressing Enter in either text box.
''' cal maps the source unit to its size in bytes and passes that to dataprocess, which turns the
''' amount into target units. Changing a unit list also updates that side's short label, with a
''' capital B for byte units and a lowercase b for bit units. The trade button swaps both amounts
''' and both units, and the form opens converting Gigabyte to Megabyte.
''' </summary>
Public Class DataForm

    ''' <summary>
    ''' All four texts are read before any is written, because writing first would overwrite a value
    ''' that is still needed. This handler swaps only and calls no recalculation itself.
    ''' </summary>
    Private Sub tradebutt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tradebutt.Click
        Dim unit1 As String = datbox1.Text
        Dim unit2 As String = datbox2.Text
        Dim value1 As String = dattext1.Text
        Dim value2 As String = dattext2.Text

        dattext1.Text = value2
        dattext2.Text = value1
        datbox1.Text = unit2
        datbox2.Text = unit1
    End Sub

    ''' <summary>
    ''' Repeats the click swap for the DoubleClick event.
    ''' </summary>
    Private Sub tradebutt_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles tradebutt.DoubleClick
        Dim unit1 As String = datbox1.Text
        Dim unit2 As String = datbox2.Text
        Dim value1 As String = dattext1.Text
        Dim value2 As String = dattext2.Text

        dattext1.Text = value2
        dattext2.Text = value1
        datbox1.Text = unit2
        datbox2.Text = unit1
    End Sub

    ''' <summary>
    ''' Shows the click-state icon while the pointer rests on the button, and MouseLeave below
    ''' restores the normal icon.
    ''' </summary>
    Private Sub tradebutt_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles tradebutt.MouseHover
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub

    Private Sub tradebutt_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub

    ''' <summary>
    ''' count is the size of one source unit in bytes, so Val(dattext1) * count is the amount in
    ''' bytes. The branch for the target unit divides that by the target's size in bytes; bit units
    ''' multiply by 8 first. For example, 3 Kilobit to Byte is 3 * 128 / 1 = 384. Target text that
    ''' matches no branch leaves dattext2 unchanged.
    ''' </summary>
    Public Sub dataprocess(ByVal count As Double)
        If datbox2.Text = "Exabyte" Then
            ' Val reads only the leading number with a period or the user's decimal mark, so
            ' "12abc" counts as 12 and empty or non-numeric text gives 0.
            dattext2.Text = Val(dattext1.Text) * count / 1152921504606847000
        ElseIf datbox2.Text = "Petabyte" Then
            dattext2.Text = Val(dattext1.Text) * count / 1125899906842624
        ElseIf datbox2.Text = "Terabyte" Then
            dattext2.Text = Val(dattext1.Text) * count / 1099511627776
        ElseIf datbox2.Text = "Gigabyte" Then
            dattext2.Text = Val(dattext1.Text) * count / 1073741824
        ElseIf datbox2.Text = "Megabyte" Then
            dattext2.Text = Val(dattext1.Text) * count / 1048576
        ElseIf datbox2.Text = "Kilobyte" Then
            dattext2.Text = Val(dattext1.Text) * count / 1024
        ElseIf datbox2.Text = "Byte" Then
            dattext2.Text = Val(dattext1.Text) * count / 1
        ElseIf datbox2.Text = "Bit" Then
            ' Bit target: bytes times 8, so 2 Byte gives 2 * 1 * 8 = 16.
            dattext2.Text = Val(dattext1.Text) * count * 8
        ElseIf datbox2.Text = "Kilobit" Then
            ' 1 Megabyte to Kilobit is 1 * 1048576 * 8 / 1024 = 8192.
            dattext2.Text = Val(dattext1.Text) * count * 8 / 1024
        ElseIf datbox2.Text = "Megabit" Then
            dattext2.Text = Val(dattext1.Text) * count * 8 / 1048576
        ElseIf datbox2.Text = "Gigabit" Then
            dattext2.Text = Val(dattext1.Text) * count * 8 / 1073741824
        ElseIf datbox2.Text = "Terabit" Then
            dattext2.Text = Val(dattext1.Text) * count * 8 / 1099511627776
        ElseIf datbox2.Text = "Petabit" Then
            dattext2.Text = Val(dattext1.Text) * count * 8 / 1125899906842624
        ElseIf datbox2.Text = "Exabit" Then
            dattext2.Text = Val(dattext1.Text) * count * 8 / 1152921504606847000
        End If
    End Sub

    ''' <summary>
    ''' Maps the source unit's text to its size in bytes. Byte units are powers of 1024, and each
    ''' bit unit is the matching byte size divided by 8, so Kilobit is 1024 / 8 = 128 and Bit is
    ''' 0.125. Source text that matches no branch means no conversion runs.
    ''' </summary>
    Public Sub cal()
        Try
            If datbox1.Text = "Exabyte" Then
                dataprocess(1152921504606847000)
            ElseIf datbox1.Text = "Petabyte" Then
                dataprocess(1125899906842624)
            ElseIf datbox1.Text = "Terabyte" Then
                dataprocess(1099511627776)
            ElseIf datbox1.Text = "Gigabyte" Then
                dataprocess(1073741824)
            ElseIf datbox1.Text = "Megabyte" Then
                dataprocess(1048576)
            ElseIf datbox1.Text = "Kilobyte" Then
                dataprocess(1024)
            ElseIf datbox1.Text = "Byte" Then
                dataprocess(1)
            ElseIf datbox1.Text = "Bit" Then
                dataprocess(0.125)
            ElseIf datbox1.Text = "Kilobit" Then
                dataprocess(128)
            ElseIf datbox1.Text = "Megabit" Then
                dataprocess(131072)
            ElseIf datbox1.Text = "Gigabit" Then
                dataprocess(134217728)
            ElseIf datbox1.Text = "Terabit" Then
                dataprocess(137438953472)
            ElseIf datbox1.Text = "Petabit" Then
                dataprocess(140737488355328)
            ElseIf datbox1.Text = "Exabit" Then
                dataprocess(144115188075855870)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Labels the source side with the unit's abbreviation, then recomputes so the result follows
    ''' the new unit.
    ''' </summary>
    Private Sub datbox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datbox1.SelectedIndexChanged
        If datbox1.Text = "Exabyte" Then
            datlab1.Text = "EB"
        ElseIf datbox1.Text = "Petabyte" Then
            datlab1.Text = "PB"
        ElseIf datbox1.Text = "Terabyte" Then
            datlab1.Text = "TB"
        ElseIf datbox1.Text = "Gigabyte" Then
            datlab1.Text = "GB"
        ElseIf datbox1.Text = "Megabyte" Then
            datlab1.Text = "MB"
        ElseIf datbox1.Text = "Kilobyte" Then
            datlab1.Text = "KB"
        ElseIf datbox1.Text = "Byte" Then
            datlab1.Text = "B"
        ElseIf datbox1.Text = "Bit" Then
            datlab1.Text = "b"
        ElseIf datbox1.Text = "Kilobit" Then
            datlab1.Text = "Kb"
        ElseIf datbox1.Text = "Megabit" Then
            datlab1.Text = "Mb"
        ElseIf datbox1.Text = "Gigabit" Then
            datlab1.Text = "Gb"
        ElseIf datbox1.Text = "Terabit" Then
            datlab1.Text = "Tb"
        ElseIf datbox1.Text = "Petabit" Then
            datlab1.Text = "Pb"
        ElseIf datbox1.Text = "Exabit" Then
            datlab1.Text = "Eb"
        End If
        cal()
    End Sub

    ''' <summary>
    ''' The exact unit strings compared here must match those in cal and dataprocess, or a unit
    ''' would get a label but no conversion.
    ''' </summary>
    Private Sub datbox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datbox2.SelectedIndexChanged
        If datbox2.Text = "Exabyte" Then
            datlab2.Text = "EB"
        ElseIf datbox2.Text = "Petabyte" Then
            datlab2.Text = "PB"
        ElseIf datbox2.Text = "Terabyte" Then
            datlab2.Text = "TB"
        ElseIf datbox2.Text = "Gigabyte" Then
            datlab2.Text = "GB"
        ElseIf datbox2.Text = "Megabyte" Then
            datlab2.Text = "MB"
        ElseIf datbox2.Text = "Kilobyte" Then
            datlab2.Text = "KB"
        ElseIf datbox2.Text = "Byte" Then
            datlab2.Text = "B"
        ElseIf datbox2.Text = "Bit" Then
            datlab2.Text = "b"
        ElseIf datbox2.Text = "Kilobit" Then
            datlab2.Text = "Kb"
        ElseIf datbox2.Text = "Megabit" Then
            datlab2.Text = "Mb"
        ElseIf datbox2.Text = "Gigabit" Then
            datlab2.Text = "Gb"
        ElseIf datbox2.Text = "Terabit" Then
            datlab2.Text = "Tb"
        ElseIf datbox2.Text = "Petabit" Then
            datlab2.Text = "Pb"
        ElseIf datbox2.Text = "Exabit" Then
            datlab2.Text = "Eb"
        End If
        cal()
    End Sub

    Private Sub calbutt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles calbutt.Click
        cal()
    End Sub

    Private Sub dattext1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dattext1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub

    ''' <summary>
    ''' Enter here still converts from dattext1, replacing whatever was typed into dattext2.
    ''' </summary>
    Private Sub dattext2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dattext2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cal()
        End If
    End Sub

    ''' <summary>
    ''' Default pair: an amount of 1 converts as 1 * 1073741824 / 1048576 = 1024.
    ''' </summary>
    Private Sub DataForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        datbox1.Text = "Gigabyte"
        datbox2.Text = "Megabyte"
    End Sub
End Class
