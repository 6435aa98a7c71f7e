' Builds a fixed-width text export of store, inventory and customer purchase data, and handles two
' report buttons that load a report layout and render it in the background. Each button handler
' runs twice: the first call shows the filter panel, stores the button in shared state and sets
' FilterOpen, and the next call clears FilterOpen and does the work unless CancelReport is set.
' The export writes one header line, one line per inventory item, then a store line and grouped
' purchase lines for each customer with purchases in the date range, and ends with a totals line
' built from sums gathered on the way. The MakeFixedLenght helpers pad or cut every field so that
' each field in a line starts at a fixed column.
Imports C1.C1Excel
Imports C1.Win.C1Ribbon
Imports DevExpress.XtraPivotGrid
Imports CalneLix.MainFrame
Imports C1.C1Report
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports System.IO
Imports C1.Win.C1InputPanel

Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Adds "0" on the left until the length reaches num, so "42" with num 5 gives "00042". A
    ''' longer string comes back unchanged, not cut. Because the parameter is ByRef, the caller's
    ''' variable is changed as well.
    ''' </summary>
    Public Function Lpad0(ByRef Str_Renamed As String, ByRef num As Short) As Object
        Do While Len(Str_Renamed) < num
            Str_Renamed = "0" & Str_Renamed
        Loop
        Lpad0 = Str_Renamed
    End Function

    ''' <summary>
    ''' Same as Lpad0 but pads with spaces, so "7" with num 3 gives "  7". The caller's variable is
    ''' changed through ByRef.
    ''' </summary>
    Public Function Lpad(ByRef Str_Renamed As String, ByRef num As Short) As Object
        Do While Len(Str_Renamed) < num
            Str_Renamed = " " & Str_Renamed
        Loop
        Lpad = Str_Renamed
    End Function


    ''' <summary>
    ''' The first call opens the date filter. The second call writes the export file and then offers
    ''' to open it and to start the sending program.
    ''' </summary>
    Private Sub InventoryMSA_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryMSA_New.Click
        Dim x As StreamWriter = Nothing
        Try
            ' Licence levels 1 and 2 only see the restriction dialog, and the handler returns
            ' without exporting.
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frmVersionRestrictionAdd = New frmVersionRestriction
                frmVersionRestrictionAdd.V3 = True
                frmVersionRestrictionAdd.ShowDialog()
                frmVersionRestrictionAdd.Dispose()
                frmVersionRestrictionAdd = Nothing
                Exit Sub
            End If

            ' On the first call the button is stored in b and the label is set for the filter
            ' panel. The export runs only when the handler is called again with FilterOpen already
            ' True.
            If FilterOpen = False Then
                grpDates.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = InventoryMSA_New
                lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            Else
                FilterOpen = False
                If CancelReport <> True Then

                    Dim items As DataTable
                    Dim cust As DataTable
                    Dim pur As DataTable
                    Dim purfiltered As DataView
                    Dim CustomersExist As Boolean
                    Dim EndDate As String
                    Dim StoreName As String
                    Dim StoreAdd1 As String
                    Dim StoreCity As String
                    Dim StoreCountry As String
                    Dim StoreLastN As String
                    Dim StoreFirstN As String
                    Dim StoreCell As String
                    Dim State As String
                    Dim ZipStore As String
                    Dim vxNum As String

                    SaveSetting("TALLEBEX_NET", "Register Setup", "ShoppingCart", "True")

                    ' The file name joins the two date texts with slashes removed and "TO" between
                    ' them, inside an MSA folder under the user's Documents folder. False
                    ' overwrites a file of the same name. If the folder does not exist,
                    ' StreamWriter throws and the Catch block shows the message.
                    x = New StreamWriter(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\" & C1DateEdit1.Text.ToString.Replace("/", "") & "TO" & C1DateEdit2.Text.ToString.Replace("/", "") & ".txt", False)

                    'Get StoreInfo
                    cust = dbConnection.GetHID
                    ' Only the first row of GetHID is used. An empty table throws here, and the
                    ' Catch block reports it.
                    vxNum = cust.Rows(0)("VendorID")
                    ' EndDate comes from the control's DateTime value rather than its text. The
                    ' same yyyyMMdd string is written in both the HID line and the TOT line.
                    EndDate = C1DateEdit2.DateTime.ToString("yyyyMMdd")
                    ' Text fields are left-aligned with trailing spaces and cut to width. A null
                    ' column becomes a run of null characters of the same width, so the column
                    ' positions still hold.
                    StoreName = MakeFixedLenghtRight(cust.Rows(0)("LocationName").ToString().Trim(), 32)
                    StoreAdd1 = MakeFixedLenghtRight(cust.Rows(0)("AddressOne"), 90)
                    StoreCity = MakeFixedLenghtRight(cust.Rows(0)("City"), 25)
                    State = MakeFixedLenghtRight(cust.Rows(0)("State"), 2)
                    ZipStore = MakeFixedLenghtRight(cust.Rows(0)("ZipCode"), 9)
                    StoreCountry = MakeFixedLenghtRight(cust.Rows(0)("Country"), 3)
                    StoreLastN = MakeFixedLenghtRight(cust.Rows(0)("ContactLast"), 20)
                    StoreFirstN = MakeFixedLenghtRight(cust.Rows(0)("ContactFirst"), 20)
                    StoreCell = System.Text.RegularExpressions.Regex.Replace(cust.Rows(0)("ContactNumber").ToString(), "[^0-9]", "")
                    ' Non-digits are removed first, then the digits are padded or cut to 10
                    ' characters so every later field in the HID line keeps its position.
                    StoreCell = MakeFixedLenghtRight(StoreCell, 10)

                    ' The literals and Space runs hold fixed column positions. Changing any field
                    ' width shifts every field after it in the line.
                    x.WriteLine("HID" & vxNum & "TOB " & Space(1) & "W" & EndDate & StoreName & StoreAdd1 & StoreCity & State & ZipStore & StoreCountry & StoreLastN & StoreFirstN & Space(5) & StoreCell & Space(75) & "000100000002" & EndDate & Space(1))

                    ' Writes one BID line for every row GetBID returns. The row count becomes the
                    ' first count in the TOT line.
                    items = dbConnection.GetBID
                    Dim TotalOnHand As Integer = 0
                    For i = 0 To items.Rows.Count - 1
                        Dim temp As String
                        If items.Rows(i)("ItemDescription").ToString().Contains("RED OX TWIST SMALL") Then
                            temp = 1
                        End If

                        ' UPCCode is trimmed and right-aligned with leading spaces. SKU, Units and
                        ' OnHand are right-aligned with leading zeros.
                        Dim UPCCode As String = MakeFixedLenghtLeft(items.Rows(i)("UPCCode"), 14)
                        Dim SKU As String = MakeFixedLenghtLeftZero(items.Rows(i)("SKU"), 14)
                        Dim ItemDescrip As String = MakeFixedLenghtRight(items.Rows(i)("ItemDescription"), 50)
                        Dim PromDescrip As String = MakeFixedLenghtRight(items.Rows(i)("PromDescrip"), 50)
                        Dim Units As String = MakeFixedLenghtLeftZero(items.Rows(i)("Units"), 6)
                        Dim Promotion As String = MakeFixedLenghtLeft(items.Rows(i)("Promotion"), 1)
                        Dim MSACatCode As String = MakeFixedLenghtLeft(items.Rows(i)("MSACatCode"), 6)
                        Dim Discontinued As String = MakeFixedLenghtLeft(items.Rows(i)("DistributerShip"), 1)
                        Dim MPC As String = MakeFixedLenghtRight(items.Rows(i)("MPC"), 10)
                        ' For example, an OnHand of 25 becomes "00000000025". A negative value
                        ' keeps its sign inside the zeros, so -5 becomes "000000000-5".
                        Dim OnHand As String = MakeFixedLenghtLeftZero(items.Rows(i)("OnHand"), 11)
                        ' The raw OnHand value is added for the 003 total in the TOT line. A null
                        ' OnHand is padded safely above but throws here when it is added to the
                        ' Integer.
                        TotalOnHand += items.Rows(i)("OnHand")

                        x.WriteLine("BID" & UPCCode & SKU & ItemDescrip & PromDescrip & Units & Promotion & Space(6) & MSACatCode & Space(26) & Discontinued & MPC & Space(60) & "003" & OnHand)
                    Next i

                    ' These sums feed the TOT line. fTotalNumStores counts customers with at least
                    ' one purchase row, and fTotalUPC counts PUR lines.
                    Dim fTotalNumStores As Integer = 0
                    Dim fTotalQty As Integer = 0
                    Dim fTotalUPC As Integer = 0
                    Dim fTotalCost As Double = 0.0

                    cust = dbConnection.GetCustomers
                    ' One DataView over the date-range purchases is re-filtered for each customer
                    ' instead of querying once per customer.
                    pur = dbConnection.GetPUR(C1DateEdit1.Text, C1DateEdit2.Text)

                    purfiltered = New DataView(pur)

                    For i = 0 To cust.Rows.Count - 1
                        ' The filter compares CustomerID with the bare value, so afterwards the
                        ' view holds only this customer's purchase rows.
                        purfiltered.RowFilter = "CustomerID=" & cust.Rows(i)("CustomerID")

                        ' A customer with no purchase rows in the range writes no SID or PUR lines
                        ' and is not counted.
                        If purfiltered.Count > 0 Then
                            fTotalNumStores += 1

                            ' Both customer-number fields carry the same CustomerID, each padded
                            ' to 8 characters.
                            Dim custNumA As String = MakeFixedLenghtRight(cust.Rows(i)("CustomerID"), 8)
                            Dim custNumB As String = MakeFixedLenghtRight(cust.Rows(i)("CustomerID"), 8)
                            Dim StoreNameB As String = MakeFixedLenghtRight(cust.Rows(i)("CompanyName"), 32)
                            Dim StoreAdd1B As String = MakeFixedLenghtRight(cust.Rows(i)("StreetShip"), 90)
                            Dim StoreCityB As String = MakeFixedLenghtRight(cust.Rows(i)("CityShip"), 25)
                            Dim stateB As String = MakeFixedLenghtRight(cust.Rows(i)("StateShip"), 2)
                            Dim ZipStoreB As String = MakeFixedLenghtRight(cust.Rows(i)("ZipCodeShip"), 9)
                            Dim ClassofTrade As String = MakeFixedLenghtRight(cust.Rows(i)("ClassofTrade"), 20)
                            Dim AceptPromos As String = String.Empty

                            ' A null value or anything other than exactly "Y" becomes "N", so "y"
                            ' also becomes "N" and the field is always one character.
                            If Convert.IsDBNull(cust.Rows(i)("AcceptPromo")) Then
                                AceptPromos = "N"
                            Else
                                AceptPromos = cust.Rows(i)("AcceptPromo")
                                If AceptPromos = "Y" Then
                                    AceptPromos = "Y"
                                Else
                                    AceptPromos = "N"
                                End If
                            End If

                            ' The ship-to state is written twice. Space(266) keeps the promo flag
                            ' at its fixed column.
                            x.WriteLine("SID" & custNumA & custNumB & Space(8) & StoreNameB & Space(8) & StoreAdd1B & StoreCityB & stateB & ZipStoreB & Space(3) & stateB & Space(13) & ClassofTrade & Space(266) & AceptPromos)

                            Dim upc As String = purfiltered(0)("UPCCode").ToString.Trim
                            Dim qty As String = 0
                            Dim cost As String = 0
                            Dim Total As String

                            ' Groups this customer's rows by UPCCode. The first row for a UPC
                            ' creates a tempItem, and later rows add their Qty and replace
                            ' UnitPrice, so the last row's price is used. For example, 2 at 1.50
                            ' then 3 at 1.60 gives qty 5, price 1.60 and total 8.00.
                            Dim _tempGroup As Hashtable = New Hashtable
                            For x1 As Int32 = 0 To purfiltered.Count - 1
                                ' The key is the raw column value, untrimmed. UPC strings that
                                ' differ only in spacing therefore form separate groups.
                                If _tempGroup(purfiltered(x1)("UPCCode")) Is Nothing Then
                                    Dim tempI As tempItem = New tempItem
                                    tempI.UnitPrice = Convert.ToDouble(purfiltered(x1)("UnitPrice"))
                                    tempI.Qty = Convert.ToInt32(purfiltered(x1)("Qty"))
                                    tempI.UPC = purfiltered(x1)("UPCCode")
                                    _tempGroup.Add(purfiltered(x1)("UPCCode"), tempI)
                                Else
                                    Dim _tempI As tempItem
                                    _tempI = _tempGroup(purfiltered(x1)("UPCCode"))
                                    _tempI.UnitPrice = Convert.ToDouble(purfiltered(x1)("UnitPrice"))
                                    _tempI.Qty += Convert.ToInt32(purfiltered(x1)("Qty"))
                                End If
                            Next

                            ' Hashtable enumeration order is not defined, so a customer's PUR
                            ' lines may come out in any order.
                            For Each Sitem As DictionaryEntry In _tempGroup
                                Dim itm As tempItem = Sitem.Value
                                upc = itm.UPC
                                cost = itm.UnitPrice
                                qty = itm.Qty
                                ' qty and cost are Strings here. The multiplication converts them
                                ' to numbers, and the product is stored back as text.
                                Total = (qty * cost)
                                ' fTotalCost adds the unrounded product. Rounding to two decimals
                                ' happens only when the TOT line is formatted, so the grand total
                                ' can differ slightly from the sum of the rounded PUR totals.
                                fTotalCost += Total
                                fTotalQty += qty
                                upc = MakeFixedLenghtLeftZero(upc, 14)
                                qty = MakeFixedLenghtLeftZero(qty, 11)
                                cost = Convert.ToDouble(cost).ToString("#.00")
                                ' "#.00" gives two decimals and drops a leading zero below 1, so
                                ' 0.5 becomes ".50". A total of 8 becomes "8.00" and then
                                ' "00000008.00" after padding to 11 characters.
                                Total = Convert.ToDouble(Total).ToString("#.00")
                                Total = MakeFixedLenghtLeftZero(Total, 11)

                                ' Each PUR line adds one, so the same UPC bought by two customers
                                ' counts twice.
                                fTotalUPC += 1
                                ' "001" marks the quantity and "002" the extended total, the same
                                ' tags the TOT line uses for their sums.
                                x.WriteLine("PUR" & custNumA & custNumB & Space(8) & upc & Space(61) & "001" & qty & "002" & Total)
                            Next

                            CustomersExist = False
                        End If

                    Next i

                    purfiltered.RowFilter = ""
                    ' The item count equals the number of BID lines written.
                    Dim TtL1 As String = MakeFixedLenghtLeftZero(items.Rows.Count.ToString, 9)
                    Dim TtLActLoc As String = MakeFixedLenghtLeftZero(fTotalNumStores.ToString, 9)
                    Dim TtLTransLoc As String = MakeFixedLenghtLeftZero(fTotalUPC, 9)
                    Dim SumQTY As String = MakeFixedLenghtLeftZero(fTotalQty.ToString, 15)
                    ' The grand total uses the two-decimal form of the PUR totals. A value longer
                    ' than 15 characters is cut to its first 15.
                    Dim TtLTrans As String = MakeFixedLenghtLeftZero(fTotalCost.ToString("0.00"), 15)
                    Dim TtLUnits As String = MakeFixedLenghtLeftZero(TotalOnHand.ToString, 15)
                    ' The TOT line repeats the vendor number and end date from the HID line,
                    ' followed by the counts and the tagged sums.
                    x.WriteLine("TOT" & vxNum & EndDate & TtL1 & TtLActLoc & TtLTransLoc & Space(40) & "001" & SumQTY & "002" & TtLTrans & "003" & TtLUnits)
                    ' The writer is closed before the prompts so the file is complete when Notepad
                    ' opens it.
                    x.Close()


                    ' frmError serves as a yes/no prompt. Result is preset to True and read after
                    ' the dialog closes, and False means the user declined.
                    Dim CheckSaved As frmError
                    CheckSaved = New frmError
                    CheckSaved.Result = True
                    CheckSaved.message = "Would you like to view the current MSA File..."
                    CheckSaved.Header = "MSA"
                    CheckSaved.ShowDialog()
                    If CheckSaved.Result = False Then
                        CheckSaved.Dispose()
                        CheckSaved = Nothing
                    Else
                        ' Opens the same path the writer used, rebuilt from the two date texts.
                        Shell("notepad " & System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\MSA\" & C1DateEdit1.Text.ToString.Replace("/", "") & "TO" & C1DateEdit2.Text.ToString.Replace("/", "") & ".txt", AppWinStyle.NormalFocus)
                        CheckSaved.Dispose()
                        CheckSaved = Nothing
                    End If

                    Dim sep() As Char = {":"c}
                    ' Takes the drive letter of the application folder. For example, "C:\App\bin"
                    ' splits to "C", which gives "C:\".
                    Dim DirectoryName As String = My.Application.Info.DirectoryPath.Split(sep, StringSplitOptions.RemoveEmptyEntries)(0) & ":\"
                    Dim CheckSend As frmError
                    CheckSend = New frmError
                    CheckSend.Result = True
                    CheckSend.message = "Are you Ready to send the file now..."
                    CheckSend.Header = "MSA"
                    CheckSend.ShowDialog()
                    If CheckSend.Result = False Then
                        CheckSend.Dispose()
                        CheckSend = Nothing
                    Else
                        ' Looks in Program Files and then in Program Files (x86) on that drive. If
                        ' neither copy exists, nothing runs and no message is shown.
                        If File.Exists(DirectoryName & "Program Files\idt\idt.exe") Then
                            Shell(DirectoryName & "Program Files\idt\idt.exe", AppWinStyle.MinimizedFocus)
                        Else
                            If File.Exists(DirectoryName & "Program Files (x86)\idt\idt.exe") Then
                                Shell(DirectoryName & "Program Files (x86)\idt\idt.exe", AppWinStyle.MinimizedFocus)
                            End If
                        End If
                        CheckSend.Dispose()
                        CheckSend = Nothing
                    End If
                Else
                    ' When the filter was cancelled, no file is created.
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Closing the writer here releases the file handle. Whatever was written before the
            ' error stays in the file.
            If x IsNot Nothing Then
                x.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Left-aligns text by padding with spaces on the right or cutting to FixedSize, with no
    ''' trimming. For example, "Main" with 6 gives "Main  " and "Broadway" with 4 gives "Broa".
    ''' DBNull gives FixedSize null characters, while Nothing throws at ToString.
    ''' </summary>
    Public Function MakeFixedLenghtRight(ByVal fieldValue As Object, ByVal FixedSize As Integer) As Object
        If Convert.IsDBNull(fieldValue) Then
            fieldValue = New [String](CChar(vbNullChar), FixedSize)
            Return fieldValue
        End If
        If fieldValue.ToString.Length < FixedSize Then
            fieldValue = fieldValue.ToString.PadRight(FixedSize)

            Return fieldValue
        End If
        If fieldValue.ToString.Length > FixedSize Then
            fieldValue = fieldValue.ToString.Substring(0, FixedSize)

            Return fieldValue
        End If

        Return fieldValue
    End Function

    ''' <summary>
    ''' Pads with "0" on the right, so "12" with 5 gives "12000". DBNull gives all zeros, and longer
    ''' text keeps its first FixedSize characters.
    ''' </summary>
    Public Function MakeFixedLenghtRightZero(ByVal fieldValue As Object, ByVal FixedSize As Integer) As Object
        If Convert.IsDBNull(fieldValue) Then
            fieldValue = New [String]("0"c, FixedSize)

            Return fieldValue
        End If
        If fieldValue.ToString.Length < FixedSize Then
            fieldValue = fieldValue.ToString.PadRight(FixedSize, "0"c)

            Return fieldValue
        End If
        If fieldValue.ToString.Length > FixedSize Then
            fieldValue = fieldValue.ToString.Substring(0, FixedSize)

            Return fieldValue
        End If

        Return fieldValue.ToString
    End Function

    ''' <summary>
    ''' Trims first, then right-aligns with leading spaces, so " 42 " with 5 gives "   42". Longer
    ''' trimmed text keeps its leftmost characters.
    ''' </summary>
    Public Function MakeFixedLenghtLeft(ByVal fieldValue As Object, ByVal FixedSize As Integer) As Object
        If Convert.IsDBNull(fieldValue) Then
            fieldValue = New [String](CChar(vbNullChar), FixedSize)

            Return fieldValue
        End If
        If fieldValue.ToString.Trim.Length < FixedSize Then
            fieldValue = fieldValue.ToString.Trim.PadLeft(FixedSize)

            Return fieldValue
        End If
        If fieldValue.ToString.Trim.Length > FixedSize Then
            fieldValue = fieldValue.ToString.Trim.Substring(0, FixedSize)

            Return fieldValue
        End If

        Return fieldValue.ToString
    End Function

    ''' <summary>
    ''' Trims, then pads with leading zeros, so "7" with 4 gives "0007". Longer text is cut to its
    ''' leftmost characters, so "123456" with 4 gives "1234".
    ''' </summary>
    Public Function MakeFixedLenghtLeftZero(ByVal fieldValue As Object, ByVal FixedSize As Integer) As Object
        If Convert.IsDBNull(fieldValue) Then
            fieldValue = New [String]("0"c, FixedSize)

            Return fieldValue
        End If
        If fieldValue.ToString.Trim.Length < FixedSize Then
            fieldValue = fieldValue.ToString.Trim.PadLeft(FixedSize, "0"c)

            Return fieldValue
        End If
        If fieldValue.ToString.Trim.Length > FixedSize Then
            fieldValue = fieldValue.ToString.Trim.Substring(0, FixedSize)

            Return fieldValue
        End If

        Return fieldValue.ToString
    End Function

    ''' <summary>
    ''' Only licence level 1 is restricted here. The first call loads the DepartmentDetailedSales
    ''' layout and shows the date and department filters, and the second call applies them and
    ''' starts rendering.
    ''' </summary>
    Private Sub deptSalesDetailed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deptSalesDetailed.Click
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frmVersionRestrictionAdd = New frmVersionRestriction
                frmVersionRestrictionAdd.V2 = True
                frmVersionRestrictionAdd.V3 = True
                frmVersionRestrictionAdd.ShowDialog()
                frmVersionRestrictionAdd.Dispose()
                frmVersionRestrictionAdd = Nothing
                Exit Sub
            End If
            If FilterOpen = False Then
                ' The same C1Report1 is shared by every report button. Loading another layout is
                ' refused while an earlier render is still running.
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\DepartmentReports.xml", "DepartmentDetailedSales")

                grpDates.Visible = True
                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                b = deptSalesDetailed
                lblReportName.Text = "Report Filter - " & b.Text.Trim
                Exit Sub
            Else
                FilterOpen = False
                If CancelReport <> True Then

                    Dim Result As String = String.Empty
                    ' The date filter and department filter are combined by BuildFilterString. The
                    ' result replaces the "?" placeholder in the layout's RecordSource, so the
                    ' query must contain "?".
                    Result = BuildFilterString(Result, FilterInvoiceDate)
                    Result = BuildFilterString(Result, FilterDept)

                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                    C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", Result)
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    ' The report fields show the filter choices that were captured when the filter
                    ' was applied.
                    C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                    C1Report1.Fields("Department").Value = ReportDept

                    ' Rendering runs on BackgroundWorker1. If the worker is still busy,
                    ' RunWorkerAsync throws, and the Catch block shows the message.
                    BackgroundWorker1.RunWorkerAsync()

                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    ''' <summary>
    ''' Has no licence check and shows only the department filter. It stores the button in SB rather
    ''' than b.
    ''' </summary>
    Private Sub inventorystockvalue1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inventorystockvalue1.Click
        Try
            If FilterOpen = False Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If

                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\InventoryReports.xml", "StockValue")

                grpDeptFilter.Visible = True
                showonlyFilter()
                FilterOpen = True
                SB = inventorystockvalue1
                lblReportName.Text = "Report Filter - " & SB.Text.Trim
                Exit Sub
            Else
                FilterOpen = False
                If CancelReport <> True Then

                    Dim Result As String = String.Empty
                    Result = BuildFilterString(Result, FilterDept)

                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                    ' The department filter is applied through DataSource.Filter rather than by
                    ' replacing a placeholder in RecordSource.
                    C1Report1.DataSource.Filter = Result
                    C1Report1.DataSource.CommandTimeOut = 99999999
                    C1Report1.Fields("Department").Value = ReportDept

                    BackgroundWorker1.RunWorkerAsync()

                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
End Class
