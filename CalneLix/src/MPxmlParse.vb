''' <summary>
''' Holds an XML string whose default indexer returns the text inside the first element with a given
''' tag, or an empty string on empty text, a missing tag or any error.
''' </summary>
Class MPxmlParse
    Private x As String
    Public Property xml() As String
        Get
            xml = x
        End Get
        Set(ByVal Value As String)
            x = Value
        End Set
    End Property
    Default Public ReadOnly Property Item(ByVal tokenname As String) As String
        Get
            Dim i, e As Short
            Dim t As String

            On Error GoTo t2
            If Left(tokenname, 1) = "<" Then
                Err.Raise(vbObjectError + 514, , "tokenname must not contain < or >")
            End If
            t = "<" & tokenname & ">"
            If Len(x) > 0 Then
                i = InStr(x, t)
                If i = 0 Then
                    Return ""
                Else
                    t = "</" & tokenname & ">"
                    e = InStr(i, x, t)
                    ' The closing tag is one character longer than the opening one, so i lands
                    ' just past the opening tag: for "<a>5</a>" i goes from 1 to 4 and Mid returns
                    ' "5".
                    i = i + Len(t) - 1
                    Item = Mid(x, i, e - i)
                End If
            Else
                Return ""
            End If
            Exit Property
t2:
            Return ""
        End Get
    End Property
End Class
