''' <summary>
''' Implements a calculator form that handles addition, subtraction, multiplication, division,
''' powers and roots, all through button click handlers. The digit, 00 and dot handlers add text to
''' the display and to one operand string, chosen by switch: first while it is "on", second once an
''' operator has been picked. The operator handlers store the pending operation in mid and set
''' switch to "off". If an operator is already pending, pressing another one runs equal first, so
''' chained expressions are evaluated strictly left to right. equal reads both strings with Val,
''' shows the result and copies the display back into first, which makes the result the left operand
''' of the next step.
''' </summary>
Public Class Calculator
    ''' <summary>
    ''' Left operand as typed text; after equal it holds the displayed result.
    ''' </summary>
    Dim first As String
    ''' <summary>
    ''' Right operand text, filled only while switch is "off" and emptied by equal.
    ''' </summary>
    Dim second As String
    ''' <summary>
    ''' Pending operation code: "+", "-", "x", "/", "^" or "√"; equal compares mid against these
    ''' exact strings.
    ''' </summary>
    Dim mid As String
    ''' <summary>
    ''' Routes typed digits: "on" sends them to first, "off" to second.
    ''' </summary>
    Dim switch As String

    Private Sub Calculator_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Entry begins with the left operand.
        switch = "on"
    End Sub

    ' number handling

    Private Sub butt9_Click(sender As System.Object, e As System.EventArgs) Handles butt9.Click
        ' The display shows the whole expression, while each operand string holds only its own
        ' digits. The & operator turns the integer into text, so pressing 1 then 9 builds "19",
        ' not 10.
        screen.Text = screen.Text + "9"
        If switch = "on" Then
            first &= 9
        Else
            second &= 9
        End If
    End Sub

    Private Sub butt8_Click(sender As System.Object, e As System.EventArgs) Handles butt8.Click
        screen.Text = screen.Text + "8"
        If switch = "on" Then
            first &= 8
        Else
            second &= 8
        End If
    End Sub

    Private Sub butt7_Click(sender As System.Object, e As System.EventArgs) Handles butt7.Click
        screen.Text = screen.Text + "7"
        If switch = "on" Then
            first &= 7
        Else
            second &= 7
        End If
    End Sub

    Private Sub butt6_Click(sender As System.Object, e As System.EventArgs) Handles butt6.Click
        screen.Text = screen.Text + "6"
        If switch = "on" Then
            first &= 6
        Else
            second &= 6
        End If
    End Sub

    Private Sub butt5_Click(sender As System.Object, e As System.EventArgs) Handles butt5.Click
        screen.Text = screen.Text + "5"
        If switch = "on" Then
            first &= 5
        Else
            second &= 5
        End If
    End Sub

    Private Sub butt4_Click(sender As System.Object, e As System.EventArgs) Handles butt4.Click
        screen.Text = screen.Text + "4"
        If switch = "on" Then
            first &= 4
        Else
            second &= 4
        End If
    End Sub

    Private Sub butt1_Click(sender As System.Object, e As System.EventArgs) Handles butt1.Click
        screen.Text = screen.Text + "1"
        If switch = "on" Then
            first &= 1
        Else
            second &= 1
        End If
    End Sub

    Private Sub butt2_Click(sender As System.Object, e As System.EventArgs) Handles butt2.Click
        screen.Text = screen.Text + "2"
        If switch = "on" Then
            first &= 2
        Else
            second &= 2
        End If
    End Sub

    Private Sub butt3_Click(sender As System.Object, e As System.EventArgs) Handles butt3.Click
        screen.Text = screen.Text + "3"
        If switch = "on" Then
            first &= 3
        Else
            second &= 3
        End If
    End Sub

    Private Sub butt0_Click(sender As System.Object, e As System.EventArgs) Handles butt0.Click
        screen.Text = screen.Text + "0"
        If switch = "on" Then
            first &= 0
        Else
            second &= 0
        End If
    End Sub

    Private Sub but00_Click(sender As System.Object, e As System.EventArgs) Handles but00.Click
        screen.Text = screen.Text + "00"
        If switch = "on" Then
            ' Appends two zeros in one press, so "5" becomes "500".
            first += "00"
        Else
            second += "00"
        End If
    End Sub

    Private Sub buttdot_Click(sender As System.Object, e As System.EventArgs) Handles buttdot.Click
        screen.Text = screen.Text + "."
        If switch = "on" Then
            ' A repeated dot stays in the text; Val later reads only up to the second dot, so
            ' "1.2.3" counts as 1.2.
            first += "."
        Else
            second += "."
        End If
    End Sub

    Private Sub buttclear_Click(sender As System.Object, e As System.EventArgs) Handles buttclear.Click
        screen.Text = ""
        first = ""
        second = ""
        ' Sends digit entry back to the left operand; mid keeps its old code until the next
        ' operator press replaces it.
        switch = "on"
    End Sub

    Private Sub buttplus_Click(sender As System.Object, e As System.EventArgs) Handles buttplus.Click
        Try
            ' An operator pressed before any digit is ignored, because first is still empty.
            If first <> "" Then
                screen.Text = screen.Text + " + "
                ' First operator of a calculation: it only switches digit entry to the right
                ' operand.
                If switch = "on" Then
                    switch = "off"
                Else
                    ' An operation is already pending, so it is evaluated first. With 2 + 3
                    ' entered, pressing + shows 5, stores "5" in first and then appends " + ".
                    equal()
                    screen.Text = screen.Text + " + "
                    mid = "+"
                    switch = "off"
                End If
                mid = "+"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub buttminus_Click(sender As System.Object, e As System.EventArgs) Handles buttminus.Click
        Try
            If first <> "" Then
                screen.Text = screen.Text + " - "
                If switch = "on" Then
                    switch = "off"
                Else
                    equal()
                    screen.Text = screen.Text + " - "
                    mid = "-"
                    switch = "off"
                End If
                mid = "-"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub buttmultiply_Click(sender As System.Object, e As System.EventArgs) Handles buttmultiply.Click
        Try
            If first <> "" Then
                screen.Text = screen.Text + " * "
                If switch = "on" Then
                    switch = "off"
                Else
                    equal()
                    screen.Text = screen.Text + " * "
                    ' Multiplication is stored as "x" to match equal's branch, not the "*" shown
                    ' on screen.
                    mid = "x"
                    switch = "off"
                End If
                mid = "x"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub buttdivide_Click(sender As System.Object, e As System.EventArgs) Handles buttdivide.Click
        Try
            If first <> "" Then
                screen.Text = screen.Text + " / "
                If switch = "on" Then
                    switch = "off"
                Else
                    equal()
                    screen.Text = screen.Text + " / "
                    mid = "/"
                    switch = "off"
                End If
                mid = "/"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub buttequal_Click(sender As System.Object, e As System.EventArgs) Handles buttequal.Click
        Try
            equal()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Evaluates first, then mid, then second, and resets state for the next operand. An empty
    ''' second reads as 0 under Val, so 5 + = shows 5. Exceptions are swallowed, and any changes
    ''' already made stay in place.
    ''' </summary>
    Sub equal()
        Try

            If mid = "+" Then
                ' The Double result is converted to text for the display.
                screen.Text = Val(first) + Val(second)
                first = Val(first) + Val(second)
            ElseIf mid = "-" Then
                screen.Text = Val(first) - Val(second)
                first = Val(first) - Val(second)
            ElseIf mid = "x" Then
                screen.Text = Val(first) * Val(second)
                first = Val(first) * Val(second)
            ElseIf mid = "/" Then
                ' Val returns Double, so dividing by zero gives an infinite or NaN value rather
                ' than an exception.
                screen.Text = Val(first) / Val(second)
                first = Val(first) / Val(second)
            ElseIf mid = "^" Then
                ' 2 ^ 3 shows 8; this branch and the root branch update first only through the
                ' assignment below.
                screen.Text = Math.Pow(Val(first), Val(second))
            ElseIf mid = "√" Then
                ' Raising to the power 1/second takes the second-th root: 27 √ 3 gives 27^(1/3) =
                ' 3.
                screen.Text = Math.Pow(Val(first), 1 / Val(second))
            End If
            second = ""
            ' Later digits go to first again, after the result.
            switch = "on"

            ' Reading the display back makes the shown result the next left operand; when no
            ' operator is pending, first simply gets the typed digits again.
            first = screen.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub buttsq_Click(sender As System.Object, e As System.EventArgs) Handles buttsq.Click
        Try
            If first <> "" Then
                screen.Text = screen.Text + " ^ "
                If switch = "on" Then
                    switch = "off"
                Else
                    equal()
                    screen.Text = screen.Text + " ^ "
                    mid = "^"
                    switch = "off"
                End If
                mid = "^"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub buttroot_Click(sender As System.Object, e As System.EventArgs) Handles buttroot.Click
        Try
            If first <> "" Then
                ' √ uses first as the radicand and the next operand as the root index.
                screen.Text = screen.Text + " √ "
                If switch = "on" Then
                    switch = "off"
                Else
                    equal()
                    screen.Text = screen.Text + " √ "
                    mid = "√"
                    switch = "off"
                End If
                mid = "√"
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
