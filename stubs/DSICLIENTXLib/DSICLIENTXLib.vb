' Stand-in for the Datacap/Mercury DSIClientX payment control (COM): only the members the project calls or its designer files set.
' No payment processor is reached from here: every transaction is answered with an error
' response built from the request, never an approval.
Imports System.Security.SecurityElement
Imports System.Xml

Namespace DSICLIENTXLib

    Public Class DSICLientX
        Private _servers As String = ""
        Private _timeout As Short

        Public Sub SetConnectTimeout(ByVal seconds As Short)
            _timeout = seconds
        End Sub

        ' Keeps the server list and answers with the number of servers it holds.
        Public Function ServerIPConfig(ByVal serverList As String, ByVal option1 As Short) As String
            _servers = serverList
            Dim count As Integer = serverList.Split(New Char() {";"c, ","c}, StringSplitOptions.RemoveEmptyEntries).Length
            Return Response("Success", count.ToString(), "")
        End Function

        Public Function ProcessTransaction(ByVal request As String, ByVal option1 As Short, ByVal password As String, ByVal userTrace As String) As String
            Dim doc As New XmlDocument With {.XmlResolver = Nothing}
            Dim echo As String = ""
            Dim tranCode As String = ""
            Try
                doc.LoadXml(request)
                For Each name As String In {"MerchantID", "TranCode", "InvoiceNo", "RefNo"}
                    Dim node As XmlNode = doc.SelectSingleNode("//" & name)
                    If node IsNot Nothing Then echo &= "<" & name & ">" & Escape(node.InnerText) & "</" & name & ">"
                Next
                tranCode = doc.SelectSingleNode("//TranCode")?.InnerText
            Catch ex As XmlException
                Return Response("Error", "Request is not valid XML: " & ex.Message, "")
            End Try
            Return Response("Error", "No payment processor reachable (" & If(_servers = "", "no servers set", _servers) &
                            "): " & tranCode & " not processed", echo)
        End Function

        Private Shared Function Response(ByVal status As String, ByVal text As String, ByVal tran As String) As String
            Return "<?xml version=""1.0""?>" & vbCrLf & "<RStream><CmdResponse>" &
                "<ResponseOrigin>Client</ResponseOrigin>" &
                "<DSIXReturnCode>" & If(status = "Success", "000000", "000001") & "</DSIXReturnCode>" &
                "<CmdStatus>" & status & "</CmdStatus>" &
                "<TextResponse>" & Escape(text) & "</TextResponse>" &
                "</CmdResponse>" & If(tran = "", "", "<TranResponse>" & tran & "</TranResponse>") & "</RStream>"
        End Function
    End Class

End Namespace
