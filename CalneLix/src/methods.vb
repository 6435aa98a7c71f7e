Class methods
    ''' <summary>
    ''' Calulates two numbers based on a given operator.
    ''' </summary>
    ''' <param name="tb">A TextBox control containing the value to copy to part1.</param>
    ''' <param name="part1">The first number used in the calculation.</param>
    ''' <param name="part2">The second number used in the calculation</param>
    ''' <param name="operator">The operator to use in the calculation.</param>
    Public Shared Sub calculate(ByVal tb As TextBox, ByRef part1 As Double, ByVal part2 As Double, ByVal [operator] As String)
        Select Case [operator]
            Case "+" : part1 += part2
            Case "-" : part1 -= part2
            ' Double division never throws: a zero part2 yields Infinity or NaN.
            Case "/" : part1 /= part2
            Case "X" : part1 *= part2
            ' An empty operator starts a new chain: part1 is read from the TextBox and part2 is
            ' ignored. If the text does not parse, TryParse sets part1 to 0.
            Case "" : Double.TryParse(tb.Text, part1)
        End Select
    End Sub
    ''' <summary>
    ''' Calulates two numbers based on a given operator.
    ''' </summary>
    ''' <param name="tbText">Receives the result of the calculation as text.</param>
    ''' <param name="part1">The first number used in the calculation.</param>
    ''' <param name="part2">The second number used in the calculation</param>
    ''' <param name="operator">The operator to use in the calculation.</param>
    Public Shared Sub calculate(ByRef tbText As String, ByVal part1 As Double, ByVal part2 As Double, ByVal [operator] As String)
        Select Case [operator]
            Case "+" : tbText = (part1 + part2).ToString()
            Case "-" : tbText = (part1 - part2).ToString()
            Case "/" : tbText = (part1 / part2).ToString()
            Case "X" : tbText = (part1 * part2).ToString()
        End Select
    End Sub

    Public Shared Function calculate(ByRef tbText As String, ByVal part1 As Double, ByVal part2 As Double, ByVal [operator] As String, ByVal percentage As Boolean) As Boolean
        Select Case [operator]
            ' Takes part2 as a percentage of part1, e.g. 200 and 10 give 200 + 20 = 220; "-" gives
            ' 180.
            Case "+" : tbText = (part1 + part1 * (part2 / 100)).ToString()
            Case "-" : tbText = (part1 - part1 * (part2 / 100)).ToString()
            Case "/" : tbText = (part1 / (part1 * (part2 / 100))).ToString()
            Case "X", "*" : tbText = (part1 * (part1 * (part2 / 100))).ToString()
        End Select
        ' Returns the percentage flag unchanged.
        Return percentage
    End Function

    ''' <summary>
    ''' Reverses a calculation on part1 based on a given operator.
    ''' </summary>
    ''' <param name="part1">The number the calculation is reversed on.</param>
    ''' <param name="part2">The second number used in the calculation</param>
    ''' <param name="operator">The operator that was used in the calculation.</param>
    Public Shared Sub calculate(ByRef part1 As Double, ByVal part2 As Double, ByVal [operator] As String)
        ' Each case applies the inverse operation; any other operator leaves part1 unchanged.
        Select Case [operator]
            Case "+" : part1 -= part2
            Case "-" : part1 += part2
            Case "/" : part1 *= part2
            Case "X", "*" : part1 /= part2
        End Select
    End Sub
    ''' <summary>
    ''' This takes a string and replaces part of the string and rebuilds it with the replacement.
    ''' </summary>
    Public Shared Sub changeText(ByRef lblText As String, ByVal replacement As String)
        ' TrimEnd strips every trailing operator and space, so "12 + " with "-" becomes "12-".
        lblText = lblText.TrimEnd({"+"c, "-"c, "*"c, "/"c, " "c}) + replacement
    End Sub
End Class
