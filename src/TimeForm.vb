''' <summary>
''' Converts a number typed into timetext1 from the unit picked in timebox1 to the unit picked in
''' Timebox2, and shows the result in timetext2, while timelab1 and Timelab2 show short
''' abbreviations of the two units. Every recalculation goes through cal, which reads both unit
''' combos and timetext1 on each run and writes only timetext2, so the form's controls are the only
''' shared state. Changing either unit, clicking calbutt, or pressing Enter in either text box
''' recomputes the result. The trade button swaps the values and units and then relies on the combo
''' selection events to recompute, and the hover handlers switch its image.
''' </summary>
Public Class TimeForm

    ''' <summary>
    ''' Runs when the source unit changes: picks the abbreviation for timelab1 from the unit name,
    ''' then recomputes so the output matches the new unit. The names must match the strings cal
    ''' tests exactly, including case; any other text leaves the label unchanged, but cal still
    ''' runs.
    ''' </summary>
    Private Sub timebox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles timebox1.SelectedIndexChanged
        ' The abbreviations are for display only; cal compares the full unit names and never reads
        ' the label text.
        If timebox1.Text = "Second" Then
            timelab1.Text = "sec"
        ElseIf timebox1.Text = "Minute" Then
            timelab1.Text = "min"
        ElseIf timebox1.Text = "Hour" Then
            timelab1.Text = "hr"
        ElseIf timebox1.Text = "Day" Then
            timelab1.Text = "d"
        ElseIf timebox1.Text = "Week" Then
            timelab1.Text = "wk"
        ElseIf timebox1.Text = "Month" Then
            timelab1.Text = "mo"
        ElseIf timebox1.Text = "Year" Then
            timelab1.Text = "yr"
        ElseIf timebox1.Text = "Decade" Then
            timelab1.Text = "D"
        ElseIf timebox1.Text = "Century" Then
            timelab1.Text = "C"
        ElseIf timebox1.Text = "Millennium" Then
            timelab1.Text = "ML"
        End If
        ' Recalculating here reconverts the same typed number under the new source unit, e.g. 120
        ' with target Hour gives 120 / 3600 ≈ 0.0333 from Second but 120 / 60 = 2 after switching
        ' the source to Minute.
        Call cal()
    End Sub

    ''' <summary>
    ''' Mirror of the source-unit handler for the target side: updates Timelab2, then recomputes.
    ''' Its list of names should stay identical to timebox1's handler and to the names cal tests.
    ''' </summary>
    Private Sub Timebox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Timebox2.SelectedIndexChanged
        If Timebox2.Text = "Second" Then
            Timelab2.Text = "sec"
        ElseIf Timebox2.Text = "Minute" Then
            Timelab2.Text = "min"
        ElseIf Timebox2.Text = "Hour" Then
            Timelab2.Text = "hr"
        ElseIf Timebox2.Text = "Day" Then
            Timelab2.Text = "d"
        ElseIf Timebox2.Text = "Week" Then
            Timelab2.Text = "wk"
        ElseIf Timebox2.Text = "Month" Then
            Timelab2.Text = "mo"
        ElseIf Timebox2.Text = "Year" Then
            Timelab2.Text = "yr"
        ElseIf Timebox2.Text = "Decade" Then
            Timelab2.Text = "D"
        ElseIf Timebox2.Text = "Century" Then
            Timelab2.Text = "C"
        ElseIf Timebox2.Text = "Millennium" Then
            Timelab2.Text = "ML"
        End If
        Call cal()
    End Sub

    ''' <summary>
    ''' Sets the starting pair Second to Minute. Setting Text is what the trade handler's comment
    ''' relies on to raise SelectedIndexChanged, so when the names match list items the labels
    ''' become "sec" and "min" and cal runs on the still-empty input, which Val reads as 0, writing
    ''' 0 into timetext2.
    ''' </summary>
    Private Sub TimeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        timebox1.Text = "Second"
        Timebox2.Text = "Minute"
    End Sub

    ''' <summary>
    ''' Converts by direct lookup rather than through a common base unit: the outer chain picks the
    ''' source, the inner chain the target, and each of the 100 pairs has its own factor,
    ''' multiplying when going to a smaller unit and dividing when going to a larger one. The
    ''' factors assume a 30-day month, a 365-day year, and decades, centuries and millennia of 10,
    ''' 100 and 1000 such years. Adding a unit means a new branch in every inner chain, a new outer
    ''' branch with its own inner cases, and the name in both selection handlers.
    ''' </summary>
    Public Sub cal()
        ' Any exception is swallowed with no message, and because the assignment is the last step
        ' of each branch, a failed conversion leaves timetext2 holding its previous text.
        Try
            ' Val parses only the leading numeric part of timetext1 and returns a Double, so "90s"
            ' reads as 90 and empty or non-numeric text reads as 0, giving an output of 0 rather
            ' than an error. Unit text that matches none of the ten names falls through both
            ' chains and leaves timetext2 unchanged.
            If timebox1.Text = "Second" Then
                If Timebox2.Text = "Second" Then
                    ' Same-unit pairs copy the parsed number rather than the raw text, so "007"
                    ' shows as 7 and "abc" as 0.
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Minute" Then
                    ' Seconds to a larger unit divide by that unit's length in seconds: 7200
                    ' seconds to Hour is 7200 / 3600 = 2; the Month divisor 2592000 is 30 × 86400.
                    timetext2.Text = Val(timetext1.Text) / 60
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) / 3600
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) / 86400
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) / 604800
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) / 2592000
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) / 31536000
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 315360000
                ElseIf Timebox2.Text = "Century" Then
                    ' The century and millennium factors are written as Double literals (#);
                    ' 3153600000 = 100 × 31536000 lies above the Integer range.
                    timetext2.Text = Val(timetext1.Text) / 3153600000.0#
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 31536000000.0#
                End If
            ElseIf timebox1.Text = "Minute" Then
                ' Minute row: each factor is the matching seconds factor divided by 60, e.g. Year
                ' is 525600 = 365 × 1440, so 1051200 minutes give 2 years.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 60
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) / 60
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) / 1440
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) / 10080
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) / 43200
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) / 525600
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 5256000
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 52560000
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 525600000
                End If
            ElseIf timebox1.Text = "Hour" Then
                ' Hour row: Day is 24 and Year is 8760 = 365 × 24, so 36 hours to Day gives 1.5.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 3600
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 60
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) / 24
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) / 168
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) / 720
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) / 8760
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 87600
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 876000
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 8760000
                End If
            ElseIf timebox1.Text = "Day" Then
                ' Day row uses 7 per week, 30 per month and 365 per year, so 45 days to Month
                ' gives 1.5.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 86400
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 1440
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 24
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) / 7
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) / 30
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) / 365
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 3650
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 36500
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 365000
                End If
            ElseIf timebox1.Text = "Week" Then
                ' Week row: factors to smaller units are exact multiples of 7 days, e.g. 2 weeks
                ' to Hour is 2 × 168 = 336.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 604800
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 10080
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 168
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) * 7
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Month" Then
                    ' The divisor 4.2857 is 30 / 7 cut to four decimals, so 1 week gives about
                    ' 0.233334 months instead of exactly 7 / 30; results on this path carry that
                    ' rounding.
                    timetext2.Text = Val(timetext1.Text) / 4.2857
                ElseIf Timebox2.Text = "Year" Then
                    ' 52.142857 is 365 / 7 to six decimals, and the decade, century and millennium
                    ' divisors scale it by 10, 100 and 1000; 52 weeks give about 0.99726 years.
                    timetext2.Text = Val(timetext1.Text) / 52.142857
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 521.428571
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 5214.285714
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 52142.857142
                End If
            ElseIf timebox1.Text = "Month" Then
                ' Month row treats a month as 30 days: 2592000 = 30 × 86400 seconds and 720 = 30 ×
                ' 24 hours, while Year is 12 months.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 2592000
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 43200
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 720
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) * 30
                ElseIf Timebox2.Text = "Week" Then
                    ' Inverse of the Week-to-Month divisor: 2 months × 4.2857 = 8.5714 weeks.
                    timetext2.Text = Val(timetext1.Text) * 4.2857
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) / 12
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 120
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 1200
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 12000
                End If
            ElseIf timebox1.Text = "Year" Then
                ' Year row counts 365 days: 31536000 = 365 × 86400 seconds, and 2 years to Month
                ' gives 24.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 31536000
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 525600
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 8760
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) * 365
                ElseIf Timebox2.Text = "Week" Then
                    ' 52.142857 weeks per year is 365 / 7, so 1 year shows 52.142857.
                    timetext2.Text = Val(timetext1.Text) * 52.142857
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) * 12
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) / 10
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 100
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 1000
                End If
            ElseIf timebox1.Text = "Decade" Then
                ' Decade row is the year row times 10, e.g. 3650 days and 120 months; 3 decades to
                ' Century gives 0.3.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 315360000
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 5256000
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 87600
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) * 3650
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) * 521.428571
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) * 120
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) * 10
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) / 10
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 100
                End If
            ElseIf timebox1.Text = "Century" Then
                ' Century row is the year row times 100, e.g. 36500 days and 1200 months.
                If Timebox2.Text = "Second" Then
                    ' 3153600000 is 100 × 31536000 and, like the Millennium factor below, is a
                    ' Double literal; 2 centuries give 6307200000 seconds.
                    timetext2.Text = Val(timetext1.Text) * 3153600000.0#
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 52560000
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 876000
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) * 36500
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) * 5214.285714
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) * 1200
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) * 100
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) * 10
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text)
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text) / 10
                End If
            ElseIf timebox1.Text = "Millennium" Then
                ' Millennium row is the year row times 1000, so 0.5 millennium to Decade gives 50.
                If Timebox2.Text = "Second" Then
                    timetext2.Text = Val(timetext1.Text) * 31536000000.0#
                ElseIf Timebox2.Text = "Minute" Then
                    timetext2.Text = Val(timetext1.Text) * 525600000
                ElseIf Timebox2.Text = "Hour" Then
                    timetext2.Text = Val(timetext1.Text) * 8760000
                ElseIf Timebox2.Text = "Day" Then
                    timetext2.Text = Val(timetext1.Text) * 365000
                ElseIf Timebox2.Text = "Week" Then
                    timetext2.Text = Val(timetext1.Text) * 52142.857142
                ElseIf Timebox2.Text = "Month" Then
                    timetext2.Text = Val(timetext1.Text) * 12000
                ElseIf Timebox2.Text = "Year" Then
                    timetext2.Text = Val(timetext1.Text) * 1000
                ElseIf Timebox2.Text = "Decade" Then
                    timetext2.Text = Val(timetext1.Text) * 100
                ElseIf Timebox2.Text = "Century" Then
                    timetext2.Text = Val(timetext1.Text) * 10
                ElseIf Timebox2.Text = "Millennium" Then
                    timetext2.Text = Val(timetext1.Text)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes from the current input without changing either unit.
    ''' </summary>
    Private Sub calbutt_Click(sender As Object, e As EventArgs) Handles calbutt.Click
        Call cal()
    End Sub

    ''' <summary>
    ''' Enter in the input box recomputes; other keys are left to the text box.
    ''' </summary>
    Private Sub timetext1_KeyDown(sender As Object, e As KeyEventArgs) Handles timetext1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call cal()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the output box also runs cal, which converts from timetext1 again and overwrites
    ''' whatever was typed into timetext2.
    ''' </summary>
    Private Sub timetext2_KeyDown(sender As Object, e As KeyEventArgs) Handles timetext2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call cal()
        End If
    End Sub

    ''' <summary>
    ''' Reverses the conversion direction by trading both values and units. Trace with 120 Second to
    ''' Minute showing 2: the text swap gives timetext1 "2"; setting timebox1 to Minute runs cal as
    ''' Minute to Minute, giving 2; setting Timebox2 to Second runs cal again, giving 2 × 60 = 120,
    ''' so the form ends at 2 Minute to 120 Second.
    ''' </summary>
    Private Sub tradebutt_Click(sender As Object, e As EventArgs) Handles tradebutt.Click
        Dim unit1 As String = timebox1.Text
        Dim unit2 As String = Timebox2.Text
        Dim value1 As String = timetext1.Text
        Dim value2 As String = timetext2.Text
        ' Both values were read into locals first so that each box receives the other's old text
        ' rather than its own.
        timetext1.Text = value2
        timetext2.Text = value1
        ' When unit1 and unit2 differ, this fires cal with both combos set to unit2, which copies
        ' timetext1 into timetext2. Setting Timebox2 next fires cal again and gives the final
        ' result, so the value written to timetext2 above is overwritten. When the units are equal,
        ' no event fires and the plain text swap stands.
        timebox1.Text = unit2
        Timebox2.Text = unit1
    End Sub

    ''' <summary>
    ''' Performs the same swap as a single click, with the same reliance on the selection events to
    ''' recompute.
    ''' </summary>
    Private Sub tradebutt_DoubleClick(sender As Object, e As EventArgs) Handles tradebutt.DoubleClick
        Dim unit1 As String = timebox1.Text
        Dim unit2 As String = Timebox2.Text
        Dim value1 As String = timetext1.Text
        Dim value2 As String = timetext2.Text
        timetext1.Text = value2
        timetext2.Text = value1
        timebox1.Text = unit2
        Timebox2.Text = unit1
    End Sub

    ''' <summary>
    ''' Shows the alternate trade icon while the pointer rests on the button.
    ''' </summary>
    Private Sub tradebutt_MouseHover(sender As Object, e As EventArgs) Handles tradebutt.MouseHover
        tradebutt.Image = My.Resources.TradeIcon_click
    End Sub

    ''' <summary>
    ''' Restores the normal icon, pairing with the hover handler so the button does not keep its
    ''' hover image after the pointer leaves.
    ''' </summary>
    Private Sub tradebutt_MouseLeave(sender As Object, e As EventArgs) Handles tradebutt.MouseLeave
        tradebutt.Image = My.Resources.TradeIcon
    End Sub
End Class
