Namespace POSDataSetTableAdapters
    
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal CustomerNumber As String, ByVal CompanyName As String, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastName As String, ByVal Contact As String, ByVal Phone As String, ByVal Workphone As String, ByVal Fax As String, ByVal Email As String, ByVal CreditLimit As Global.System.Nullable(Of Decimal), ByVal CreditCardNumber As String, ByVal ExpirationDate As Global.System.Nullable(Of Date), ByVal CardType As String, ByVal CardNo As String, ByVal ExpirationDateTwo As Global.System.Nullable(Of Date), ByVal FirstNameOnCard As String, ByVal LastNameOnCard As String, ByVal StreetNumber As String, ByVal ZipCodeOnCard As String, ByVal CVVTwo As String, ByVal PriceLevel As String, ByVal LastStatementDate As Global.System.Nullable(Of Date), ByVal LastStatementBalance As Global.System.Nullable(Of Decimal), ByVal CustomerBalance As Global.System.Nullable(Of Decimal), ByVal Note As String, ByVal Taxable As Global.System.Nullable(Of Boolean), ByVal StreetBill As String, ByVal ZipCodeBill As String, ByVal CityBill As String, ByVal StateBill As String, ByVal CountyBill As String, ByVal CountryBill As String, ByVal NameShip As String, ByVal StreetShip As String, ByVal ZipCodeShip As String, ByVal CityShip As String, ByVal StateShip As String, ByVal CountyShip As String, ByVal CountryShip As String, ByVal AttentionShip As String, ByVal StateLicense As String, ByVal TobaccoLicense As String, ByVal LicenseExpiration As Global.System.Nullable(Of Date), ByVal Balance As Global.System.Nullable(Of Decimal), ByVal LastPaymentAmount As Global.System.Nullable(Of Decimal), ByVal LastPaymentDate As Global.System.Nullable(Of Date), ByVal Ship As String, ByVal Payment As String, ByVal shiptonumber As Global.System.Nullable(Of Integer), ByVal MSA As Global.System.Nullable(Of Boolean), ByVal AcceptPromo As String, ByVal ClassofTrade As String, ByVal PointsEarned As Global.System.Nullable(Of Decimal), ByVal Totes As Global.System.Nullable(Of Integer), ByVal TALLEBEX As Global.System.Nullable(Of Boolean), ByVal UserName As String, ByVal Password As String, ByVal BuyDown As Global.System.Nullable(Of Boolean)) As Integer
            If (CustomerNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CustomerNumber, String)
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompanyName, String)
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FirstName, String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MiddleName, String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LastName, String)
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Contact, String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Phone, String)
            End If
            If (Workphone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Workphone, String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fax, String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Email, String)
            End If
            If (CreditLimit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreditLimit.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CreditCardNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CreditCardNumber, String)
            End If
            If (ExpirationDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ExpirationDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CardType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CardType, String)
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CardNo, String)
            End If
            If (ExpirationDateTwo.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ExpirationDateTwo.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FirstNameOnCard Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FirstNameOnCard, String)
            End If
            If (LastNameOnCard Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LastNameOnCard, String)
            End If
            If (StreetNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(StreetNumber, String)
            End If
            If (ZipCodeOnCard Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ZipCodeOnCard, String)
            End If
            If (CVVTwo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CVVTwo, String)
            End If
            If (PriceLevel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PriceLevel, String)
            End If
            If (LastStatementDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LastStatementDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LastStatementBalance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LastStatementBalance.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CustomerBalance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CustomerBalance.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Note, String)
            End If
            If (Taxable.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Taxable.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (StreetBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(StreetBill, String)
            End If
            If (ZipCodeBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ZipCodeBill, String)
            End If
            If (CityBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CityBill, String)
            End If
            If (StateBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(StateBill, String)
            End If
            If (CountyBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CountyBill, String)
            End If
            If (CountryBill Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CountryBill, String)
            End If
            If (NameShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NameShip, String)
            End If
            If (StreetShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(StreetShip, String)
            End If
            If (ZipCodeShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ZipCodeShip, String)
            End If
            If (CityShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CityShip, String)
            End If
            If (StateShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(StateShip, String)
            End If
            If (CountyShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CountyShip, String)
            End If
            If (CountryShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CountryShip, String)
            End If
            If (AttentionShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(AttentionShip, String)
            End If
            If (StateLicense Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(StateLicense, String)
            End If
            If (TobaccoLicense Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TobaccoLicense, String)
            End If
            If (LicenseExpiration.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(LicenseExpiration.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Balance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Balance.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentAmount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(LastPaymentAmount.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(LastPaymentDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Ship Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Ship, String)
            End If
            If (Payment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Payment, String)
            End If
            If (shiptonumber.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(shiptonumber.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MSA.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MSA.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (AcceptPromo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(AcceptPromo, String)
            End If
            If (ClassofTrade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ClassofTrade, String)
            End If
            If (PointsEarned.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PointsEarned.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Totes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Totes.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TALLEBEX.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TALLEBEX.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (UserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(UserName, String)
            End If
            If (Password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Password, String)
            End If
            If (BuyDown.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(BuyDown.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

    End Class

End Namespace
