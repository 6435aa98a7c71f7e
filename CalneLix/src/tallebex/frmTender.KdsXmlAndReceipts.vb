' Builds kitchen display order files as XML text from a table of invoice rows, and prints receipts
' through the shared C1Report1 report. KDSXMLALL writes the Monitor5 order file and then passes
' the same table to KDSXMLOther, which writes a second order file for category 8 and 9 rows. The
' receipt methods first check whether C1Report1 is busy. If it is, they set their own Print_ flag,
' start TimerDelayReceipt and return. Otherwise they load a named layout from Invoices.xml under
' My Documents, set the report connection, put the invoice number in place of the ? placeholders,
' set copies and printer, and print. Kitchen2 prints nothing; it only sets Dother from the
' departments in the current invoice grid, and every failure here ends in a message box.
Option Strict Off

Imports System.IO
Imports System.Text
Imports System.Threading
Imports C1.C1Excel
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Turns the rows into one order for Monitor5. A row with ItemType "Standard" and Category "1"
    ''' opens an &lt;Item&gt;, and each later non-Standard row with Category 2 to 9 is appended
    ''' inside it as a &lt;Condiment&gt;, each category with its own colour pair. An open item is
    ''' closed later, when the next item starts or after the loop. The table must have DailyNumber,
    ''' NOTES, InvoiceDetailID, KDSDescription, Category, Qty, ItemType and Guest columns, or the
    ''' lookup throws into the catch.
    ''' </summary>
    Sub KDSXMLALL(ByVal ds As DataTable)
        Try

            ' These are declared outside the loop and set only from non-null cells, so a DBNull
            ' cell keeps the previous row's value, or the empty string on the first row.
            Dim InvoiceDetailID1 As String = String.Empty
            Dim KDSDescription As String = String.Empty
            Dim Category As String = String.Empty
            Dim Qty As String = String.Empty
            Dim ItemType As String = String.Empty
            Dim DailyNumber As String = String.Empty
            Dim Guest As String = String.Empty
            ' Holds the previous row's ItemType; the exact text Standard makes the next Standard
            ' row close the current item before opening its own.
            Dim PrevItemType As String = String.Empty

            Dim KDSOrderType As String = InvoicesOrderStatus

            Dim xmlString As String = String.Empty


            If ds.Rows.Count > 0 Then
                ' The markup is built by plain string concatenation, so element order here is
                ' exactly what is written; StreamWriter's default UTF-8 encoding matches this
                ' declaration.
                xmlString = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>" & vbCrLf
                xmlString &= "<Transaction>" & vbCrLf
                xmlString &= "<Order>" & vbCrLf

                ' Order-level values come from the first row only.
                If Not Convert.IsDBNull(ds.Rows(0).Item("DailyNumber")) Then
                    DailyNumber = CType(ds.Rows(0).Item("DailyNumber"), String)
                End If

                ' The order ID and the file name share one pattern; daily number 12 and invoice
                ' 3401 give ID 12-5-3401 and file 12-5-3401.XML.
                xmlString &= "<ID>" & DailyNumber & "-5-" & invoice_id & "</ID>" & vbCrLf
                xmlString &= "<TransType>1</TransType>" & vbCrLf
                xmlString &= "<OrderStatus>1</OrderStatus>" & vbCrLf
                xmlString &= "<OrderType>" & KDSOrderType & "</OrderType>" & vbCrLf
                xmlString &= "<ServerName>" & My.Settings.RegisterSetup_LastUserName & "</ServerName>" & vbCrLf

                ' The null check uses NOTES and the read uses Notes; DataTable looks up column
                ' names without regard to case when only one column matches, so both reach the
                ' same column. The note is escaped with SecurityElement.Escape so that markup
                ' characters in it stay text.
                If Not Convert.IsDBNull(ds.Rows(0).Item("NOTES")) Then
                    Dim kitchenMessage = System.Security.SecurityElement.Escape(CType(ds.Rows(0).Item("Notes"), String))
                    xmlString &= "<OrderMessages>" & vbCrLf
                    xmlString &= "<Count>1</Count>" & vbCrLf
                    xmlString &= "<S0>" & kitchenMessage & "</S0>" & vbCrLf
                    xmlString &= "</OrderMessages>" & vbCrLf
                End If

                For i As Integer = 0 To ds.Rows.Count - 1
                    If Not Convert.IsDBNull(ds.Rows(i).Item("InvoiceDetailID")) Then
                        InvoiceDetailID1 = CType(ds.Rows(i).Item("InvoiceDetailID"), String)

                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("KDSDescription")) Then
                        KDSDescription = System.Security.SecurityElement.Escape(CType(ds.Rows(i).Item("KDSDescription"), String))
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("Category")) Then
                        Category = CType(ds.Rows(i).Item("Category"), String)
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("Qty")) Then
                        Qty = CType(ds.Rows(i).Item("Qty"), String)
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("ItemType")) Then
                        ItemType = CType(ds.Rows(i).Item("ItemType"), String)
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("Guest")) Then
                        Guest = System.Security.SecurityElement.Escape(CType(ds.Rows(i).Item("Guest"), String))
                    End If

                    ' A Standard row with any category other than 1 writes nothing.
                    If ItemType = "Standard" Then
                        If Category = "1" Then

                            ' All three closing checks skip when the text already ends with
                            ' </Item>, or with </ServerName> or </OrderMessages>, where the header
                            ' ends, so no </Item> comes before the first item or twice in a row.
                            ' This first check closes an item whose last child is a condiment.
                            If xmlString.Trim.EndsWith("</Condiment>") Then
                                If (Not xmlString.Trim.EndsWith("</Item>")) _
                                    And (Not xmlString.Trim.EndsWith("</ServerName>")) _
                                    And (Not xmlString.Trim.EndsWith("</OrderMessages>")) Then
                                    xmlString &= "</Item>" & vbCrLf
                                End If
                            End If

                            ' This check handles two item rows in a row, where the earlier item
                            ' ends with </PreModifier>. Trace: rows Standard/1, modifier/2,
                            ' Standard/1 produce <Item>…</PreModifier>, then
                            ' <Condiment>…</Condiment>, then the first check adds </Item> before
                            ' the second <Item>.
                            If PrevItemType = "Standard" Then
                                If (Not xmlString.Trim.EndsWith("</Item>")) _
                                And (Not xmlString.Trim.EndsWith("</ServerName>")) _
                                And (Not xmlString.Trim.EndsWith("</OrderMessages>")) Then
                                    xmlString &= "</Item>" & vbCrLf
                                End If
                            End If

                            ' Closes the item when the text ends right at an item's own colour
                            ' line.
                            If (Not xmlString.Trim.EndsWith("</Item>")) _
                                    And (Not xmlString.Trim.EndsWith("</ServerName>")) _
                                    And (Not xmlString.Trim.EndsWith("</OrderMessages>")) Then
                                If xmlString.Trim.EndsWith("<Color  BG=" & Chr(34) & "35" & Chr(34) & " FG=" & Chr(34) & "239" & Chr(34) & "></Color>") Then
                                    xmlString &= "</Item>" & vbCrLf
                                End If
                            End If

                            ' The item is left open after </PreModifier> so that the condiment
                            ' rows that follow land inside it; the guest is its single
                            ' pre-modifier.
                            xmlString &= "<Item>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Quantity>" & Qty & "</Quantity>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "35" & Chr(34) & " FG=" & Chr(34) & "239" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "<PreModifier>" & vbCrLf
                            xmlString &= "<Count>1</Count>" & vbCrLf
                            xmlString &= "<S0>" & Guest & "</S0>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "224" & Chr(34) & " FG=" & Chr(34) & "239" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</PreModifier>" & vbCrLf
                            PrevItemType = "Standard"
                        End If

                    Else
                        ' Every row whose ItemType is not Standard comes here. Categories 2 to 9
                        ' each append a condiment with a fixed colour pair to whatever is open,
                        ' and any other category writes nothing.
                        If Category = "2" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "15" & Chr(34) & " FG=" & Chr(34) & "224" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If

                        If Category = "3" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "3" & Chr(34) & " FG=" & Chr(34) & "224" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If

                        If Category = "4" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "31" & Chr(34) & " FG=" & Chr(34) & "4" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If

                        If Category = "5" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "17" & Chr(34) & " FG=" & Chr(34) & "35" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If

                        If Category = "6" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "48" & Chr(34) & " FG=" & Chr(34) & "71" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If

                        If Category = "7" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "185" & Chr(34) & " FG=" & Chr(34) & "224" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If

                        If Category = "8" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "5" & Chr(34) & " FG=" & Chr(34) & "224" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                            PrevItemType = "QTY"
                        End If


                        ' Unlike categories 2 to 8 this branch sets no PrevItemType, but the
                        ' assignment after the branches sets it anyway.
                        If Category = "9" Then
                            xmlString &= "<Condiment>" & vbCrLf
                            xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                            xmlString &= "<TransType>1</TransType>" & vbCrLf
                            xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                            xmlString &= "<Category>Monitor5</Category>" & vbCrLf
                            xmlString &= "<Color  BG=" & Chr(34) & "89" & Chr(34) & " FG=" & Chr(34) & "239" & Chr(34) & "></Color>" & vbCrLf
                            xmlString &= "</Condiment>" & vbCrLf
                        End If
                    End If
                    ' This overwrites the Standard and QTY values set in the branches, so the next
                    ' row always compares against this row's raw ItemType.
                    PrevItemType = ItemType
                Next

                ' After the last row, a still-open item is closed unless the text already ends
                ' with </Item> or with the header.
                If (Not xmlString.Trim.EndsWith("</Condiment>")) Or (Not xmlString.Trim.EndsWith("</Item>")) Then
                    If (Not xmlString.Trim.EndsWith("</Item>")) _
                      And (Not xmlString.Trim.EndsWith("</ServerName>")) _
                      And (Not xmlString.Trim.EndsWith("</OrderMessages>")) Then
                        xmlString &= "</Item>" & vbCrLf
                    End If
                End If
                xmlString &= "</Order>" & vbCrLf
                xmlString &= "</Transaction>" & vbCrLf

                ' When no Standard/1 row was found, no Monitor5 file is written, but KDSXMLOther
                ' still runs, so category 8 and 9 rows still reach their own file.
                If Not xmlString.Trim.Contains("<Item>") Then
                    KDSXMLOther(ds)
                    Exit Sub
                End If

                ' The file goes into the folder in KDSdumpPath; passing False to StreamWriter
                ' replaces any file of the same name, so sending the same invoice again overwrites
                ' its earlier order file.
                Dim KDSstr = My.Settings.KDSdumpPath
                Dim filexmlname As String = (DailyNumber & "-5-" & invoice_id) & ".XML"
                Dim objWriter As New System.IO.StreamWriter(KDSstr & "\\" & filexmlname, False)
                objWriter.Write(xmlString)
                objWriter.Close()

                ' Both ways out of a non-empty table call KDSXMLOther with the same rows, unless
                ' an exception came first.
                KDSXMLOther(ds)
            End If
        Catch ex As Exception
            ' Any failure, such as a missing column or a dump folder that cannot be written, is
            ' only shown to the user.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds a second order from the same rows, with ID and file name DailyNumber-2-invoice_id,
    ''' regardless of ItemType. Each Category "8" row becomes a complete item for Monitor2 with the
    ''' guest as pre-modifier, and each Category "9" row a complete item for Monitor3. Each item is
    ''' closed as soon as it is written, so no open-item tracking is needed.
    ''' </summary>
    Sub KDSXMLOther(ByVal ds As DataTable)
        Try

            Dim InvoiceDetailID1 As String = String.Empty
            Dim KDSDescription As String = String.Empty
            Dim Category As String = String.Empty
            Dim Qty As String = String.Empty
            Dim DailyNumber As String = String.Empty
            Dim Guest As String = String.Empty

            Dim KDSOrderType As String = InvoicesOrderStatus

            Dim xmlString As String = String.Empty


            If ds.Rows.Count > 0 Then
                xmlString = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>" & vbCrLf
                xmlString &= "<Transaction>" & vbCrLf
                xmlString &= "<Order>" & vbCrLf

                If Not Convert.IsDBNull(ds.Rows(0).Item("DailyNumber")) Then
                    DailyNumber = CType(ds.Rows(0).Item("DailyNumber"), String)
                End If

                xmlString &= "<ID>" & DailyNumber & "-2-" & invoice_id & "</ID>" & vbCrLf
                xmlString &= "<TransType>1</TransType>" & vbCrLf
                xmlString &= "<OrderStatus>1</OrderStatus>" & vbCrLf
                xmlString &= "<OrderType>" & KDSOrderType & "</OrderType>" & vbCrLf
                xmlString &= "<ServerName>" & My.Settings.RegisterSetup_LastUserName & "</ServerName>" & vbCrLf


                If Not Convert.IsDBNull(ds.Rows(0).Item("NOTES")) Then
                    Dim kitchenMessage = System.Security.SecurityElement.Escape(CType(ds.Rows(0).Item("Notes"), String))
                    xmlString &= "<OrderMessages>" & vbCrLf
                    xmlString &= "<Count>1</Count>" & vbCrLf
                    xmlString &= "<S0>" & kitchenMessage & "</S0>" & vbCrLf
                    xmlString &= "</OrderMessages>" & vbCrLf
                End If

                ' The same carry-over rule holds: a DBNull cell keeps the value from the previous
                ' row.
                For i As Integer = 0 To ds.Rows.Count - 1
                    If Not Convert.IsDBNull(ds.Rows(i).Item("InvoiceDetailID")) Then
                        InvoiceDetailID1 = CType(ds.Rows(i).Item("InvoiceDetailID"), String)

                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("KDSDescription")) Then
                        KDSDescription = System.Security.SecurityElement.Escape(CType(ds.Rows(i).Item("KDSDescription"), String))
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("Category")) Then
                        Category = CType(ds.Rows(i).Item("Category"), String)
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i).Item("Qty")) Then
                        Qty = CType(ds.Rows(i).Item("Qty"), String)
                    End If


                    If Not Convert.IsDBNull(ds.Rows(i).Item("Guest")) Then
                        Guest = System.Security.SecurityElement.Escape(CType(ds.Rows(i).Item("Guest"), String))
                    End If

                    If Category = "8" Then
                        xmlString &= "<Item>" & vbCrLf
                        xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                        xmlString &= "<TransType>1</TransType>" & vbCrLf
                        xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                        xmlString &= "<Category>Monitor2</Category>" & vbCrLf
                        xmlString &= "<Color  BG=" & Chr(34) & "5" & Chr(34) & " FG=" & Chr(34) & "224" & Chr(34) & "></Color>" & vbCrLf

                        xmlString &= "<PreModifier>" & vbCrLf
                        xmlString &= "<Count>1</Count>" & vbCrLf
                        xmlString &= "<S0>" & Guest & "</S0>" & vbCrLf
                        xmlString &= "<Color  BG=" & Chr(34) & "224" & Chr(34) & " FG=" & Chr(34) & "239" & Chr(34) & "></Color>" & vbCrLf
                        xmlString &= "</PreModifier>" & vbCrLf
                        xmlString &= "</Item>" & vbCrLf

                    End If

                    If Category = "9" Then
                        xmlString &= "<Item>" & vbCrLf
                        xmlString &= "<ID>" & InvoiceDetailID1 & "</ID>" & vbCrLf
                        xmlString &= "<TransType>1</TransType>" & vbCrLf
                        xmlString &= "<Name>" & KDSDescription & "</Name>" & vbCrLf
                        xmlString &= "<Category>Monitor3</Category>" & vbCrLf
                        xmlString &= "<Color  BG=" & Chr(34) & "89" & Chr(34) & " FG=" & Chr(34) & "239" & Chr(34) & "></Color>" & vbCrLf
                        xmlString &= "</Item>" & vbCrLf

                    End If

                Next

                xmlString &= "</Order>" & vbCrLf
                xmlString &= "</Transaction>" & vbCrLf

                ' When no row has category 8 or 9, the method returns without writing, so no file
                ' with only a header appears.
                If Not xmlString.Trim.Contains("<Item>") Then
                    Exit Sub
                End If

                Dim KDSstr = My.Settings.KDSdumpPath
                Dim filexmlname As String = (DailyNumber & "-2-" & invoice_id) & ".XML"
                Dim objWriter As New System.IO.StreamWriter(KDSstr & "\\" & filexmlname, False)
                objWriter.Write(xmlString)
                objWriter.Close()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the CreditCardSlip layout, but only when at least one of the credit, debit or EBT
    ''' tenders is non-zero and ReceiptSetup_UseReport16 is on.
    ''' </summary>
    Sub CREDITCARDRECEIPT()
        Try
            ' C1Report1 is shared by every receipt method here. While it renders, the request is
            ' recorded in Print_CreditSlip, TimerDelayReceipt is started, and the method returns
            ' without clearing CashSkipped2.
            If C1Report1.IsBusy Then
                Me.Text &= " ***Warning**  Report busy rendering"
                Print_CreditSlip = True
                TimerDelayReceipt.Start()
                Exit Sub
            End If

            If (Not Tender_Credit = 0) Or (Not Tender_Debit = 0) Or (Not Tender_EBTCash = 0) Or (Not Tender_EBTFood = 0) Then
                If My.Settings.ReceiptSetup_UseReport16 Then

                    ' Load report definition from Xml file 
                    C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "CreditCardSlip")

                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    ' String.Replace swaps every ? in the stored record source for the invoice
                    ' number, so the layout's query carries its filter as ? placeholders.
                    C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", InvoiceNumber)

                    ' PrinterSettings.Copies is a Short, so the setting is narrowed with CType; a
                    ' value above 32767 throws and ends in the catch.
                    C1Report1.Document.PrinterSettings.Copies = CType(My.Settings.ReceiptSetup_Copies16, Short)
                    C1Report1.Document.PrinterSettings.Collate = True
                    C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter1

                    C1Report1.Document.Print()
                End If
            End If
            ' This is cleared whether or not anything printed, but not after the busy return or an
            ' exception.
            CashSkipped2 = False
        Catch ex As Exception
            ' The dialog title is the name of the running method, which tells apart errors from
            ' the receipt methods.
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' With UseOPOS on, printing goes entirely through OPOSPrint, and the busy check, the report
    ''' path and the CashSkipped2 reset are all skipped.
    ''' </summary>
    Sub CashReceipt()
        Try
            If My.Settings.UseOPOS = True Then
                OPOSPrint()
                Exit Sub
            End If


            ' Unlike the other receipt methods, the busy case here leaves the window title
            ' unchanged.
            If C1Report1.IsBusy Then
                Print_CashReceipt = True
                TimerDelayReceipt.Start()
                Exit Sub
            End If

            If My.Settings.ReceiptSetup_UseReport1 Then

                ' The layout name comes from InvoiceSetupTemplate, so the filters below must fit
                ' whatever query that layout stores.
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", My.Settings.InvoiceSetupTemplate)

                ' Only the CashReceipt40_4 and CashReceipt40_5 layouts get their SUB_CREDIT
                ' subreport filtered here, by Invoices.InvoiceID, while the main report uses
                ' InvoiceDetails.OrderID. For invoice 3401, the two ? become Invoices.InvoiceID =
                ' 3401 and InvoiceDetails.OrderID = 3401.
                If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then
                    C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                    C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", "Invoices.InvoiceID = " & InvoiceNumber)
                End If

                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()

                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & InvoiceNumber)

                If My.Settings.InvoiceSetupUseLogo Then
                    C1Report1.Fields("Logo").Picture = My.Settings.InvoiceSetupLogoPath
                End If

                ' Field6 is only ever switched on here, so with no WIC amount tendered its
                ' visibility is whatever the layout defines.
                If Not WicTenderedAmount = 0 Then
                    C1Report1.Fields("Field6").Visible = True
                End If

                C1Report1.Document.PrinterSettings.Copies = CType(My.Settings.ReceiptSetup_Copies1, Short)
                C1Report1.Document.PrinterSettings.Collate = True

                C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter1

                C1Report1.Document.Print()
            End If
            CashSkipped2 = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the PackingList layout on PrinterSetupPrinter2, following the same busy check and ?
    ''' substitution as the credit slip.
    ''' </summary>
    Sub PackingList()
        Try
            If C1Report1.IsBusy Then
                Me.Text &= " ***Warning**  Report busy rendering"
                Print_PackingReceipt = True
                TimerDelayReceipt.Start()
                Exit Sub
            End If
            If My.Settings.ReceiptSetup_UseReport2 Then
                C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "PackingList")

                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", InvoiceNumber)
                C1Report1.Document.PrinterSettings.Copies = CType(My.Settings.ReceiptSetup_Copies2, Short)
                C1Report1.Document.PrinterSettings.Collate = True

                C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter2

                C1Report1.Document.Print()

                ' BeginInvoke queues ShowCommandButton on the form's UI thread and returns at
                ' once, so the packing list button is shown only after this method has finished.
                Me.BeginInvoke(New ShowControl(AddressOf ShowCommandButton), New Object() {Me.cmdPackingList})
            End If
            PackingListSkipped2 = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads receipt setup 4 and the current invoice grid to set Dother; no report is printed here.
    ''' With ReceiptSetup_UseReport4 off, Dother is set to True without looking at the grid.
    ''' </summary>
    Sub Kitchen2()
        Try

            If C1Report1.IsBusy Then
                Me.Text &= " ***Warning**  Report busy rendering"
                Print_Kitchen2Receipt = True
                TimerDelayReceipt.Start()
                Exit Sub
            End If

            ' Row 0 of this result is read below, so setup 4 must return at least one row, or the
            ' index throws into the catch.
            Dim ds = dbConnection.GetReceiptSetup(4)

            If My.Settings.ReceiptSetup_UseReport4 Then

                Dim Department1 As String = String.Empty
                Dim Department2 As String = String.Empty
                Dim InputBlank As Boolean = False
                ' When DepartmentSortFrom is DBNull, Dother is left as it was. A DBNull
                ' DepartmentSortTO gives an empty second department.
                If IsDBNull(ds.Rows(0).Item("DepartmentSortFrom")) Then
                    InputBlank = True
                Else
                    Department1 = CType(ds.Rows(0).Item("DepartmentSortFrom"), String)
                    Department2 = ds.Rows(0).Item("DepartmentSortTO").ToString
                End If

                Dim DepartmentEntered1 As Boolean = False
                Dim DepartmentEntered2 As Boolean = False

                If Not InputBlank Then


                    Dim whilecnt As Integer
                    ' Grid row 0 is skipped, and each Department cell is compared, trimmed,
                    ' against both trimmed setup departments.
                    If My.Settings.RegisterSetupClassicMode Then
                        ' In classic mode every row is scanned, and Dother can only become True
                        ' here. A grid whose rows all match one of the two departments leaves
                        ' Dother as it was before the call.
                        For whilecnt = 1 To FormClassic.flexGridInvoice.Rows.Count - 1
                            If FormClassic.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department1.Trim) Then
                                DepartmentEntered1 = True
                            End If
                            If FormClassic.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department2.Trim) Then
                                DepartmentEntered2 = True
                            End If

                            If (Not FormClassic.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department2.Trim)) _
                            And (Not FormClassic.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department1.Trim)) Then
                                Dother = True
                            End If

                        Next
                    Else
                        ' In touch mode, rows whose description contains "Discount  = " are
                        ' skipped. The first row outside both departments sets Dother True and
                        ' returns at once, skipping the Kictchen2Skipped2 reset. Each matching row
                        ' sets it False. With departments 10 and 20 and grid departments 10, 20,
                        ' 30, the method returns at the third row with Dother True.
                        For whilecnt = 1 To formTouch.flexGridInvoice.Rows.Count - 1
                            If formTouch.flexGridInvoice(whilecnt, "description").ToString.Contains("Discount  = ") Then
                                Continue For
                            End If

                            If formTouch.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department1.Trim) Then
                                DepartmentEntered1 = True
                            End If
                            If formTouch.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department2.Trim) Then
                                DepartmentEntered2 = True
                            End If

                            If (Not formTouch.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department2.Trim)) _
                            And (Not formTouch.flexGridInvoice(whilecnt, "Department").ToString.Trim.Equals(Department1.Trim)) Then
                                Dother = True
                                Exit Sub
                            End If

                            Dother = False

                        Next
                    End If

                End If
            Else
                Dother = True
            End If

            ' Reached only when the touch loop did not return early and no exception was raised.
            Kictchen2Skipped2 = False


        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
End Namespace
