' Stand-in for the VeriFone pin-pad control (COM): only the members the project calls or its designer files set.
' No pin pad is attached here: every request is answered with an error naming the port and
' command it was sent.
Imports System.Xml

Namespace VER1000XLib

    Public Class Ver1000X
        Public Function ProcessRequest(ByVal request As String, ByVal option1 As Short) As String
            Dim port As String = "", command As String = ""
            Try
                Dim doc As New XmlDocument With {.XmlResolver = Nothing}
                doc.LoadXml(request)
                port = doc.SelectSingleNode("//ComPort")?.InnerText
                command = doc.SelectSingleNode("//Command")?.InnerText
            Catch ex As XmlException
            End Try
            Return "<?xml version=""1.0""?>" & vbCrLf & "<ResponseStream><ResponseOrigin>Client</ResponseOrigin>" &
                "<CmdStatus>Error</CmdStatus><TextResponse>" &
                System.Security.SecurityElement.Escape("No pin pad on COM" & port & ": " & command & " not done") &
                "</TextResponse></ResponseStream>"
        End Function
    End Class

End Namespace
