''' <summary>
''' The pages show their results in the user's number format and read their boxes back with Val.
''' This Val stands before Microsoft.VisualBasic's in the whole project: it takes the user's decimal
''' mark as well as "." and then reads the text as Val always has.
''' </summary>
Module NumberText

    Function Val(text As String) As Double
        Return Conversion.Val(Replace(text, Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, "."))
    End Function
End Module
