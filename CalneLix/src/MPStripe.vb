''' <summary>
''' Holds a raw card stripe string and parses it on every read: track2 takes the text between the
''' first ";" and the next "?", and name takes the field between the first two "^" marks.
''' </summary>
Class MPStripe
    Private stripedata As String

    Public Property stripe() As String
        Get
            Return stripedata
        End Get
        Set(ByVal Value As String)
            stripedata = Value
        End Set
    End Property
    Public ReadOnly Property track2() As String
        Get
            Dim i As Short
            Dim e As Short
            On Error GoTo e1
            i = InStr(stripedata, ";")
            ' A missing ";" gives InStr a zero start and a missing "?" gives Mid a negative
            ' length; both jump to e1 and raise one custom error. For ";1234=5?" the result is
            ' "1234=5".
            e = InStr(i, stripedata, "?")

            track2 = Mid(stripedata, i + 1, e - i - 1)
            Exit Property
e1:
            Err.Raise(vbObjectError + 513, , "Problem parsing credit card stripe")
        End Get
    End Property
    Public ReadOnly Property name() As String
        Get
            'extract name from stripedata
            Dim first As String
            Dim last As String
            Dim temp As String
            Dim i As Short
            Dim e As Short
            i = InStr(stripedata, "^")
            first = ""
            last = ""

            If i > 0 Then
                e = InStr(i + 1, stripedata, "^")
                If e > 0 Then
                    temp = Trim(Mid(stripedata, i + 1, e - i - 1))
                    i = InStr(temp, "/")

                    ' The field is stored as last/first, so "DOE/JOHN" becomes "JOHN DOE"; without
                    ' a "/" both parts stay empty and the result is a single space.
                    If i > 0 Then
                        last = Mid(temp, 1, i - 1)
                        first = Mid(temp, i + 1, Len(temp) - i)
                    End If
                    temp = first & " " & last
                Else
                    temp = ""
                End If
            Else
                temp = ""
            End If
            name = temp
        End Get
    End Property
End Class
