' Holds the fields of one card payment and turns them into request XML strings that are handed to
' DSIx.ProcessTransaction, whose returned string is kept in tresponse. Callers set the properties
' and then call ProcessTransaction, which builds the request through getxml; receiptstring can
' then be read, and it parses that stored response. For debit and EBT, getxml itself asks a PIN
' pad for the PIN block and key, through Ver1000x or PinPAD depending on a setting, so building
' the request can wait on the device. GetSignature reads a signature from PinPAD and passes it
' through DecodeSignature, ConvertToSignature and DrawSignatureImage, which share SigFile and
' decodedSig and end by handing a bitmap to the tender and signature forms. Batch summary, clear
' and close requests are built separately from the merchant and terminal fields.
Imports System
Imports DSICLIENTXLib
Imports VER1000XLib
Imports INGENICORBAXLib
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Net.Sockets
Imports System.Xml
''' <summary>
''' One instance holds the state of one transaction at a time. Every property writes straight into a
''' private field that getxml and receiptstring read later, so clear has to be called between uses;
''' otherwise values from the last sale leak into the next request.
''' </summary>
Public Class MPxmlTransaction
    ''' <summary>
    ''' tender and sigform both receive the finished signature image in DrawSignatureImage, and
    ''' creditcardform receives the swipe and PIN results from DoTransaction. They must be assigned
    ''' before those methods run.
    ''' </summary>
    Public tender As tallebex.frmTender
    Public sigform As frmSignature
    Public creditcardform As frmCreditCardMercury
    Dim successlist As String
    ''' <summary>
    ''' The DB fields are filled only as a side effect of reading receiptstring, so they stay empty
    ''' until a receipt has been built.
    ''' </summary>
    Public DBtoperator As String
    Public DBrefno As String
    Public DBtmerchant As String
    Public DBType As String
    Public DBapproval As String
    Public DBttranscode As String
    Public DBtamount As String
    Public DBCardHolderName As String
    ''' <summary>
    ''' Each instance creates its own three controls. DSIx carries host transactions, batch commands
    ''' and the server setup in Item. Ver1000x serves the Init, GetPin and ResetPinPad path in
    ''' IntializeDebitCardPidPad. PinPAD serves every i6550 command.
    ''' </summary>
    Public DSIx As New DSICLIENTXLib.DSICLientX
    Public Ver1000x As New VER1000XLib.Ver1000X
    Public PinPAD As New INGENICORBAXLib.IngenicoRBAX
    ''' <summary>
    ''' Set to True only when the user declines to retry in GetSignature. Nothing in this class sets
    ''' it back to False, so a caller reusing the instance has to reset it.
    ''' </summary>
    Public SignatureCanceled As Boolean = False
    ''' <summary>
    ''' The tno... members are sentinels. clear sets them, and getxml raises an error while any of
    ''' them is still in place, so every transaction must set trantype, trancode and swipetype
    ''' explicitly.
    ''' </summary>
    Enum trantypeenum
        tcredit
        tdebit
        tEBT
        tprepaid
        tnotrantype
    End Enum
    ''' <summary>
    ''' DBttranscode stores this enum through an implicit conversion to String, which in Visual
    ''' Basic yields the member's numeric value. Reordering the members would change what gets
    ''' stored.
    ''' </summary>
    Enum trancodeenum
        TSale
        Treturn
        tvoid
        tvoiceauth
        tpreauth
        tpreauthcapture
        tadjust
        tissue
        tCashOut
        tvoidissue
        tnonsfsale
        tnotranscode
        tbalance
        tvoucher
        Tadd
        TReload
    End Enum
    Enum swipetypeenum
        swiped
        notswiped
        tnoswipetype
    End Enum
    ''' <summary>
    ''' A zero in tauthorize, tgratuity, tCashBack or tTax leaves that element out of the Amount
    ''' block in getxml, while tamount is always written as Purchase.
    ''' </summary>
    Private tamount As Decimal
    Private tauthorize As Decimal
    Private tgratuity As Decimal
    Private taccount As String
    Private texpiration As String
    Private toriginaldate As String
    Private toriginaltime As String
    Private ttrantype As trantypeenum
    Private ttrancode As trancodeenum
    Private tswipetype As swipetypeenum
    Private tmerchant As String
    Private toperator As String
    Private tterminalid As String
    Private tinvoice As String
    Private trefno As String
    Private ttrack2 As String
    Private tduplicate As Boolean
    Private tavs As Boolean
    Private taddress As String
    Private tzip As String
    Private tmemo As String
    ''' <summary>
    ''' tpin and tpinkey are public and are also exposed through the pin and pinkey properties. The
    ''' PIN pad routines overwrite them directly, and getxml reads them after those routines run.
    ''' </summary>
    Public tpin As String
    Public tpinkey As String 'dukpt only
    Private tresponse As String
    Private tname As String
    Private tauthcode As String
    Private tacqrefdata As String
    Private tTax As Decimal
    Private tcustomercode As String
    Private tterminalname As String
    Private tshiftid As String
    Private tsignature As String
    Private tcvv As String
    ''' <summary>
    ''' When tipPort is non-empty it becomes the IpPort element at the top of the transaction
    ''' request; clear empties it.
    ''' </summary>
    Public tipPort As String

    Private tcardtype As String
    Private tbatchno As String
    Private tbatchitemcount As String
    Private tnetbatchtotal As String
    Public temail As String
    Private gname As String
    Private tvoucherNo As String


    Private tCashBack As Decimal
    ''' <summary>
    ''' The port is read from settings once, when the instance is created, so a settings change only
    ''' takes effect for new instances.
    ''' </summary>
    Public comport As String = My.Settings.MercuryPayPinComport
    ''' <summary>
    ''' SigFile holds the raw signature text from the pad's GetSignature reply; DecodeSignature
    ''' reads it.
    ''' </summary>
    Public SigFile As String
    ''' <summary>
    ''' decodedSig passes the decoded signature text from DecodeSignature to ConvertToSignature. If
    ''' DecodeSignature finds no parts, the earlier value is kept and decoded again.
    ''' </summary>
    Private decodedSig As String = String.Empty
    Public newImage As Image
    ''' <summary>
    ''' transType is set by getpini6550 only for debit or EBT. For any other type it keeps whatever
    ''' an earlier call left in it.
    ''' </summary>
    Dim transType As String
    Property voucherno() As String
        Get
            Return tvoucherNo
        End Get
        Set(ByVal Value As String)
            tvoucherNo = Value
        End Set
    End Property
    Property emailaddr() As String
        Get
            Return temail
        End Get
        Set(ByVal Value As String)
            temail = Value
        End Set
    End Property
    Property giftname() As String
        Get
            Return gname
        End Get
        Set(ByVal Value As String)
            gname = Value
        End Set
    End Property
    Property ipport() As String
        Get
            Return tipPort
        End Get
        Set(ByVal Value As String)
            tipPort = Value
        End Set
    End Property
    Property cardtype() As String
        Get
            Return tcardtype
        End Get
        Set(ByVal Value As String)
            tcardtype = Value
        End Set
    End Property
    Property authcode() As String
        Get
            Return tauthcode
        End Get
        Set(ByVal Value As String)
            tauthcode = Value
        End Set
    End Property
    Property acqrefdata() As String
        Get
            Return tacqrefdata
        End Get
        Set(ByVal Value As String)
            tacqrefdata = Value
        End Set
    End Property
    Property name() As String
        Get
            Return tname
        End Get
        Set(ByVal Value As String)
            tname = Value
        End Set
    End Property
    Property response() As String
        Get
            Return tresponse
        End Get
        Set(ByVal Value As String)
            tresponse = Value
        End Set
    End Property
    Property terminalid() As String
        Get
            Return tterminalid
        End Get
        Set(ByVal Value As String)
            tterminalid = Value
        End Set
    End Property
    Property amount() As Decimal
        Get
            Return tamount
        End Get
        Set(ByVal Value As Decimal)
            tamount = Value
        End Set
    End Property
    Property CashBack() As Decimal
        Get
            Return tCashBack
        End Get
        Set(ByVal Value As Decimal)
            tCashBack = Value
        End Set
    End Property
    Property Tax() As Decimal
        Get
            Return tTax
        End Get
        Set(ByVal Value As Decimal)
            tTax = Value
        End Set
    End Property
    Property customercode() As String
        Get
            Return tcustomercode
        End Get
        Set(ByVal Value As String)
            tcustomercode = Value
        End Set
    End Property
    Property terminalname() As String
        Get
            Return tterminalname
        End Get
        Set(ByVal Value As String)
            tterminalname = Value
        End Set
    End Property
    Property shiftid() As String
        Get
            Return tshiftid
        End Get
        Set(ByVal Value As String)
            tshiftid = Value
        End Set
    End Property
    Property signature() As String
        Get
            Return tsignature
        End Get
        Set(ByVal Value As String)
            tsignature = Value
        End Set
    End Property
    Property authorize() As Decimal
        Get
            Return tauthorize
        End Get
        Set(ByVal Value As Decimal)
            tauthorize = Value
        End Set
    End Property
    Property gratuity() As Decimal
        Get
            Return tgratuity
        End Get
        Set(ByVal Value As Decimal)
            tgratuity = Value
        End Set
    End Property
    Property account() As String
        Get
            Return taccount
        End Get
        Set(ByVal Value As String)
            taccount = Value
        End Set
    End Property
    Property expiration() As String
        Get
            Return texpiration
        End Get
        Set(ByVal Value As String)
            texpiration = Value
        End Set
    End Property
    Property originaldate() As String
        Get
            Return toriginaldate
        End Get
        Set(ByVal Value As String)
            toriginaldate = Value
        End Set
    End Property
    Property originaltime() As String
        Get
            Return toriginaltime
        End Get
        Set(ByVal Value As String)
            toriginaltime = Value
        End Set
    End Property
    Property trantype() As trantypeenum
        Get
            Return ttrantype
        End Get
        Set(ByVal Value As trantypeenum)
            ttrantype = Value
        End Set
    End Property
    Property trancode() As trancodeenum
        Get
            Return ttrancode
        End Get
        Set(ByVal Value As trancodeenum)
            ttrancode = Value
        End Set
    End Property
    Property swipetype() As swipetypeenum
        Get
            Return tswipetype
        End Get
        Set(ByVal Value As swipetypeenum)
            tswipetype = Value
        End Set
    End Property
    Property merchant() As String
        Get
            Return tmerchant
        End Get
        Set(ByVal Value As String)
            tmerchant = Value
        End Set
    End Property
    Property Operator_Renamed() As String
        Get
            Return toperator
        End Get
        Set(ByVal Value As String)
            toperator = Value
        End Set
    End Property
    Property Invoice() As String
        Get
            Return tinvoice
        End Get
        Set(ByVal Value As String)
            tinvoice = Value
        End Set
    End Property
    Property refno() As String
        Get
            Return trefno
        End Get
        Set(ByVal Value As String)
            trefno = Value
        End Set
    End Property
    Property track2() As String
        Get
            Return ttrack2
        End Get
        Set(ByVal Value As String)
            ttrack2 = Value
        End Set
    End Property
    Property duplicate() As Boolean
        Get
            Return tduplicate
        End Get
        Set(ByVal Value As Boolean)
            tduplicate = Value
        End Set
    End Property
    Property avs() As Boolean
        Get
            Return tavs
        End Get
        Set(ByVal Value As Boolean)
            tavs = Value
        End Set
    End Property
    Property address() As String
        Get
            Return taddress
        End Get
        Set(ByVal Value As String)
            taddress = Value
        End Set
    End Property
    Property cvv() As String
        Get
            Return tcvv
        End Get
        Set(ByVal Value As String)
            tcvv = Value
        End Set
    End Property
    Property zip() As String
        Get
            Return tzip
        End Get
        Set(ByVal Value As String)
            tzip = Value
        End Set
    End Property
    Property pin() As String
        Get
            Return tpin
        End Get
        Set(ByVal Value As String)
            tpin = Value
        End Set
    End Property
    Property pinkey() As String
        Get
            Return tpinkey
        End Get
        Set(ByVal Value As String)
            tpinkey = Value
        End Set
    End Property
    Property batchno() As String
        Get
            Return tbatchno
        End Get
        Set(ByVal Value As String)
            tbatchno = Value
        End Set
    End Property
    Property batchitemcount() As String
        Get
            Return tbatchitemcount
        End Get
        Set(ByVal Value As String)
            tbatchitemcount = Value
        End Set
    End Property
    Property netbatchtotal() As String
        Get
            Return tnetbatchtotal
        End Get
        Set(ByVal Value As String)
            tnetbatchtotal = Value
        End Set
    End Property
    ''' <summary>
    ''' Sets a five-second connect timeout, sends serverlist to ServerIPConfig and keeps the raw
    ''' reply in response. When the parsed CmdStatus is Success, the TextResponse text is implicitly
    ''' converted to the Short result, so it has to be numeric text within Short range. Any other
    ''' status returns 0.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal serverlist As String) As Short
        Get
            Dim xmlResponse As MPxmlParse
            xmlResponse = New MPxmlParse
            DSIx.SetConnectTimeout(5)
            response = DSIx.ServerIPConfig(serverlist, 1)
            xmlResponse.xml = response
            If xmlResponse("CmdStatus") = "Success" Then
                Dim transactionAmount As String = xmlResponse("TextResponse")
                Item = transactionAmount
            Else
                Item = 0
            End If
        End Get
    End Property
    ''' <summary>
    ''' Builds the transaction request by string concatenation in a fixed element order. Reading it
    ''' has side effects: it can set tauthcode to "na" and, for debit or EBT with no PIN yet, drive
    ''' a PIN pad that fills tpin and tpinkey. It raises through Err.Raise when required data is
    ''' missing.
    ''' </summary>
    ReadOnly Property getxml() As String
        Get
            Dim xml As String
            Dim strTrancode As String
            ' Each element is followed by CR LF. The elements inside Account, Amount, AVS and PIN
            ' are written on one line.
            xml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
            xml = xml & "<TStream><Transaction>" & Chr(13) & Chr(10)

            If Len(tipPort) > 0 Then
                xml = xml & "<IpPort>" & tipPort & "</IpPort>" & Chr(13) & Chr(10)
            End If
            ' These checks come after the header and IpPort have been started but before any field
            ' is used. The first missing item raises and the partial string is discarded, so the
            ' order decides which error the caller sees.
            If Len(tmerchant) <= 0 Then
                Err.Raise(vbObjectError + 1, , "no merchant number specified")
            ElseIf ttrantype = trantypeenum.tnotrantype Then
                Err.Raise(vbObjectError + 1, , "invalid transaction type")
            ElseIf ttrancode = trancodeenum.tnotranscode Then
                Err.Raise(vbObjectError + 1, , "invalid transaction code")
            ElseIf tswipetype = swipetypeenum.tnoswipetype Then
                Err.Raise(vbObjectError + 1, , "invalid swipe type")
            End If

            xml = xml & "<MerchantID>" & tmerchant & "</MerchantID>" & Chr(13) & Chr(10)

            ' OperatorID is always emitted, and is empty when no operator is set, whereas
            ' TerminalID is left out entirely when blank.
            xml = xml & "<OperatorID>"
            If Len(toperator) > 0 Then
                xml = xml & toperator
            Else
                xml = xml & ""
            End If
            xml = xml & "</OperatorID>" & Chr(13) & Chr(10)

            If Len(tterminalid) > 0 Then
                xml = xml & "<TerminalID>"
                If Len(tterminalid) > 0 Then
                    xml = xml & tterminalid
                Else
                    xml = xml & ""
                End If
                xml = xml & "</TerminalID>" & Chr(13) & Chr(10)
            End If

            ' No TranType element is written for a value outside these four, but the sentinel has
            ' already been rejected above.
            If ttrantype = trantypeenum.tcredit Then
                xml = xml & "<TranType>Credit</TranType>" & Chr(13) & Chr(10)
            ElseIf ttrantype = trantypeenum.tdebit Then
                xml = xml & "<TranType>Debit</TranType>" & Chr(13) & Chr(10)
            ElseIf ttrantype = trantypeenum.tEBT Then
                xml = xml & "<TranType>EBT</TranType>" & Chr(13) & Chr(10)
            ElseIf ttrantype = trantypeenum.tprepaid Then
                xml = xml & "<TranType>PrePaid</TranType>" & Chr(13) & Chr(10)
            End If

            If Len(tcardtype) > 0 Then
                xml = xml & "<CardType>" & tcardtype & "</CardType>" & Chr(13) & Chr(10)
            End If
            ' The trancode text comes from utility.TranCodeToString; receiptstring uses the same
            ' call for its Type line.
            strTrancode = utility.TranCodeToString(ttrancode)
            xml = xml & "<TranCode>" & strTrancode & "</TranCode>" & Chr(13) & Chr(10)

            ' The Duplicate element is written only when duplicate is True, as Override.
            If tduplicate = True Then
                xml = xml & "<Duplicate>Override</Duplicate>" & Chr(13) & Chr(10)
            End If

            ' InvoiceNo is always emitted, and is empty when no invoice is set.
            xml = xml & "<InvoiceNo>"
            If Len(tinvoice) > 0 Then
                xml = xml & tinvoice
            Else
                xml = xml & tinvoice
            End If
            xml = xml & "</InvoiceNo>" & Chr(13) & Chr(10)

            ' For PreAuth, Sale and Issue the invoice is always used as RefNo. Other codes use
            ' trefno when set and fall back to the invoice. For example, a Return with invoice
            ' 1001 and refno 57 sends RefNo 57, while a Sale with the same values sends RefNo
            ' 1001.
            xml = xml & "<RefNo>"
            If ttrancode = trancodeenum.tpreauth Or ttrancode = trancodeenum.TSale Or ttrancode = trancodeenum.tissue Then
                If Len(tinvoice) > 0 Then
                    xml = xml & tinvoice
                Else
                    xml = xml & tinvoice ' tin invoice
                End If
            ElseIf Len(trefno) > 0 Then
                xml = xml & trefno
            Else
                xml = xml & tinvoice
            End If
            xml = xml & "</RefNo>" & Chr(13) & Chr(10)

            ' The Memo element always carries the same fixed literal, whatever the transaction.
            xml = xml & "<Memo>"
            If Len("QualaTiaPOS v2.0") > 0 Then
                xml = xml & "QualaTiaPOS v2.0"
            End If
            xml = xml & "</Memo>" & Chr(13) & Chr(10)

            ' A keyed card must have an account number; a swiped card must have track2. Each
            ' raises when its required value is empty, so the swipetype has to match the data
            ' actually supplied.
            If tswipetype = swipetypeenum.notswiped Then
                If Len(taccount) = 0 Then
                    Err.Raise(vbObjectError + 1, , "invalid account number")
                End If
                xml = xml & "<Account><AcctNo>" & taccount & "</AcctNo>"
                ' When a voucher number is set, ExpDate is left out of a keyed Account block.
                If Len(tvoucherNo) < 1 Then
                    xml = xml & "<ExpDate>" & texpiration & "</ExpDate>"
                End If
                xml = xml & "</Account>" & Chr(13) & Chr(10)
            Else
                If Len(ttrack2) = 0 Then
                    Err.Raise(vbObjectError + 1, , "invalid track2")
                End If

                xml = xml & "<Account>"
                xml = xml & "<Track2>" & ttrack2 & "</Track2>"
                If Len(tname) > 0 Then
                    xml = xml & "<Name>" & tname & "</Name>"
                End If
                xml = xml & "</Account>" & Chr(13) & Chr(10)
            End If


            ' Purchase uses the Decimal's default text, while the optional amounts use "#.00".
            ' That pattern drops a leading zero, so a tip of 0.5 is sent as ".50" and a tax of
            ' 12.5 as "12.50".
            xml = xml & "<Amount>"
            xml = xml & "<Purchase>" & tamount & "</Purchase>"
            If tCashBack > 0 Then
                xml = xml & "<CashBack>" & tCashBack.ToString("#.00") & "</CashBack>"
            End If
            If tTax > 0 Then
                xml = xml & "<Tax>" & tTax.ToString("#.00") & "</Tax>"
            End If
            If tgratuity > 0 Then
                xml = xml & "<Gratuity>" & tgratuity.ToString("#.00") & "</Gratuity>"
            End If
            If tauthorize > 0 Then
                xml = xml & "<Authorize>" & tauthorize.ToString("#.00") & "</Authorize>"
            End If
            xml = xml & "</Amount>" & Chr(13) & Chr(10)

            ' The presence of an email or gift name only switches this block on. Its contents are
            ' constants and do not include either value.
            If Len(temail) > 0 Or Len(gname) > 0 Then
                xml = xml & "<DemographicInfo>"
                xml = xml & "<Points>1</Points>"
                xml = xml & "<Units>1</Units>"
                xml = xml & "<Price>1.00</Price>"
                xml = xml & "<PromoID>1</PromoID>"
                xml = xml & "<Desc>1</Desc>"
                xml = xml & "</DemographicInfo>" & Chr(13) & Chr(10)
            End If

            ' Original date and time are written only when set, for codes that refer back to an
            ' earlier transaction.
            If Len(toriginaldate) > 0 Then
                xml = xml & "<OriginalDate>" & toriginaldate & "</OriginalDate>"
            End If
            If Len(toriginaltime) > 0 Then
                xml = xml & "<OriginalTime>" & toriginaltime & "</OriginalTime>"
            End If

            If Len(tterminalname) > 0 Then
                xml = xml & "<TerminalName>" & tterminalname & "</TerminalName>" & Chr(13) & Chr(10)
            End If

            If Len(tshiftid) > 0 Then
                xml = xml & "<ShiftID>" & tshiftid & "</ShiftID>"
            End If

            If Len(tsignature) > 0 Then
                xml = xml & "<Signature>" & tsignature & "</Signature>"
            End If
            ' An empty auth code is replaced with "na" in the field itself, so the value persists
            ' after getxml returns. It is only sent as AuthCode for voice authorisations.
            If Len(tauthcode) = 0 Then
                tauthcode = "na"
            End If
            xml = xml & "<TranInfo>" & Chr(13) & Chr(10)
            If Len(tcustomercode) > 0 Then
                xml = xml & "<CustomerCode>" & tcustomercode & "</CustomerCode>" & Chr(13) & Chr(10)
            End If
            If ttrancode = trancodeenum.tvoiceauth Then
                xml = xml & "<AuthCode>" & tauthcode & "</AuthCode>" & Chr(13) & Chr(10)
            End If
            If Len(tacqrefdata) > 0 Then
                xml = xml & "<AcqRefData>" & tacqrefdata & "</AcqRefData>" & Chr(13) & Chr(10)
            End If
            If Len(tvoucherNo) > 0 Then
                xml = xml & "<VoucherNo>" & tvoucherNo & "</VoucherNo>" & Chr(13) & Chr(10)
            End If
            xml = xml & "</TranInfo>" & Chr(13) & Chr(10)

            ' Only debit and EBT with no PIN yet trigger the pad. The setting picks getpini6550 on
            ' the i6550 or IntializeDebitCardPidPad on the other device, and both fill tpin and
            ' tpinkey on success.
            If tpin = String.Empty Then
                If ttrantype = trantypeenum.tdebit Or ttrantype = trantypeenum.tEBT Then
                    If My.Settings.MercurySetupUseI6550 = True Then
                        getpini6550()
                    Else
                        IntializeDebitCardPidPad()
                    End If
                End If
            End If
            ' And binds tighter than Or, so this reads as debit, or EBT that is not a voucher.
            ' Such requests raise if either PIN value is still empty after the pad step.
            If ttrantype = trantypeenum.tdebit Or ttrantype = trantypeenum.tEBT And Not ttrancode = trancodeenum.tvoucher Then
                If Len(tpin) = 0 Or Len(tpinkey) = 0 Then
                    Err.Raise(vbObjectError + 1, , "invalid pin info")
                End If
                xml = xml & "<PIN><PINBlock>" & tpin & "</PINBlock><DervdKey>" & tpinkey & "</DervdKey></PIN>" & Chr(13) & Chr(10)
            End If

            ' AVS is sent only for keyed credit with avs set and a non-empty zip. The address may
            ' be empty.
            If ttrantype = trantypeenum.tcredit And tswipetype = swipetypeenum.notswiped Then
                If tavs Then
                    If Len(tzip) > 0 Then
                        xml = xml & "<AVS><Address>" & taddress & "</Address><Zip>" & tzip & "</Zip></AVS>" & Chr(13) & Chr(10)
                    End If
                End If
            End If
            ' The CVV is trimmed of surrounding spaces before it is written.
            If Len(tcvv) > 0 Then
                xml = xml & "<CVVData>" & Trim(tcvv) & "</CVVData>"
            End If
            xml = xml & "</Transaction></TStream>"
            getxml = xml
        End Get
    End Property

    ''' <summary>
    ''' Formats a plain-text receipt from the fields and from the AuthCode, RefNo and CardType that
    ''' MPxmlParse reads out of tresponse, so ProcessTransaction must have run first. As a side
    ''' effect it copies the key values into the public DB fields.
    ''' </summary>
    ReadOnly Property receiptstring(ByVal fullaccount As Boolean) As String
        Get
            Dim tmpaccount As String
            Dim tmpexpdate As String
            Dim tmpname As String
            If tswipetype = swipetypeenum.notswiped Then
                tmpaccount = taccount
                tmpexpdate = texpiration
                tmpname = ""
            Else
                Dim mychar As Short
                ' A swiped card's account is the track2 text before the first "=" and its expiry
                ' is the four characters after it. For example, "4111=2512101" gives account
                ' "4111" and expiry "2512".
                mychar = InStr(1, ttrack2, "=")
                tmpaccount = Left(ttrack2, mychar - 1)
                tmpexpdate = Mid(ttrack2, mychar + 1, 4)
                tmpname = tname
            End If
            Dim tmppar As MPxmlParse = New MPxmlParse
            Dim tmpauth As String
            Dim tmpRefNo As String
            Dim tmpString As String
            Dim tmpString2 As String
            Dim tmpexp As String
            tmppar.xml = tresponse
            tmpauth = tmppar("AuthCode")
            tmpRefNo = tmppar("RefNo")

            tmpexp = tmppar("ExpDate")

            ' The header and address lines are fixed literals, and the date is printed in the
            ' current culture's format.
            tmpString = "Mercury Payment Systems, LLC" & Chr(13) & Chr(10)
            tmpString = tmpString & "10 Burnett Ct. Suite #300" & Chr(13) & Chr(10)
            tmpString = tmpString & "Durango, CO  81301" & Chr(13) & Chr(10)
            tmpString = tmpString & "970-247-5557" & Chr(13) & Chr(10)
            tmpString = tmpString & Chr(13) & Chr(10)
            tmpString = tmpString & Today & Chr(13) & Chr(10)
            tmpString = tmpString & "Operator " & toperator & Chr(13) & Chr(10)
            tmpString = tmpString & "Register " & tterminalid
            ' RefNo is appended to the Register line only when the response carried one.
            If Len(tmpRefNo) > 0 Then
                tmpString = tmpString & "  RefNo " & tmpRefNo
            End If
            tmpString = tmpString & Chr(13) & Chr(10)
            tmpString = tmpString & "Merchant No " & tmerchant & Chr(13) & Chr(10)
            If Len(tmpname) > 0 Then
                tmpString = tmpString & "Name: " & tmpname & Chr(13) & Chr(10)
            End If
            tmpString = tmpString & Chr(13) & Chr(10)
            tmpString = tmpString & "Card Type: " & tmppar("CardType") & Chr(13) & Chr(10)
            tmpString = tmpString & "Approval: " & tmpauth & Chr(13) & Chr(10)
            tmpString = tmpString & "Type: " & utility.TranCodeToString(ttrancode) & Chr(13) & Chr(10)
            ' The printed amount adds the gratuity to the purchase, so 10 plus a 2 tip prints
            ' "12.00". Cash back and tax are not included.
            tmpString = tmpString & "Amount " & (tamount + tgratuity).ToString("#.00") & Chr(13) & Chr(10)
            tmpString = tmpString & Chr(13) & Chr(10)
            tmpString = tmpString & "[I agree to comply with the cardholder agreement]"

            tmpString2 = tmpString

            DBtoperator = toperator
            DBrefno = tmpRefNo
            DBtmerchant = tmerchant
            ' DBType keeps the CR LF that is also used on the receipt line.
            DBType = tmppar("CardType") & Chr(13) & Chr(10)
            DBapproval = tmpauth
            DBttranscode = ttrancode
            DBtamount = tamount
            DBCardHolderName = tmpname
            Return tmpString2
        End Get

    End Property

    ''' <summary>
    ''' Returns the transaction fields to empty strings, zero amounts and the enum sentinels, so
    ''' getxml will raise until they are set again. It does not reset cash back, tax, customer code,
    ''' terminal name, shift, signature, CVV or voucher number, which carry over to the next
    ''' transaction.
    ''' </summary>
    Sub clear()
        tipPort = ""
        ' Assigning Nothing to a Decimal sets it to zero.
        tamount = Nothing
        tauthorize = Nothing
        tgratuity = Nothing
        taccount = ""
        texpiration = ""
        toriginaldate = ""
        toriginaltime = ""
        ttrantype = trantypeenum.tnotrantype
        ttrancode = trancodeenum.tnotranscode
        tswipetype = swipetypeenum.tnoswipetype
        tmerchant = ""
        toperator = ""
        tinvoice = ""
        trefno = ""
        ttrack2 = ""
        tduplicate = False
        toperator = ""
        tavs = False
        taddress = ""
        tzip = ""
        tpin = ""
        tpinkey = ""
        tterminalid = ""
        tresponse = ""
        tname = ""
        tauthcode = ""
        tacqrefdata = ""
        tcardtype = ""
        tbatchno = ""
        tbatchitemcount = ""
        tnetbatchtotal = ""
        temail = ""
        gname = ""
    End Sub

    ''' <summary>
    ''' Sends the request built by getxml and stores the reply in tresponse. When the verify setting
    ''' is on and the card is credit, the cashier must first type the last four digits. An empty
    ''' entry or a mismatch shows a message and returns without sending, leaving tresponse as it
    ''' was.
    ''' </summary>
    Public Sub ProcessTransaction()
        ' The request is built before the verify dialog, so any Err.Raise or PIN pad prompt from
        ' getxml happens before the cashier sees the dialog.
        Dim mod_xml As String = Me.getxml()
        If My.Settings.RegisterSetup_VerifyLastFourCredit = True And ttrantype = trantypeenum.tcredit Then
            Dim CCVerify As New frmCreditCardVerifyLastFour
            CCVerify.ShowDialog()
            Dim lastFour As String = CCVerify.Lastfour
            CCVerify.Dispose()
            Dim MP As New MPxmlParse
            MP.xml = mod_xml
            If lastFour = "" Then
                MessageBox.Show("Credit Card Numbers Did Not Match", "Credit Card Alert", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The check is a substring test on the parsed Account value, not a test on its final
            ' four characters; "1234" also matches digits in the middle of the number.
            If MP.Item("Account").ToString.Contains(lastFour) Then
                Me.tresponse = DSIx.ProcessTransaction(mod_xml, 1, vbNullString, vbNullString)
            Else
                MessageBox.Show("Credit Card Numbers Did Not Match", "Credit Card Alert", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        Else

            Me.tresponse = DSIx.ProcessTransaction(mod_xml, 1, vbNullString, vbNullString)
        End If
    End Sub
    Private Sub Class_Terminate_Renamed()
        DSIx = Nothing
    End Sub

    ''' <summary>
    ''' Sends a BatchSummary admin request for the current merchant and replaces tresponse with the
    ''' reply.
    ''' </summary>
    Public Sub batch_summary()
        Dim xml As String
        xml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        xml = xml & "<TStream><Admin>" & Chr(13) & Chr(10)
        xml = xml & "<MerchantID>" & tmerchant & "</MerchantID>" & Chr(13) & Chr(10)
        ' TerminalID is included only when it is exactly two characters long. OperatorID is
        ' included when it is non-empty.
        xml = xml & IIf(Len(tterminalid) = 2, "<TerminalID>" & tterminalid & "</TerminalID>" & Chr(13) & Chr(10), "")
        xml = xml & IIf(toperator <> "", "<OperatorID>" & toperator & "</OperatorID>" & Chr(13) & Chr(10), "")
        xml = xml & "<TranCode>BatchSummary</TranCode>" & Chr(13) & Chr(10)
        xml = xml & "</Admin></TStream>"
        tresponse = DSIx.ProcessTransaction(xml, 1, vbNullString, vbNullString)
    End Sub
    ''' <summary>
    ''' Same shape as batch_summary but sends BatchClear, and the reply likewise replaces tresponse.
    ''' </summary>
    Public Sub batch_clear()
        Dim xml As String
        xml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        xml = xml & "<TStream><Admin>" & Chr(13) & Chr(10)
        xml = xml & "<MerchantID>" & tmerchant & "</MerchantID>" & Chr(13) & Chr(10)
        xml = xml & IIf(Len(tterminalid) = 2, "<TerminalID>" & tterminalid & "</TerminalID>" & Chr(13) & Chr(10), "")
        xml = xml & IIf(toperator <> "", "<OperatorID>" & toperator & "</OperatorID>" & Chr(13) & Chr(10), "")
        xml = xml & "<TranCode>BatchClear</TranCode>" & Chr(13) & Chr(10)
        xml = xml & "</Admin></TStream>"
        tresponse = DSIx.ProcessTransaction(xml, 1, vbNullString, vbNullString)
    End Sub
    ''' <summary>
    ''' Sends BatchClose with totals supplied by the caller. The merchant comes from the parameter
    ''' rather than the field, only TerminalID is taken from the instance, and no OperatorID is
    ''' written.
    ''' </summary>
    Public Sub batch_close(ByVal MerchantID As String,
                           ByVal BatchNO As String,
                           ByVal BatchItemCount As Integer,
                           ByVal NetBatchTotal As Double,
                           ByVal CreditCardPurchaseCount As Integer,
                           ByVal CreditPurchaseAmount As Double,
                           ByVal CreditReturnCount As Integer,
                           ByVal CreditReturnAmount As Double,
                           ByVal DebitPurchaseCount As Integer,
                           ByVal DebitPurchaseAmount As Double,
                           ByVal DebitReturnCount As Integer,
                           ByVal DebitReturnAmount As Double)
        Dim xml As String
        xml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        xml = xml & "<TStream><Admin>" & Chr(13) & Chr(10)
        xml = xml & "<MerchantID>" & MerchantID.ToString & "</MerchantID>" & Chr(13) & Chr(10)
        xml = xml & IIf(Len(tterminalid) = 2, "<TerminalID>" & tterminalid & "</TerminalID>" & Chr(13) & Chr(10), "")
        xml = xml & "<TranCode>BatchClose</TranCode>" & Chr(13) & Chr(10)
        xml = xml & "<BatchNo>" & BatchNO.ToString & "</BatchNo>" & Chr(13) & Chr(10)
        xml = xml & "<BatchItemCount>" & BatchItemCount.ToString & "</BatchItemCount>" & Chr(13) & Chr(10)
        ' Amounts use "#.00", so a zero total is sent as ".00" and 1234.5 as "1234.50"; counts use
        ' plain integer text.
        xml = xml & "<NetBatchTotal>" & NetBatchTotal.ToString("#.00") & "</NetBatchTotal>" & Chr(13) & Chr(10)
        xml = xml & "<CreditPurchaseCount>" & CreditCardPurchaseCount.ToString & "</CreditPurchaseCount>" & Chr(13) & Chr(10)
        xml = xml & "<CreditPurchaseAmount>" & CreditPurchaseAmount.ToString("#.00") & "</CreditPurchaseAmount>" & Chr(13) & Chr(10)
        xml = xml & "<CreditReturnCount>" & CreditReturnCount.ToString & "</CreditReturnCount>" & Chr(13) & Chr(10)
        xml = xml & "<CreditReturnAmount>" & CreditReturnAmount.ToString("#.00") & "</CreditReturnAmount>" & Chr(13) & Chr(10)
        xml = xml & "<DebitPurchaseCount>" & DebitPurchaseCount.ToString & "</DebitPurchaseCount>" & Chr(13) & Chr(10)
        xml = xml & "<DebitPurchaseAmount>" & DebitPurchaseAmount.ToString("#.00") & "</DebitPurchaseAmount>" & Chr(13) & Chr(10)
        xml = xml & "<DebitReturnCount>" & DebitReturnCount.ToString & "</DebitReturnCount>" & Chr(13) & Chr(10)
        xml = xml & "<DebitReturnAmount>" & DebitReturnAmount.ToString("#.00") & "</DebitReturnAmount>" & Chr(13) & Chr(10)
        xml = xml & "</Admin></TStream>"
        tresponse = DSIx.ProcessTransaction(xml, 1, vbNullString, vbNullString)
    End Sub
    ''' <summary>
    ''' Runs Init, then GetPin for the card and amount, then ResetPinPad on the Ver1000x device. On
    ''' success tpin and tpinkey receive the PIN block and key. An Init or GetPin reply containing
    ''' "Error" shows a message and stops, and ResetPinPad is sent only after a GetPin reply without
    ''' "Error".
    ''' </summary>
    Public Function IntializeDebitCardPidPad() As Boolean
        Dim PadResp As String
        Dim myxml As String
        Dim mycard As String
        ' With no keyed account, the card number is the track2 text before "=". Track2 must
        ' contain "=", because IndexOf returns -1 otherwise and Substring throws.
        If taccount = String.Empty Then
            mycard = ttrack2.Substring(0, ttrack2.IndexOf("="))
        Else
            mycard = taccount
        End If
        myxml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        myxml &= "<RequestStream>" & Chr(13) & Chr(10)
        myxml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
        myxml &= "<Command>Init</Command>" & Chr(13) & Chr(10)
        myxml &= "<IdlePrompt>QUALATIA</IdlePrompt>" & Chr(13) & Chr(10)
        myxml &= "</RequestStream>" & Chr(13) & Chr(10)


        ' Any reply text containing "Error" counts as failure; the XML is not parsed for this
        ' step.
        PadResp = Ver1000x.ProcessRequest(myxml, 1)
        If PadResp.Contains("Error") Then
            MsgBox("The Device could not Initialize")
        Else
            myxml = String.Empty
            PadResp = String.Empty
            myxml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
            myxml &= "<RequestStream>" & Chr(13) & Chr(10)
            myxml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
            ' GetPin gives the customer 30 seconds and shows the purchase amount in tamount's
            ' default Decimal text.
            myxml &= "<Command>GetPin</Command>" & Chr(13) & Chr(10)
            myxml &= "<Timeout>30</Timeout>" & Chr(13) & Chr(10)
            myxml &= "<AccountNo>" & mycard & "</AccountNo>" & Chr(13) & Chr(10)
            myxml &= "<Amount>" & tamount & "</Amount>" & Chr(13) & Chr(10)
            myxml &= "</RequestStream>" & Chr(13) & Chr(10)
            PadResp = Ver1000x.ProcessRequest(myxml, 1)

            If PadResp.Contains("Error") Then
                MsgBox("Not Able to Get Pin")
                Exit Function
            Else
                ' The PIN fields are emptied before parsing, so a reply that is not Success leaves
                ' them empty and getxml then raises "invalid pin info".
                tpin = ""
                tpinkey = ""
                Dim xmldocResponse As New XmlDocument
                Dim nodesTrans As XmlNodeList
                xmldocResponse.LoadXml(PadResp)

                nodesTrans = xmldocResponse.SelectNodes("/ResponseStream")
                If nodesTrans.Count > 0 Then
                    Dim TransNode As XmlNode = nodesTrans.Item(0)

                    ' The reply is read by child position: the status at index 1, the PIN block at
                    ' 2 and the key at 3. A reply with a different element order would fill the
                    ' wrong fields.
                    If TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Success") Then
                        tpin = TransNode.ChildNodes.Item(2).InnerText.Trim
                        tpinkey = TransNode.ChildNodes.Item(3).InnerText.Trim
                        PadResp = String.Empty
                    End If
                End If
                myxml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
                myxml &= "<RequestStream>" & Chr(13) & Chr(10)
                myxml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
                myxml &= "<Command>ResetPinPad</Command>" & Chr(13) & Chr(10)
                myxml &= "</RequestStream>" & Chr(13) & Chr(10)
                PadResp = Ver1000x.ProcessRequest(myxml, 1)
            End If
        End If

    End Function
    ''' <summary>
    ''' Sends Init to the i6550 with the card types and cash back limits enabled in settings. Any
    ''' exception, including a reply that is not valid XML, is caught and shown as a message box.
    ''' </summary>
    Public Sub InitI6550Device()
        Try
            Dim myXml As String
            Dim myResp As String
            myXml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
            myXml &= "<RequestStream>" & Chr(13) & Chr(10)
            myXml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
            myXml &= "<Command>Init</Command>" & Chr(13) & Chr(10)
            ' Each enabled type gets its own numbered element, so switching one off leaves a gap
            ' in the numbering.
            If My.Settings.Mercuryi6550_PromptCredit = True Then
                myXml &= "<TranType1>Credit</TranType1>" & Chr(13) & Chr(10)
            End If
            If My.Settings.Mercuryi6550_PromptDebit = True Then
                myXml &= "<TranType2>Debit</TranType2>" & Chr(13) & Chr(10)
            End If
            If My.Settings.Mercuryi6550_PromptEBTFood = True Then
                myXml &= "<TranType3>EBTFood</TranType3>" & Chr(13) & Chr(10)
            End If
            If My.Settings.Mercuryi6550_PromptEBTCash = True Then
                myXml &= "<TranType4>EBTCash</TranType4>" & Chr(13) & Chr(10)
            End If
            If My.Settings.Mercuryi6550_PromptPrepaid = True Then
                myXml &= "<TranType5>PrePaid</TranType5>" & Chr(13) & Chr(10)
            End If
            ' A cash back limit is sent only when it is greater than zero.
            If My.Settings.Mercuryi6550_PromptDebitMaxCash > 0 Then
                myXml &= "<DebitMaxCashBack>" & My.Settings.Mercuryi6550_PromptDebitMaxCash & "</DebitMaxCashBack>" & Chr(13) & Chr(10)
            End If
            If My.Settings.Mercuryi6550_PromptEBTMaxCash > 0 Then
                myXml &= "<EBTMaxCashBack>" & My.Settings.Mercuryi6550_PromptEBTMaxCash & "</EBTMaxCashBack>" & Chr(13) & Chr(10)
            End If
            myXml &= "</RequestStream>" & Chr(13) & Chr(10)

            myResp = PinPAD.ProcessRequest(myXml, 0)
            If myResp.Contains("Error") Then
                MsgBox("The Device could not Initialize")
            Else
                Dim xmldocResponse As New XmlDocument
                Dim nodesTrans As XmlNodeList
                xmldocResponse.LoadXml(myResp)
                nodesTrans = xmldocResponse.SelectNodes("/ResponseStream")
                If nodesTrans.Count > 0 Then
                    Dim TransNode As XmlNode = nodesTrans.Item(0)

                    ' An Error status at index 1 is reported to the user as a timeout.
                    If TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Success") Then
                        myResp = String.Empty
                    ElseIf TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Error") Then
                        MessageBox.Show("Timeout", "i6550", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks the i6550 for a signature with a 40-second timeout and, on Success, stores the raw text
    ''' from child index 2 in SigFile. On Error Resume Next means a reply that is not XML, or a
    ''' missing node, just skips ahead to the decode step.
    ''' </summary>
    Public Sub GetSignature()
        On Error Resume Next
        Dim myXml As String
        Dim myResp As String
        myXml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        myXml &= "<RequestStream>" & Chr(13) & Chr(10)
        myXml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
        myXml &= "<Command>GetSignature</Command>" & Chr(13) & Chr(10)
        myXml &= "<Timeout>40</Timeout>" & Chr(13) & Chr(10)
        myXml &= "</RequestStream>" & Chr(13) & Chr(10)
        myResp = PinPAD.ProcessRequest(myXml, 0)
        If myResp.Contains("Error") Then
            ' Each Yes reinitialises the device and recurses with no limit. When the inner call
            ' returns, this call still runs DecodeSignature on the current SigFile.
            If MessageBox.Show("The Device could not Initialize. Initialize Device Again?", "PinPad Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                InitI6550Device()
                GetSignature()
            Else
                ' Declining the retry sets SignatureCanceled and returns without decoding, so the
                ' forms keep their previous image.
                SignatureCanceled = True
                Exit Sub
            End If
        Else
            Dim xmldocResponse As New XmlDocument
            Dim nodesTrans As XmlNodeList
            xmldocResponse.LoadXml(myResp)
            nodesTrans = xmldocResponse.SelectNodes("/ResponseStream")
            If nodesTrans.Count > 0 Then
                Dim TransNode As XmlNode = nodesTrans.Item(0)
                If TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Success") Then
                    SigFile = TransNode.ChildNodes.Item(2).InnerText.Trim
                    myResp = String.Empty
                End If
            End If
        End If
        ' Decoding runs whether or not this call got a new signature, so a failed reply redraws
        ' whatever SigFile held before.
        DecodeSignature()

    End Sub
    ''' <summary>
    ''' Splits SigFile on "|", decodes each part and joins the parts into decodedSig, then always
    ''' calls ConvertToSignature.
    ''' </summary>
    Public Sub DecodeSignature()
        On Error Resume Next
        ' RemoveEmptyEntries drops empty parts, so "ab||cd" yields two parts, and an empty SigFile
        ' yields none.
        Dim Sigparts() As String = SigFile.Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)
        If Sigparts.Length > 0 Then
            For i As Integer = 0 To Sigparts.Length - 1
                Dim len As Integer = Sigparts(i).Length
                Dim x As String = String.Empty
                Dim r As String
                ' Only the first two characters of each part go through
                ' Converter.Converter.HexToText, and the rest is appended unchanged. A
                ' one-character part becomes empty.
                If len >= 2 Then
                    r = Sigparts(i).Substring(0, 2)
                    x = Converter.Converter.HexToText(r)
                End If
                If len > 2 Then
                    x = x & Sigparts(i).Substring(2)
                End If
                Sigparts(i) = x
            Next
            ' decodedSig is rebuilt only when there was at least one part; with none,
            ' ConvertToSignature works on the old value.
            decodedSig = String.Empty
            For x As Integer = 0 To Sigparts.Length - 1
                decodedSig = decodedSig & Sigparts(x)
            Next
        End If
        ConvertToSignature()
    End Sub
    ''' <summary>
    ''' Turns decodedSig into a list of points and passes it to DrawSignatureImage. Bytes from 96 to
    ''' 111 start an absolute point from the next three bytes. 0x70 adds an empty point that ends a
    ''' stroke. CR and LF are skipped. Any other byte starts a three-byte relative move from the
    ''' last point.
    ''' </summary>
    Private Sub ConvertToSignature()
        On Error Resume Next
        ' Each character becomes one ASCII byte, and only its low seven bits are kept.
        Dim ms As New IO.MemoryStream(Encoding.ASCII.GetBytes(decodedSig))
        Dim bit(0) As Byte 'Holds the current Byte being analyzed
        Dim lstbytes As New List(Of Byte)
        'Write the pixel data to a stream
        While (ms.Read(bit, 0, 1) > 0)
            'Must use only lower bits
            Dim sigbyte As Byte = bit(0) And 127
            lstbytes.Add(sigbyte)
        End While
        Dim arrBytes() As Byte = lstbytes.ToArray
        ' pointBase is the running pen position. Absolute points reset it and relative moves add
        ' to it.
        Dim pointBase As New Point()
        Dim SigPoints As New List(Of Point)
        For x As Integer = 0 To arrBytes.Length - 1
            ' The two middle bits choose a 512-unit X block and the two low bits a 512-unit Y
            ' block. For 0x65 followed by 0x21, 0x22 and 0x29, both seeds are 512; xLo is 1, yLo
            ' is 2 and the shared byte is 9, so X is 512 + 8 + 1 = 521 and Y is 512 + 16 + 1 =
            ' 529.
            If arrBytes(x) >= 96 AndAlso arrBytes(x) <= 111 Then
                'Set Position at this byte
                Dim iXSeed As Integer = (arrBytes(x) And &HC) * 128
                Dim iYSeed As Integer = (arrBytes(x) And &H3) * 512
                Dim xLoByte, yLoByte, xyHiByte As Byte
                xLoByte = arrBytes(x + 1) - &H20
                yLoByte = arrBytes(x + 2) - &H20
                xyHiByte = arrBytes(x + 3) - &H20
                ' Track the Bytes we have used
                pointBase.X = iXSeed + xLoByte * 8 + (xyHiByte >> 3)
                pointBase.Y = iYSeed + yLoByte * 8 + (xyHiByte And &H7I)
                SigPoints.Add(pointBase)
                ' With the For loop's own step, this consumes the marker byte and its three data
                ' bytes.
                x += 3
            ElseIf arrBytes(x) = &H70 Then
                SigPoints.Add(New Point)
            ElseIf arrBytes(x) = &HA OrElse arrBytes(x) = &HD Then
                Continue For
            Else
                ' Each byte has 0x20 subtracted. The first two give the high part of dX and dY and
                ' the third shares its top and low three bits between them, giving values from 0
                ' to 511.
                Dim coord As New Point
                Dim xHiByte, yHiByte, xyLoByte As Byte
                xHiByte = arrBytes(x) - &H20
                yHiByte = arrBytes(x + 1) - &H20
                xyLoByte = arrBytes(x + 2) - &H20
                Dim intX, intY As Integer
                intX = xHiByte * 8 + (xyLoByte >> 3)
                intY = yHiByte * 8 + (xyLoByte And &H7)
                ' Values above 256 are taken as negative by subtracting 512. For example, bytes
                ' 0x5F and 0x58 give 63*8 + 7 = 511, a move of -1, while 0x20 and 0x28 give 0*8 +
                ' 1 = 1, a move of +1.
                If intX > 256 Then
                    coord.X = pointBase.X + (intX - 512)
                Else
                    coord.X = pointBase.X + intX
                End If
                If intY > 256 Then
                    coord.Y = pointBase.Y + (intY - 512)
                Else
                    coord.Y = pointBase.Y + intY
                End If
                pointBase.X = coord.X
                pointBase.Y = coord.Y
                SigPoints.Add(coord)
                ' With the loop's step, this consumes the three bytes of the relative move.
                x += 2
            End If
        Next
        ' Every point is also written to the console, with separators printed as "Empty point.".
        For Each p As Point In SigPoints
            If p.IsEmpty Then
                Console.WriteLine("Empty point.")
            Else
                Console.WriteLine("X:{0}, Y:{1}", p.X, p.Y)
            End If
        Next
        DrawSignatureImage(SigPoints)
    End Sub

    ''' <summary>
    ''' Draws each stroke in black on a white 2048 by 1024 bitmap, then stores a half-size copy in
    ''' newImage and on both forms. Errors are suppressed, so a failure partway through still
    ''' reaches the assignments.
    ''' </summary>
    Private Sub DrawSignatureImage(ByVal Points As List(Of Point))
        On Error Resume Next
        Dim myImage As New Bitmap(2048, 1024)
        Dim tempGfx As Graphics = Graphics.FromImage(myImage)
        Dim bg As Brush = New SolidBrush(Color.White)
        Dim brush As Brush = New SolidBrush(Color.Black)
        Dim pen As New Pen(brush)
        Dim tmpLine As New List(Of Point)
        myImage.SetResolution(512, 1024)
        ' The translate and the negative Y scale put the origin at the bottom left with Y growing
        ' upward, so the pad's coordinates are drawn without turning the image upside down.
        tempGfx.TranslateTransform(0, 1024)
        tempGfx.ScaleTransform(1, -1)
        tempGfx.FillRegion(bg, New Region(New Rectangle(0, 0, 2048, 1024)))
        pen.Width = 10
        pen.StartCap = LineCap.Round
        pen.EndCap = LineCap.Round
        pen.LineJoin = LineJoin.Round
        For Each p As Point In Points
            ' A stroke is drawn only when its separator arrives, so points after the last empty
            ' point are never drawn. A stroke with fewer than two points makes DrawLines throw,
            ' which On Error Resume Next skips before the list is cleared.
            If p.IsEmpty Then
                'Once we find an empty point in the enumeration
                'We draw the lines on the image
                tempGfx.DrawLines(pen, tmpLine.ToArray)
                'Clear the line
                tmpLine.Clear()

            Else
                tmpLine.Add(p)
            End If
        Next
        ' The 1024 by 512 thumbnail halves both sides of the drawing.
        newImage = myImage.GetThumbnailImage(1024, 512, Nothing, IntPtr.Zero)
        ' Both forms must already be assigned; when one is Nothing the error is suppressed and the
        ' other still gets the image.
        tender.sigimage = newImage
        sigform.sigimage = newImage
    End Sub
    ''' <summary>
    ''' Sends DoTransaction to the i6550 with only the given purchase amount and, on Success, takes
    ''' the PIN block and key from children 2 and 3. Any other status shows a message and leaves
    ''' both fields empty. There is no error handler, so a reply that is not XML throws to the
    ''' caller.
    ''' </summary>
    Public Function CustomerInputFromI6550(ByVal Amount As Decimal)
        Dim myxml As String
        Dim myResp As String
        myxml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        myxml &= "<RequestStream>" & Chr(13) & Chr(10)
        myxml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
        myxml &= "<Command>DoTransaction</Command>" & Chr(13) & Chr(10)
        myxml &= "<Amount>" & Chr(13) & Chr(10)
        myxml &= "<Purchase>" & Amount & "</Purchase>" & Chr(13) & Chr(10)
        myxml &= "</Amount>" & Chr(13) & Chr(10)
        myxml &= "</RequestStream>" & Chr(13) & Chr(10)
        myResp = PinPAD.ProcessRequest(myxml, 0)
        tpin = ""
        tpinkey = ""
        Dim xmldocResponse As New XmlDocument
        Dim nodesTrans As XmlNodeList
        xmldocResponse.LoadXml(myResp)
        nodesTrans = xmldocResponse.SelectNodes("/ResponseStream")
        If nodesTrans.Count > 0 Then
            Dim TransNode As XmlNode = nodesTrans.Item(0)
            If TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Success") Then
                tpin = TransNode.ChildNodes.Item(2).InnerText.Trim
                tpinkey = TransNode.ChildNodes.Item(3).InnerText.Trim
                myResp = String.Empty
            Else
                MessageBox.Show("Unable to get info from customer")
            End If
        End If
    End Function
    ''' <summary>
    ''' Asks the i6550 to read a card for the given amount and type, with a 30-second timeout. On
    ''' Success it copies Track2 and, for debit or EBT, the PIN block and key onto creditcardform,
    ''' then returns True. A non-Success status marks the form cancelled and returns False; no
    ''' ResponseStream node or an exception also returns False.
    ''' </summary>
    Public Function DoTransaction(ByVal Amount As Decimal, ByVal TransType As String) As Boolean
        Try
            Dim myxml As String
            Dim myResp As String
            myxml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
            myxml &= "<RequestStream>" & Chr(13) & Chr(10)
            myxml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
            myxml &= "<Command>DoTransaction</Command>" & Chr(13) & Chr(10)
            myxml &= "<Amount>" & Chr(13) & Chr(10)
            myxml &= "<Purchase>" & Amount & "</Purchase>" & Chr(13) & Chr(10)
            myxml &= "</Amount>" & Chr(13) & Chr(10)
            myxml &= "<TranType>" & TransType & "</TranType>" & Chr(13) & Chr(10)
            myxml &= "<Timeout>30</Timeout>" & Chr(13) & Chr(10)
            myxml &= "</RequestStream>" & Chr(13) & Chr(10)
            myResp = PinPAD.ProcessRequest(myxml, 0)
            ' This class's PIN fields are emptied even though the results go to creditcardform, so
            ' after this call tpin and tpinkey are blank.
            tpin = ""
            tpinkey = ""
            Dim xmldocResponse As New XmlDocument
            Dim nodesTrans As XmlNodeList
            xmldocResponse.LoadXml(myResp)
            nodesTrans = xmldocResponse.SelectNodes("/ResponseStream")
            If nodesTrans.Count > 0 Then

                Dim TransNode As XmlNode = nodesTrans.Item(0)
                If TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Success") Then
                    ' In this reply the card type is at index 2, Track2 at 3, and for PIN types
                    ' the block and key at 4 and 5.
                    creditcardform.i6550Track2 = TransNode.ChildNodes.Item(3).InnerText.Trim
                    If TransNode.ChildNodes.Item(2).InnerText.Trim.Equals("Debit") Or TransNode.ChildNodes.Item(2).InnerText.Trim.Equals("EBTCash") Or TransNode.ChildNodes.Item(2).InnerText.Trim.Equals("EBTFood") Then
                        creditcardform.i6550PinBlock = TransNode.ChildNodes.Item(4).InnerText.Trim
                        creditcardform.i6550Dervdkey = TransNode.ChildNodes.Item(5).InnerText.Trim
                    End If
                    DoTransaction = True
                    Exit Function
                Else
                    ' The cancelled flag is set only for a parsed reply whose status is not
                    ' Success.
                    creditcardform.i6550Canceled = True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' Gets the PIN for the current debit or EBT card from the i6550 and writes it into tpin and
    ''' tpinkey, which getxml checks right after calling this. EBT is always sent as EBTFood here.
    ''' </summary>
    Function getpini6550()
        Dim mycard As String
        Dim myxml As String
        Dim myResp As String
        ' The card number comes from the keyed account or, failing that, from the track2 text
        ' before "=", which must be present.
        If taccount = String.Empty Then
            mycard = ttrack2.Substring(0, ttrack2.IndexOf("="))
        Else
            mycard = taccount
        End If
        If trantype = trantypeenum.tdebit Then
            transType = "Debit"
        ElseIf trantype = trantypeenum.tEBT Then
            transType = "EBTFood"
        End If

        myxml = "<?xml version=""1.0""?>" & Chr(13) & Chr(10)
        myxml &= "<RequestStream>" & Chr(13) & Chr(10)
        myxml &= "<ComPort>" & comport & "</ComPort>" & Chr(13) & Chr(10)
        myxml &= "<Command>DoTransaction</Command>" & Chr(13) & Chr(10)
        myxml &= "<Amount>" & Chr(13) & Chr(10)
        ' + binds tighter than &, so the purchase sent to the pad includes cash back. For example,
        ' 20 plus 5 cash back is sent as 25.
        myxml &= "<Purchase>" & tamount + tCashBack & "</Purchase>" & Chr(13) & Chr(10)
        myxml &= "</Amount>" & Chr(13) & Chr(10)
        myxml &= "<TranType>" & transType & "</TranType>" & Chr(13) & Chr(10)
        myxml &= "<AccountNo>" & mycard & "</AccountNo>" & Chr(13) & Chr(10)
        myxml &= "</RequestStream>" & Chr(13) & Chr(10)
        myResp = PinPAD.ProcessRequest(myxml, 0)
        ' The fields are emptied before parsing, so any non-Success reply leaves them blank and
        ' getxml then raises "invalid pin info".
        tpin = ""
        tpinkey = ""
        Dim xmldocResponse As New XmlDocument
        Dim nodesTrans As XmlNodeList
        xmldocResponse.LoadXml(myResp)
        nodesTrans = xmldocResponse.SelectNodes("/ResponseStream")
        If nodesTrans.Count > 0 Then

            Dim TransNode As XmlNode = nodesTrans.Item(0)
            If TransNode.ChildNodes.Item(1).InnerText.Trim.Equals("Success") Then
                ' In this reply the TranType and Track2 come first, so the PIN block and key sit at
                ' positions 4 and 5, not 2 and 3 as in the GetPin reply.
                tpin = TransNode.ChildNodes.Item(4).InnerText.Trim
                tpinkey = TransNode.ChildNodes.Item(5).InnerText.Trim
                myResp = String.Empty

            End If
        End If

    End Function
End Class
