Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters

    ''' <summary>Connection, commands, Fill and the standard Update overloads of the Customers adapter.</summary>
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created by InitAdapter on the first read of Adapter. Fill and FillBy swap its
        ''' SelectCommand, and the long Update overload fills its UpdateCommand parameter by
        ''' parameter index.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' One SqlConnection shared by every command here. When InitConnection creates it, it
        ''' starts closed; the adapter or the long Update overload opens it only for the duration of
        ''' a call.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Only stored and copied onto the commands. This class never begins, commits or rolls back
        ''' it, so whoever sets it must also end it.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Two select commands: slot 0 is run by Fill and slot 1 by FillBy.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            ' With True as the default, each Fill or FillBy replaces the table's rows. Setting it
            ' to False keeps the existing rows and adds the loaded ones to them.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Returns the same adapter on every call, so settings made on its commands persist across
        ''' Fill and Update calls.
        ''' </summary>
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' Runs only while the field is Nothing, so InitAdapter executes at most once
                    ' per instance unless the field is reset.
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' The getter builds the connection on demand. The setter repoints every existing command
        ''' so none keeps running on the old connection.
        ''' </summary>
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The first read creates an unopened SqlConnection; that same object is returned
                ' until the setter replaces it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set first because the loop below may build the select commands for
                ' the first time. InitCommandCollection reads Connection, which then returns this
                ' new value.
                Me._connection = value
                ' Only write commands that exist are repointed; a Nothing command is skipped, not
                ' created.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Each select command is repointed as well. The null check lets an unfilled slot
                ' stay empty without raising an error.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Assigning a transaction enlists every command in it. The transaction must belong to this
        ''' same connection, otherwise SqlClient refuses to run the commands.
        ''' </summary>
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The field is stored before the loops so the select and write commands all
                ' receive the identical object; assigning Nothing clears it from all of them.
                Me._transaction = value
                Dim i As Integer = 0
                ' The select commands are enlisted so Fill and FillBy read inside the transaction
                ' and see its own uncommitted writes.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds it when needed. Each existing write command then joins
                ' the same transaction, so a save through Update runs inside the caller's one
                ' transaction.
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        ''' <summary>
        ''' Built on the first read by InitCommandCollection and then reused, so Connection and
        ''' Transaction settings on the select commands persist between calls.
        ''' </summary>
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Read by Fill and FillBy just before each load; changing it affects only later loads.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' The connection string comes from application settings, and the connection is not opened
        ''' here. The adapter's Fill and Update open a closed connection and close it again
        ''' afterwards.
        ''' </summary>
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CalneLix.My.MySettings.Default.POSConnectionString
        End Sub

        Private Sub InitCommandCollection()
            ' SqlCommand(1) sets the upper bound, so the array holds two commands, at indices 0
            ' and 1.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Each select command is bound to the shared Connection when created; a later
            ' Connection assignment repoints it through the setter's loop.
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects every listed Customers column with no WHERE clause, so Fill loads the whole
            ' table. The adapter places values into CustomersDataTable columns by matching these
            ' column names.
            Me._commandCollection(0).CommandText = "SELECT [CustomerID], [CustomerNumber], [CompanyName], [FirstName], [MiddleName], [LastName" & _
                "], [Contact], [Phone], [Workphone], [Fax], [Email], [CreditLimit], [CreditCardNumber], [Ex" & _
                "pirationDate], [CardType], [CardNo], [ExpirationDateTwo], [FirstNameOnCard], [LastNameOnCa" & _
                "rd], [StreetNumber], [ZipCodeOnCard], [CVVTwo], [PriceLevel], [LastStatementDate], [LastSt" & _
                "atementBalance], [CustomerBalance], [Note], [Taxable], [StreetBill], [ZipCodeBill], [CityB" & _
                "ill], [StateBill], [CountyBill], [CountryBill], [NameShip], [StreetShip], [ZipCodeShip], [" & _
                "CityShip], [StateShip], [CountyShip], [CountryShip], [AttentionShip], [StateLicense], [Tob" & _
                "accoLicense], [LicenseExpiration], [Balance], [LastPaymentAmount], [LastPaymentDate], [Shi" & _
                "p], [Payment], [shiptonumber], [MSA], [AcceptPromo], [ClassofTrade], [PointsEarned], [Tote" & _
                "s], [TALLEBEX], [UserName], [Password], [BuyDown] FROM [Customers]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The second select lists the same columns, also has no filter, and shares the
            ' connection assigned here; FillBy runs it.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [CustomerID], [CustomerNumber], [CompanyName], [FirstName], [MiddleName], [LastName" & _
                "], [Contact], [Phone], [Workphone], [Fax], [Email], [CreditLimit], [CreditCardNumber], [Ex" & _
                "pirationDate], [CardType], [CardNo], [ExpirationDateTwo], [FirstNameOnCard], [LastNameOnCa" & _
                "rd], [StreetNumber], [ZipCodeOnCard], [CVVTwo], [PriceLevel], [LastStatementDate], [LastSt" & _
                "atementBalance], [CustomerBalance], [Note], [Taxable], [StreetBill], [ZipCodeBill], [CityB" & _
                "ill], [StateBill], [CountyBill], [CountryBill], [NameShip], [StreetShip], [ZipCodeShip], [" & _
                "CityShip], [StateShip], [CountyShip], [CountryShip], [AttentionShip], [StateLicense], [Tob" & _
                "accoLicense], [LicenseExpiration], [Balance], [LastPaymentAmount], [LastPaymentDate], [Shi" & _
                "p], [Payment], [shiptonumber], [MSA], [AcceptPromo], [ClassofTrade], [PointsEarned], [Tote" & _
                "s], [TALLEBEX], [UserName], [Password], [BuyDown] FROM [Customers]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub

        ''' <summary>
        ''' Returns the number of rows added to or refreshed in dataTable. SelectCommand is
        ''' reassigned on every call because FillBy may have left slot 1 on the shared adapter.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.CustomersDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing first makes the table hold exactly the query's rows. With ClearBeforeFill
            ' False, the loaded rows join those already present.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Follows the same flow as Fill but runs CommandCollection(1). Afterwards
        ''' Adapter.SelectCommand keeps pointing at slot 1 until the next Fill.
        ''' </summary>
        Public Overloads Overridable Function FillBy(ByVal dataTable As POSDataSet.CustomersDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The clearing rule matches Fill and is applied before slot 1's rows arrive.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' The adapter issues INSERT, UPDATE or DELETE for each changed row according to its
        ''' RowState and returns the total rows affected. An UPDATE or DELETE that matches no row
        ''' raises DBConcurrencyException, and rows sent before it stay written unless a Transaction
        ''' is set and rolled back.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.CustomersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            ' Saves only the DataSet's "Customers" table; other tables in the DataSet are
            ' untouched.
            Return Me.Adapter.Update(dataSet, "Customers")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the one row in an array so it takes the row-array path of the next overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the given rows are considered; those whose RowState is Unchanged cause no
            ' command.
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Runs the adapter's UpdateCommand directly, with values passed in as arguments rather
        ''' than read from a DataRow. Its 151 parameter slots are filled by index: 0–58 hold the new
        ''' column values, 59 holds Original_CustomerID, 60–149 hold forty-five pairs of null flag
        ''' and original value, and 150 holds the new CustomerID. Returns the rows affected.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal CustomerNumber As String, ByVal CompanyName As String, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastName As String, ByVal Contact As String, ByVal Phone As String, ByVal Workphone As String, ByVal Fax As String, ByVal Email As String, ByVal CreditLimit As Global.System.Nullable(Of Decimal), ByVal CreditCardNumber As String, ByVal ExpirationDate As Global.System.Nullable(Of Date), ByVal CardType As String, ByVal CardNo As String, ByVal ExpirationDateTwo As Global.System.Nullable(Of Date), ByVal FirstNameOnCard As String, ByVal LastNameOnCard As String, ByVal StreetNumber As String, ByVal ZipCodeOnCard As String, ByVal CVVTwo As String, ByVal PriceLevel As String, ByVal LastStatementDate As Global.System.Nullable(Of Date), ByVal LastStatementBalance As Global.System.Nullable(Of Decimal), ByVal CustomerBalance As Global.System.Nullable(Of Decimal), ByVal Note As String, ByVal Taxable As Global.System.Nullable(Of Boolean), ByVal StreetBill As String, ByVal ZipCodeBill As String, ByVal CityBill As String, ByVal StateBill As String, ByVal CountyBill As String, ByVal CountryBill As String, ByVal NameShip As String, ByVal StreetShip As String, ByVal ZipCodeShip As String, ByVal CityShip As String, ByVal StateShip As String, ByVal CountyShip As String, ByVal CountryShip As String, ByVal AttentionShip As String, ByVal StateLicense As String, ByVal TobaccoLicense As String, ByVal LicenseExpiration As Global.System.Nullable(Of Date), ByVal Balance As Global.System.Nullable(Of Decimal), ByVal LastPaymentAmount As Global.System.Nullable(Of Decimal), ByVal LastPaymentDate As Global.System.Nullable(Of Date), ByVal Ship As String, ByVal Payment As String, ByVal shiptonumber As Global.System.Nullable(Of Integer), ByVal MSA As Global.System.Nullable(Of Boolean), ByVal AcceptPromo As String, ByVal ClassofTrade As String, ByVal PointsEarned As Global.System.Nullable(Of Decimal), ByVal Totes As Global.System.Nullable(Of Integer), ByVal TALLEBEX As Global.System.Nullable(Of Boolean), ByVal UserName As String, ByVal Password As String, ByVal BuyDown As Global.System.Nullable(Of Boolean), ByVal Original_CustomerID As Integer, ByVal Original_CustomerNumber As String, ByVal Original_Phone As String, ByVal Original_Workphone As String, ByVal Original_Fax As String, ByVal Original_Email As String, ByVal Original_CreditLimit As Global.System.Nullable(Of Decimal), ByVal Original_CreditCardNumber As String, ByVal Original_ExpirationDate As Global.System.Nullable(Of Date), ByVal Original_CardType As String, ByVal Original_ExpirationDateTwo As Global.System.Nullable(Of Date), ByVal Original_ZipCodeOnCard As String, ByVal Original_CVVTwo As String, ByVal Original_PriceLevel As String, ByVal Original_LastStatementDate As Global.System.Nullable(Of Date), ByVal Original_LastStatementBalance As Global.System.Nullable(Of Decimal), ByVal Original_CustomerBalance As Global.System.Nullable(Of Decimal), ByVal Original_Taxable As Global.System.Nullable(Of Boolean), ByVal Original_StreetBill As String, ByVal Original_ZipCodeBill As String, ByVal Original_CityBill As String, ByVal Original_StateBill As String, ByVal Original_CountyBill As String, ByVal Original_CountryBill As String, ByVal Original_NameShip As String, ByVal Original_StreetShip As String, ByVal Original_ZipCodeShip As String, ByVal Original_CityShip As String, ByVal Original_StateShip As String, ByVal Original_CountyShip As String, ByVal Original_CountryShip As String, ByVal Original_AttentionShip As String, ByVal Original_StateLicense As String, ByVal Original_TobaccoLicense As String, ByVal Original_LicenseExpiration As Global.System.Nullable(Of Date), ByVal Original_Balance As Global.System.Nullable(Of Decimal), ByVal Original_LastPaymentAmount As Global.System.Nullable(Of Decimal), ByVal Original_LastPaymentDate As Global.System.Nullable(Of Date), ByVal Original_Ship As String, ByVal Original_Payment As String, ByVal Original_shiptonumber As Global.System.Nullable(Of Integer), ByVal Original_MSA As Global.System.Nullable(Of Boolean), ByVal Original_PointsEarned As Global.System.Nullable(Of Decimal), ByVal Original_Totes As Global.System.Nullable(Of Integer), ByVal Original_TALLEBEX As Global.System.Nullable(Of Boolean), ByVal Original_BuyDown As Global.System.Nullable(Of Boolean), ByVal CustomerID As Integer) As Integer
            ' Index order is fixed by the UpdateCommand's parameter collection. Adding or removing
            ' a column therefore means renumbering every later index in this method.
            If (CustomerNumber Is Nothing) Then
                ' A string of Nothing goes out as DBNull.Value, because SqlClient treats a
                ' parameter whose Value is Nothing as not supplied rather than as NULL.
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CustomerNumber
            End If
            ' Indices 1–4 take CompanyName, FirstName, MiddleName and LastName. There is no "keep
            ' current" input, so Nothing is sent as NULL like any other value.
            If (CompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CompanyName
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = FirstName
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = MiddleName
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = LastName
            End If
            ' Indices 5–9 are Contact, Phone, Workphone, Fax and Email. Each is mapped the same
            ' way: Nothing becomes DBNull, and anything else is sent as given.
            If (Contact Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Contact
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Phone
            End If
            If (Workphone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Workphone
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Fax
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Email
            End If
            ' This is the first Nullable argument. HasValue selects the decimal, otherwise DBNull
            ' is sent. For example, CreditLimit = 1500D sends 1500, while Nothing sends NULL. The
            ' test is reversed from the string fields, but the outcome is the same.
            If (CreditLimit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CreditLimit.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' CreditCardNumber at index 11 is a string, so the test returns to Is Nothing. The
            ' value is sent exactly as supplied; no formatting is applied here.
            If (CreditCardNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CreditCardNumber
            End If
            ' A Date passes through unchanged; only a missing value becomes DBNull.
            If (ExpirationDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = ExpirationDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' Indices 13–21 cover CardType, CardNo, ExpirationDateTwo, FirstNameOnCard,
            ' LastNameOnCard, StreetNumber, ZipCodeOnCard, CVVTwo and PriceLevel, in that order.
            If (CardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CardType
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CardNo
            End If
            ' ExpirationDateTwo at 15 sits between two strings, so this block mixes Is Nothing and
            ' HasValue tests. When editing, each test must match its argument's type.
            If (ExpirationDateTwo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = ExpirationDateTwo.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FirstNameOnCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = FirstNameOnCard
            End If
            If (LastNameOnCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = LastNameOnCard
            End If
            If (StreetNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = StreetNumber
            End If
            If (ZipCodeOnCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = ZipCodeOnCard
            End If
            If (CVVTwo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CVVTwo
            End If
            If (PriceLevel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = PriceLevel
            End If
            ' Indices 22–24 are LastStatementDate, LastStatementBalance and CustomerBalance, all
            ' Nullable. A balance of 0 has a value and is sent as 0, not NULL.
            If (LastStatementDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = LastStatementDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LastStatementBalance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = LastStatementBalance.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CustomerBalance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CustomerBalance.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' Note at index 25 has no Original_ argument, so only its new value is passed.
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Note
            End If
            ' Taxable has three states. Passing False sends False and passing True sends True;
            ' only Nothing sends NULL.
            If (Taxable.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Taxable.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            ' Indices 27–32 carry the billing address, StreetBill through CountryBill. Indices
            ' 33–40 carry the shipping block, NameShip through AttentionShip. Each is a plain
            ' string or NULL.
            If (StreetBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = StreetBill
            End If
            If (ZipCodeBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = ZipCodeBill
            End If
            If (CityBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CityBill
            End If
            If (StateBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = StateBill
            End If
            If (CountyBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CountyBill
            End If
            If (CountryBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CountryBill
            End If
            If (NameShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = NameShip
            End If
            If (StreetShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = StreetShip
            End If
            If (ZipCodeShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = ZipCodeShip
            End If
            If (CityShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CityShip
            End If
            If (StateShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = StateShip
            End If
            If (CountyShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CountyShip
            End If
            If (CountryShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CountryShip
            End If
            If (AttentionShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = AttentionShip
            End If
            ' Indices 41–43 are StateLicense, TobaccoLicense and the Nullable LicenseExpiration.
            If (StateLicense Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = StateLicense
            End If
            If (TobaccoLicense Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = TobaccoLicense
            End If
            If (LicenseExpiration.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = LicenseExpiration.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            ' Indices 44–46 are Balance, LastPaymentAmount and LastPaymentDate. A zero or negative
            ' amount is still a value and goes out unchanged.
            If (Balance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Balance.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentAmount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = LastPaymentAmount.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = LastPaymentDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            ' Ship and Payment are strings at 47–48. shiptonumber at 49 is a Nullable Integer, so
            ' 0 is sent as 0 and only Nothing becomes NULL.
            If (Ship Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Ship
            End If
            If (Payment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Payment
            End If
            If (shiptonumber.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = shiptonumber.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            ' MSA at 50 is a Nullable Boolean; AcceptPromo and ClassofTrade at 51–52 are strings.
            If (MSA.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = MSA.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (AcceptPromo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = AcceptPromo
            End If
            If (ClassofTrade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = ClassofTrade
            End If
            ' PointsEarned (Decimal), Totes (Integer) and TALLEBEX (Boolean) at 53–55 all use the
            ' HasValue test.
            If (PointsEarned.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = PointsEarned.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            ' A Totes count of 0 is a value, so it is sent as 0 rather than NULL.
            If (Totes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Totes.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TALLEBEX.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = TALLEBEX.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            ' UserName and Password at 56–57 are sent exactly as passed, with Nothing as NULL.
            If (UserName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = UserName
            End If
            If (Password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Password
            End If
            ' BuyDown at index 58 is the last new value; from the next slot on, the parameters
            ' hold original values.
            If (BuyDown.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = BuyDown.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            ' Original_CustomerID is a plain Integer. Unlike the other originals, it has no null
            ' flag and fills a single slot.
            Me.Adapter.UpdateCommand.Parameters(59).Value = Original_CustomerID
            ' From here each original takes two slots: a flag of 1 when the original was Nothing
            ' and 0 otherwise, then the value itself or DBNull. For Original_CustomerNumber =
            ' Nothing, slot 60 is 1 and slot 61 is NULL; for "C100", slot 60 is 0 and slot 61 is
            ' "C100". The flag marks a null original separately, because a NULL value never
            ' compares equal in SQL.
            If (Original_CustomerNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0, Object)
            End If
            ' Both tests check the same argument, so the flag and value always agree: flag 1 with
            ' NULL, or flag 0 with the original string.
            If (Original_CustomerNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Original_CustomerNumber
            End If
            ' Pairs continue in column order: Phone 62–63, Workphone 64–65, Fax 66–67, Email
            ' 68–69. CompanyName, FirstName, MiddleName, LastName and Contact have no original
            ' pair, so the originals jump from CustomerNumber straight to Phone.
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0, Object)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Original_Phone
            End If
            If (Original_Workphone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0, Object)
            End If
            If (Original_Workphone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Original_Workphone
            End If
            If (Original_Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0, Object)
            End If
            If (Original_Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Original_Fax
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0, Object)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Original_Email
            End If
            ' For Nullable originals, the flag tests HasValue = False. Original_CreditLimit =
            ' Nothing gives slot 70 = 1 and slot 71 = NULL, while 1500 gives slot 70 = 0 and slot
            ' 71 = 1500.
            If (Original_CreditLimit.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0, Object)
            End If
            If (Original_CreditLimit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Original_CreditLimit.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            ' CreditCardNumber uses 72–73, then ExpirationDate uses 74–75 and CardType uses 76–77.
            ' CardNo has no original pair.
            If (Original_CreditCardNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0, Object)
            End If
            If (Original_CreditCardNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Original_CreditCardNumber
            End If
            If (Original_ExpirationDate.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0, Object)
            End If
            If (Original_ExpirationDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Original_ExpirationDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_CardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0, Object)
            End If
            If (Original_CardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Original_CardType
            End If
            ' ExpirationDateTwo at 78–79 is followed by ZipCodeOnCard at 80–81. FirstNameOnCard,
            ' LastNameOnCard and StreetNumber are skipped because they have no original arguments.
            If (Original_ExpirationDateTwo.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0, Object)
            End If
            If (Original_ExpirationDateTwo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Original_ExpirationDateTwo.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_ZipCodeOnCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0, Object)
            End If
            If (Original_ZipCodeOnCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Original_ZipCodeOnCard
            End If
            ' CVVTwo at 82–83 and PriceLevel at 84–85 finish the card-related originals.
            If (Original_CVVTwo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0, Object)
            End If
            If (Original_CVVTwo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Original_CVVTwo
            End If
            If (Original_PriceLevel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0, Object)
            End If
            If (Original_PriceLevel Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Original_PriceLevel
            End If
            ' The statement and balance originals follow at 86–91. A zero balance gives flag 0 and
            ' value 0, which is distinct from Nothing, which gives flag 1 and NULL.
            If (Original_LastStatementDate.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0, Object)
            End If
            If (Original_LastStatementDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Original_LastStatementDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_LastStatementBalance.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0, Object)
            End If
            If (Original_LastStatementBalance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Original_LastStatementBalance.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomerBalance.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0, Object)
            End If
            If (Original_CustomerBalance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Original_CustomerBalance.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            ' Original_Taxable uses 92–93. False yields flag 0 and value False; only Nothing
            ' yields flag 1 and NULL.
            If (Original_Taxable.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0, Object)
            End If
            If (Original_Taxable.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Original_Taxable.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            ' The billing originals occupy 94–105 as six pairs, StreetBill through CountryBill, in
            ' the same order as their new values at 27–32.
            If (Original_StreetBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0, Object)
            End If
            If (Original_StreetBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Original_StreetBill
            End If
            If (Original_ZipCodeBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0, Object)
            End If
            If (Original_ZipCodeBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Original_ZipCodeBill
            End If
            If (Original_CityBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
            End If
            If (Original_CityBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Original_CityBill
            End If
            If (Original_StateBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
            End If
            If (Original_StateBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Original_StateBill
            End If
            If (Original_CountyBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
            End If
            If (Original_CountyBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Original_CountyBill
            End If
            If (Original_CountryBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
            End If
            If (Original_CountryBill Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Original_CountryBill
            End If
            ' The shipping originals take 106–121: eight pairs from NameShip to AttentionShip,
            ' matching new values 33–40.
            If (Original_NameShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
            End If
            If (Original_NameShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Original_NameShip
            End If
            If (Original_StreetShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
            End If
            If (Original_StreetShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Original_StreetShip
            End If
            If (Original_ZipCodeShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
            End If
            If (Original_ZipCodeShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Original_ZipCodeShip
            End If
            If (Original_CityShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
            End If
            If (Original_CityShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Original_CityShip
            End If
            If (Original_StateShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
            End If
            If (Original_StateShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Original_StateShip
            End If
            If (Original_CountyShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
            End If
            If (Original_CountyShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Original_CountyShip
            End If
            If (Original_CountryShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
            End If
            If (Original_CountryShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Original_CountryShip
            End If
            If (Original_AttentionShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
            End If
            If (Original_AttentionShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Original_AttentionShip
            End If
            ' StateLicense uses 122–123, TobaccoLicense uses 124–125, and the Nullable
            ' LicenseExpiration uses 126–127.
            If (Original_StateLicense Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
            End If
            If (Original_StateLicense Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Original_StateLicense
            End If
            If (Original_TobaccoLicense Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
            End If
            If (Original_TobaccoLicense Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Original_TobaccoLicense
            End If
            If (Original_LicenseExpiration.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
            End If
            If (Original_LicenseExpiration.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = Original_LicenseExpiration.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            ' The Balance, LastPaymentAmount and LastPaymentDate pairs sit at 128–133.
            If (Original_Balance.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
            End If
            If (Original_Balance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = Original_Balance.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_LastPaymentAmount.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
            End If
            If (Original_LastPaymentAmount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = Original_LastPaymentAmount.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_LastPaymentDate.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
            End If
            If (Original_LastPaymentDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = Original_LastPaymentDate.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            ' Ship at 134–135 and Payment at 136–137 are strings, so their flags are driven by Is
            ' Nothing.
            If (Original_Ship Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
            End If
            If (Original_Ship Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Original_Ship
            End If
            If (Original_Payment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
            End If
            If (Original_Payment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Original_Payment
            End If
            ' shiptonumber at 138–139 and MSA at 140–141 are Nullable. AcceptPromo and
            ' ClassofTrade have no original pairs, so slot 142 goes straight to PointsEarned.
            If (Original_shiptonumber.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
            End If
            If (Original_shiptonumber.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = Original_shiptonumber.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_MSA.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
            End If
            If (Original_MSA.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = Original_MSA.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_PointsEarned.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
            End If
            If (Original_PointsEarned.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = Original_PointsEarned.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            ' Totes uses 144–145 and TALLEBEX uses 146–147. UserName and Password have no original
            ' pairs.
            If (Original_Totes.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
            End If
            If (Original_Totes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = Original_Totes.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_TALLEBEX.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
            End If
            If (Original_TALLEBEX.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = Original_TALLEBEX.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            ' BuyDown at 148–149 is the last pair, ending the 45 pairs that began at 60.
            If (Original_BuyDown.HasValue = False) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
            End If
            If (Original_BuyDown.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = Original_BuyDown.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            ' The last slot takes CustomerID. It is independent of Original_CustomerID at 59, so
            ' the caller supplies both even when the key does not change.
            Me.Adapter.UpdateCommand.Parameters(150).Value = CustomerID
            ' The connection's state is captured before anything opens it, so the Finally block
            ' can restore that state.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enum, so the And test checks only the Open bit; a Closed
            ' connection, for example, leads to Open being called.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                ' The connection is opened here because ExecuteNonQuery needs an open connection,
                ' whereas SqlDataAdapter.Update opens a closed one on its own.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try
                ' Returns the number of rows changed; 0 means no row matched. Unlike the DataRow
                ' overloads, a count of 0 raises no DBConcurrencyException, so the caller must
                ' check the result.
                Return Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                ' Only a connection that was Closed on entry is closed again, so a caller that
                ' opened it, for example around a transaction, keeps it open. Finally runs this
                ' step even when the UPDATE throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function

    End Class

End Namespace
