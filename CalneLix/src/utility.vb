' Provides shared string helpers: tab expansion, conversion between transaction code names and
' MPxmlTransaction.trancodeenum values in both directions, and substitution of a default for
' database nulls. The two code conversions are not exact inverses, so a name turned into a code
' and back can come out different.
Imports System
Imports System.String
Module utility
    ''' <summary>
    ''' s is passed ByRef, so the caller's own string is rewritten as well. Each tab becomes four
    ''' spaces and the length is read again, so "a" tab "b" becomes "a    b".
    ''' </summary>
    Public Function expandtabs(ByRef s As String) As String
        Dim l2 As Short
        Dim i As Short
        i = 1
        l2 = Len(s)
        While i <= l2
            If Mid(s, i, 1) = vbTab Then
                s = Left(s, i - 1) & "    " & Right(s, l2 - i)
                l2 = Len(s)
            End If
            i = i + 1
        End While
        expandtabs = s
    End Function
    Public Function StringToTrancode(ByRef transactionCodestr As String) As MPxmlTransaction.trancodeenum
        ' Matching is case-insensitive because the input is lowered first, and any unmatched name
        ' gives tnotranscode; "loyalty" maps to Tadd and "voice" to tvoiceauth.
        Select Case LCase(transactionCodestr)
            Case "cashout" : Return MPxmlTransaction.trancodeenum.tCashOut
            Case "sale" : Return MPxmlTransaction.trancodeenum.TSale
            Case "reload" : Return MPxmlTransaction.trancodeenum.TReload
            Case "return" : Return MPxmlTransaction.trancodeenum.Treturn
            Case "voidsale" : Return MPxmlTransaction.trancodeenum.tvoid
            Case "preauth" : Return MPxmlTransaction.trancodeenum.tpreauth
            Case "preauthcapture" : Return MPxmlTransaction.trancodeenum.tpreauthcapture
            Case "voice" : Return MPxmlTransaction.trancodeenum.tvoiceauth
            Case "adjust" : Return MPxmlTransaction.trancodeenum.tadjust
            Case "issue" : Return MPxmlTransaction.trancodeenum.tissue
            Case "voidissue" : Return MPxmlTransaction.trancodeenum.tvoidissue
            Case "nonsfsale" : Return MPxmlTransaction.trancodeenum.tnonsfsale
            Case "loyalty" : Return MPxmlTransaction.trancodeenum.Tadd
            Case "balance" : Return MPxmlTransaction.trancodeenum.tbalance
            Case Else : Return MPxmlTransaction.trancodeenum.tnotranscode
        End Select
    End Function
    Public Function TranCodeToString(ByRef trancode As MPxmlTransaction.trancodeenum) As String
        Dim str As String
        Select Case trancode
            Case MPxmlTransaction.trancodeenum.Treturn : str = "Return"
            Case MPxmlTransaction.trancodeenum.TSale : str = "Sale"
            Case MPxmlTransaction.trancodeenum.tvoiceauth : str = "VoiceAuth"
            Case MPxmlTransaction.trancodeenum.tvoid : str = "VoidSale"
            Case MPxmlTransaction.trancodeenum.tpreauth : str = "PreAuth"
            Case MPxmlTransaction.trancodeenum.tpreauthcapture : str = "PreAuthCapture"
            Case MPxmlTransaction.trancodeenum.tadjust : str = "Adjust"
            Case MPxmlTransaction.trancodeenum.tissue : str = "Issue"
            Case MPxmlTransaction.trancodeenum.tvoidissue : str = "VoidIssue"
            Case MPxmlTransaction.trancodeenum.tnonsfsale : str = "NoNSFSale"
            ' Tadd shares the text "Issue" with tissue, so this text converts back to tissue;
            ' likewise "VoiceAuth" is not a name StringToTrancode accepts, and tnotranscode gives
            ' an empty string.
            Case MPxmlTransaction.trancodeenum.Tadd : str = "Issue"
            Case MPxmlTransaction.trancodeenum.tCashOut : str = "CashOut"
            Case MPxmlTransaction.trancodeenum.TReload : str = "Reload"
            Case MPxmlTransaction.trancodeenum.tbalance : str = "Balance"
            Case Else : str = ""
        End Select
        Return str
    End Function
    Public Function vbNZ(ByRef vIn, Optional ByRef vSub = Nothing)
        ' Only DBNull is replaced, by vSub when it is given and otherwise by 0; Nothing and every
        ' other value are returned unchanged.
        If IsDBNull(vIn) Then
            If Not IsNothing(vSub) Then
                vbNZ = vSub
            Else
                vbNZ = 0
            End If
        Else
            vbNZ = vIn
        End If
    End Function
  
End Module
