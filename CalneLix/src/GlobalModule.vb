''' <summary>
''' Mercury Pay settings that the card, gift card and batch screens read by name. They come from
''' the MercuryConfig row that frmMercurySetup saves, read on each use.
''' </summary>
Public Module GlobalModule

    Private Function MercuryConfigValue(ByVal column As String) As String
        Dim dt As DataTable = tallebex.dbConnection.GetMercuryConfig()
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(column)) Then Return String.Empty
        Return dt.Rows(0)(column).ToString.Trim
    End Function

    Public ReadOnly Property Gmerchantnumber As String
        Get
            Return MercuryConfigValue("MerchantID")
        End Get
    End Property

    Public ReadOnly Property Gmerchantnumber2 As String
        Get
            Return MercuryConfigValue("MerchantID2")
        End Get
    End Property

    ''' <summary>
    ''' The payment servers as the DSI client takes them: "server1;server2;...", blanks left out.
    ''' </summary>
    Public ReadOnly Property Gserverlist As String
        Get
            Dim servers As New List(Of String)
            For Each column As String In {"Server1", "Server2", "Server3", "Server4"}
                Dim server As String = MercuryConfigValue(column)
                If server <> String.Empty Then servers.Add(server)
            Next
            Return String.Join(";", servers)
        End Get
    End Property

    ''' <summary>
    ''' Gift (loyalty) transactions go to the same servers.
    ''' </summary>
    Public ReadOnly Property Loyaltyserverlist As String
        Get
            Return Gserverlist
        End Get
    End Property

End Module
