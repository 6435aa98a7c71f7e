' Runs a supplier purchasing screen. It pulls the supplier's item list over FTP into the database,
' builds a reorder grid from inventory, asks the supplier's XML endpoint for per-branch stock,
' posts an order and records it locally. Later it reloads saved orders so new prices and
' quantities can be written back. Placing an order needs two steps in a set order: CheckQtyXML
' stores the availability reply in the Availability field, then CheckAvailablity reads that reply
' once per order line. A side panel is slid in and out by two timers, and it is reparented to
' whichever tab is using it.
Imports System.Net
Imports System.IO
Imports System.Text
Imports FTPService
Imports C1.Win.C1TrueDBGrid

Public Class ucDandH_Main
    ''' <summary>
    ''' Must be assigned by the owner before Shown is called, because Shown and the back button both
    ''' call through it.
    ''' </summary>
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg()
    ''' <summary>
    ''' Raw availability reply from the last CheckQtyXML call; CheckAvailablity parses it again for
    ''' every order line.
    ''' </summary>
    Private Availability As String
    ''' <summary>
    ''' Key used to fill the receive grid when the receive ribbon tab is selected.
    ''' </summary>
    Public OrderID As String
#Region " Import Data from FTP "
    Private Sub cmdImportDatafromFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportDatafromFTP.Click
        Try

            ' The download target folder is expected to exist already; File.Create below does not
            ' create missing folders.
            Dim localpath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\DandH"
            Dim ftpC As FtpClient = New FtpClient("ftp.dandh.com", "YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

            ftpC.Timeout = 3600
            ftpC.Login()
            ' An empty local file is created and closed first, so the download always has an
            ' existing, unlocked target path.
            Dim fs As FileStream = File.Create(localpath + "\" + "ITEMLIST")
            fs.Close()
            ftpC.Download("ITEMLIST", localpath + "\" + "ITEMLIST")
            ftpC.Close()

            ' The completion message appears before parsing starts, so it only reports that the
            ' download finished.
            dialogs.ShowError("Completed", "Job Done")
            ' ExtractdatafromItemList catches and shows its own errors, so the inventory update on
            ' the next line still runs after a parse failure.
            ExtractdatafromItemList()
            tallebex.dbConnection.UpdateInventoryFromDandHItemList()


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the database item list with the contents of the downloaded file, one database call
    ''' per record.
    ''' </summary>
    Private Sub ExtractdatafromItemList()
        Try
            ''Deleting ItemList
            tallebex.dbConnection.DeleteAllFromDandHItemList()
            Dim localpath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\DandH\ITEMLIST"

            Dim reader As New IO.StreamReader(localpath)
            Dim OutPut As String = reader.ReadToEnd
            reader.Close()

            Dim stringSeparators() As String = New String() {vbCrLf}
            ' Records are split on CRLF and blank lines are dropped.
            Dim aRecords() As String = OutPut.Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
            For i As Integer = 0 To aRecords.Length - 1
                Dim aRecord As String = aRecords(i)
                stringSeparators = New String() {"|"}
                ' Empty fields are dropped too, so a record with an empty field yields a shorter
                ' array whose later values shift left: "A|B||C" gives three fields, not four.
                Dim aFields() As String = aRecord.Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries)
                tallebex.dbConnection.ImportFileToDandHItemList(aFields)
            Next
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Posts postString as a UTF-8 form body and returns the whole reply as one string; any network
    ''' or HTTP error is thrown to the caller.
    ''' </summary>
    Public Function GetResponseString(ByVal Url As String, ByVal postString As String) As String
        Dim req As HttpWebRequest = CType(WebRequest.Create(Url), HttpWebRequest)
        req.Method = "POST"
        req.UserAgent = "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.0; .NET CLR 1.0.3705)"
        req.CookieContainer = New CookieContainer()
        req.ContentType = "application/x-www-form-urlencoded"

        Dim bys() As Byte = Encoding.UTF8.GetBytes(postString)
        ' ContentLength is the byte count, not the character count, so multi-byte characters are
        ' counted correctly before the body is written.
        req.ContentLength = bys.Length

        Dim resp As HttpWebResponse
        Dim os As Stream = req.GetRequestStream()
        os.Write(bys, 0, bys.Length)
        os.Close()

        resp = CType(req.GetResponse(), HttpWebResponse)
        Dim sm As Stream = resp.GetResponseStream()

        Dim sb As New StringBuilder()
        Dim line As String = Nothing

        ' ReadLine drops line breaks and lines are appended back to back, so the returned text has
        ' no newlines.
        Using sr As New StreamReader(sm, Encoding.UTF8)
            While InlineAssignHelper(line, sr.ReadLine()) IsNot Nothing
                sb.Append(line)
            End While
        End Using
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Assigns and returns the value, which lets the While condition above read a line and test it
    ''' for Nothing in one expression.
    ''' </summary>
    Private Shared Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function
#End Region
#Region " Fill Data "
    ''' <summary>
    ''' Opens the date tab, moves the side panel onto the main tab and starts sliding it in;
    ''' MetroButton1 later loads the grid and slides it out.
    ''' </summary>
    Private Sub cmdfilltable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfilltable.Click
        '' Setting the Timer and take the user to the D and H Record selection
        Try
            C1DockingTabDate2.Show()
            ' The panel is reparented before the timer starts, so it animates inside the tab it is
            ' shown on.
            PanelSide.Parent = C1DockingTabMain
            TimerSignInForm.Start()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Builds and posts an order from every grid row with a positive quantity, then saves the order
    ''' locally only if the reply contains "success" (case-sensitive).
    ''' </summary>
    Private Sub cmdCreateXmlOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateXmlOrder.Click
        ''Create XML and Send to D and H to Receive the Order
        Try
            ' Must run first; it refreshes Availability, which CheckAvailablity below reads for
            ' each item's branch.
            CheckQtyXML()
            ''"XML to send to the server.
            Dim postString As String = String.Empty
            ''Building the order number from the current date and time.
            Dim OrderNumber As String = Now.Month.ToString("00") & Now.Day.ToString("00") & Now.Year.ToString() & Now.Hour.ToString("00") & Now.Minute.ToString("00")
            ''Starting the xml
            postString = "<?xml version=""1.0""?>" & vbCrLf
            postString &= "<XMLFORMPOST>" & vbCrLf
            postString &= "<REQUEST>orderEntry</REQUEST>" & vbCrLf

            ''The login information for the D and H site
            postString &= "<LOGIN>" & vbCrLf

            postString &= "<USERID>YOUR_XML_USERID</USERID>" & vbCrLf
            postString &= "<PASSWORD>YOUR_XML_PASSWORD</PASSWORD>" & vbCrLf
            postString &= "</LOGIN>" & vbCrLf


            ''Checking D and H option
            postString &= "<ORDERHEADER>" & vbCrLf

            ' Partial shipment and backorder are both allowed, and carrier and service are fixed;
            ' none of these come from the grid.
            postString &= "<PARTSHIPALLOW>Y</PARTSHIPALLOW>" & vbCrLf
            postString &= "<BACKORDERALLOW>Y</BACKORDERALLOW>" & vbCrLf


            postString &= "<SHIPCARRIER>FedEx</SHIPCARRIER>" & vbCrLf
            postString &= "<SHIPSERVICE>Ground</SHIPSERVICE>" & vbCrLf

            postString &= "<PONUM>" & OrderNumber & "</PONUM>" & vbCrLf

            postString &= "</ORDERHEADER>" & vbCrLf

            postString &= "<ORDERITEMS>" & vbCrLf

            Dim i As Integer
            Dim ItemID As String = String.Empty
            Dim QTY As String = String.Empty
            Dim Branch As String
            ''Building string for the xml
            For i = 0 To C1TrueDBGridMain.Rows.Count - 1
                ' VB's And evaluates both IsDBNull checks, so both cells are always read.
                If Not Convert.IsDBNull(C1TrueDBGridMain(i, "QtyOrdered")) And Not Convert.IsDBNull(C1TrueDBGridMain(i, "OrderItemId")) Then

                    QTY = C1TrueDBGridMain(i, "QtyOrdered")
                    ItemID = C1TrueDBGridMain(i, "OrderItemId")
                    If QTY.Trim = String.Empty Then Continue For
                    ' A non-numeric quantity throws here, and the outer Catch then abandons the
                    ' whole order, so nothing is posted.
                    If Not Convert.ToDouble(QTY) > 0 Then Continue For
                    postString &= "<ITEM>" & vbCrLf
                    postString &= "<PARTNUM>" & ItemID & "</PARTNUM>" & vbCrLf
                    postString &= "<QTY>" & QTY & "</QTY>" & vbCrLf
                    ' When no branch has enough stock, the function ends without a Return and
                    ' yields Nothing. VB compares Nothing equal to String.Empty, so no BRANCH tag
                    ' is written in that case.
                    Branch = CheckAvailablity(ItemID, QTY)
                    If Branch <> String.Empty Then
                        postString &= "<BRANCH>" & Branch & "</BRANCH>" & vbCrLf
                    End If
                    postString &= "</ITEM>" & vbCrLf
                End If
            Next
            postString &= "</ORDERITEMS>" & vbCrLf
            postString &= "</XMLFORMPOST>" & vbCrLf
            ''"Send the XML to DandH to Receive the Order - Start
            Dim obj As Object
            obj = GetResponseString(My.Settings.DandHXMLUrl, String.Format("xmlDoc={0}", postString))
            dialogs.ShowError(obj, "Response")
            ''"Send the XML to DandH to Receive the Order - End
            If obj.ToString.Contains("success") Then
                ''Save Order
                SaveOrder()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Posts an availability request listing every part number that would be ordered, using the
    ''' same row filter as the order, and stores the raw reply in Availability.
    ''' </summary>
    Private Sub CheckQtyXML()

        Try
            ''The itemid
            Dim ItemID, QTY As String
            ''The xml to post to the site
            Dim postString As String
            postString = String.Empty
            ''The is the response of DandH that will bring the Quantity Information
            Dim obj As Object
            ''Building a number from the current date and time
            Dim RandomNumber As String = Now.Month.ToString() & Now.Day.ToString() & Now.Year.ToString() & Now.Hour.ToString() & Now.Minute.ToString()
            ''Creating the post string to Send in the xml
            postString = "<?xml version=""1.0""?>" & vbCrLf
            postString &= "<XMLFORMPOST>" & vbCrLf
            postString &= "<REQUEST>availability</REQUEST>" & vbCrLf

            ''The login information for Dandh
            postString &= "<LOGIN>" & vbCrLf

            postString &= "<USERID>YOUR_XML_USERID</USERID>" & vbCrLf
            postString &= "<PASSWORD>YOUR_XML_PASSWORD</PASSWORD>" & vbCrLf
            postString &= "</LOGIN>" & vbCrLf
            ''"begin Looping through the data gridview.
            ItemID = String.Empty
            QTY = String.Empty
            Dim i As Integer
            For i = 0 To C1TrueDBGridMain.Rows.Count - 1
                ''Checking for Quantity to order
                If Not Convert.IsDBNull(C1TrueDBGridMain(i, "QtyOrdered")) And Not Convert.IsDBNull(C1TrueDBGridMain(i, "OrderItemId")) Then

                    QTY = C1TrueDBGridMain(i, "QtyOrdered")
                    ItemID = C1TrueDBGridMain(i, "OrderItemId")

                    If QTY.Trim = String.Empty Then Continue For
                    If Not Convert.ToDouble(QTY) > 0 Then Continue For
                    ''Building string for the xml
                    postString = postString & "<PARTNUM>" & ItemID & "</PARTNUM>" & vbCrLf
                End If
            Next

            ''"end Looping through the data gridview.

            '' "post string

            postString &= "</XMLFORMPOST>" & vbCrLf

            ''"Send the XML to DandH to Recieve the Order - Start
            obj = GetResponseString(My.Settings.DandHXMLUrl, String.Format("xmlDoc={0}", postString))
            ''"Send the XML to DandH to Recieve the Order - End
            Availability = obj
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Chooses which branch should ship a line. It returns the first branch, in the fixed order
    ''' tested below, whose stock covers QTY, or an empty result.
    ''' </summary>
    Private Function CheckAvailablity(ByVal ItemNumber As String, ByVal QTY As String) As String
        Dim SearchResult As DataTable = Nothing
        Dim ds As New DataSet()
        Dim stringR As New StringReader(Availability)
        ' DataSet XML inference turns repeated ITEM elements into an "ITEM" table and nested
        ' BRANCHQTY elements into a "BRANCHQTY" table. The two are linked by a generated ITEM_Id
        ' column.
        ds.ReadXml(stringR)


        If ds.Tables.Count > 0 Then
            Dim i As Integer
            Dim ItemID As String = ""
            For i = 0 To ds.Tables("ITEM").Rows.Count - 1
                ' Part numbers are matched case-insensitively with surrounding spaces trimmed, and
                ' the first match wins.
                If ds.Tables("ITEM").Rows(i)("PARTNUM").ToString.ToLower.Trim.Equals(ItemNumber.ToLower.Trim) Then
                    ItemID = ds.Tables("ITEM").Rows(i)("ITEM_Id").ToString
                    Exit For
                End If
            Next
            ' A part the reply doesn't list has no branch.
            If ItemID = "" Then Return String.Empty
            Dim dView As DataView = ds.Tables("BRANCHQTY").DefaultView
            ' ITEM_Id is an inferred integer key, so it is placed into the filter without quotes.
            Dim Filter As Object = "ITEM_Id = " & ItemID
            dView.RowFilter = Filter
            If dView.Count > 0 Then
                dView.RowFilter = Filter & " AND BRANCH = 'California'"
                If dView.Count > 0 Then
                    ' Example: with 3 on hand at the first branch and 8 at the second, an order of
                    ' 5 skips the first and returns the second.
                    If CDbl(dView(0)("QTY")) >= CDbl(QTY) Then
                        Return "California"
                    End If
                End If
                dView.RowFilter = Filter & " AND BRANCH = 'Chicago'"
                If dView.Count > 0 Then
                    If CDbl(dView(0)("QTY")) >= CDbl(QTY) Then
                        Return "Chicago"
                    End If
                End If
                dView.RowFilter = Filter & " AND BRANCH = 'Atlanta'"
                If dView.Count > 0 Then
                    If CDbl(dView(0)("QTY")) >= CDbl(QTY) Then
                        Return "Atlanta"
                    End If
                End If
                dView.RowFilter = Filter & " AND BRANCH = 'Harrisburg'"
                If dView.Count > 0 Then
                    If CDbl(dView(0)("QTY")) >= CDbl(QTY) Then
                        Return "Harrisburg"
                    End If
                End If

            End If
        Else
            Return String.Empty
        End If
    End Function
    ''' <summary>
    ''' Writes one database order row per grid line with a positive quantity; each line has its own
    ''' Try, so a bad row is reported and the rest are still saved.
    ''' </summary>
    Private Sub SaveOrder()
        ''Building the order number from the current date.
        Dim OrderNumber As String = Now.Month.ToString("00") & Now.Day.ToString("00") & Now.Year.ToString()
        Dim OrderItemID As String = String.Empty
        Dim QTY As String = String.Empty
        Dim NewCost As Double = 0.0
        Dim CurrentCost As Double = 0.0
        Dim Price As Double = 0.0
        Dim i As Integer
        For i = 0 To C1TrueDBGridMain.Rows.Count - 1
            ''Saving all the items in your inventory with Quantity
            If Not Convert.IsDBNull(C1TrueDBGridMain(i, "QtyOrdered")) And Not Convert.IsDBNull(C1TrueDBGridMain(i, "OrderItemId")) Then

                Try
                    QTY = C1TrueDBGridMain(i, "QtyOrdered")
                    OrderItemID = C1TrueDBGridMain(i, "OrderItemId")
                    NewCost = C1TrueDBGridMain(i, "NewCost")
                    CurrentCost = C1TrueDBGridMain(i, "CurrentCost")
                    Price = C1TrueDBGridMain(i, "Price")
                    If QTY.Trim = String.Empty Then Continue For
                    If Not Convert.ToDouble(QTY) > 0 Then Continue For

                    ' Price is passed for both of the last two arguments.
                    tallebex.dbConnection.AddItemToDandHOrder(OrderNumber, OrderItemID, QTY, NewCost, CurrentCost, Price, Price)
                Catch ex As Exception
                    dialogs.ShowError(ex.Message, "Software Error")
                End Try


            End If
        Next
    End Sub
#End Region
#Region " After Fill Data "
    Private Sub RibbonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub cmdImportDatafromFTP_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim localpath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\DandH"
            Dim fs As FileStream
            Dim ftpC As FtpClient = New FtpClient("ftp.dandh.com", "YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

            ftpC.Timeout = 3600
            ftpC.Login()
            fs = File.Create(localpath + "\" + "ITEMLIST")
            fs.Close()
            ftpC.Download("ITEMLIST", localpath + "\" + "ITEMLIST")
            ftpC.Close()

            dialogs.ShowError("Done", "Job Completed")
            ExtractdatafromItemList()
            tallebex.dbConnection.UpdateInventoryFromDandHItemList()


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Reacts to edits by display column index. Column 1 refreshes the row from inventory, and
    ''' column 10 validates the ordered quantity.
    ''' </summary>
    Private Sub C1TrueDBGrid1_AfterColUpdate(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles C1TrueDBGridMain.AfterColUpdate
        Try
            If C1TrueDBGridMain.Col = 1 Then
                Dim UPC As String = C1TrueDBGridMain(C1TrueDBGridMain.Row, "UPCCode")
                Dim SKU As String = C1TrueDBGridMain(C1TrueDBGridMain.Row, "OrderItemId")
                ' The inventory record is updated first, so the detail read next reflects the
                ' edited UPC and item number.
                tallebex.dbConnection.UpdateInventory(UPC, SKU)
                Dim dt2 As DataTable = tallebex.dbConnection.GetDandHOrderItemDetail(SKU)
                If dt2.Rows.Count > 0 Then
                    C1TrueDBGridMain(C1TrueDBGridMain.Row, "AvailableQTY") = dt2.Rows(0)("QuantityonHand")
                    C1TrueDBGridMain(C1TrueDBGridMain.Row, "NewCost") = dt2.Rows(0)("UnitCost")
                End If
            End If
            ' A quantity is only kept when the row has an item number and the quantity does not
            ' exceed AvailableQty. Otherwise the cell is cleared and a message is shown.
            If C1TrueDBGridMain.Col = 10 Then
                ''Checking if the cell is empty
                If Not Convert.IsDBNull(C1TrueDBGridMain(C1TrueDBGridMain.Row, "OrderItemID")) Then
                    ''Checking if the value in the cell is empty
                    If C1TrueDBGridMain(C1TrueDBGridMain.Row, "OrderItemID").ToString = String.Empty Then
                        ''Setting the cell value to empty
                        C1TrueDBGridMain(C1TrueDBGridMain.Row, "QtyOrdered") = String.Empty
                        dialogs.ShowError("Missing Order Item Number", "Missing Item Number")
                        Exit Sub
                    End If
                Else
                    ''Setting the cell value to empty
                    C1TrueDBGridMain(C1TrueDBGridMain.Row, "QtyOrdered") = String.Empty
                    dialogs.ShowError("Missing Order Item Number", "Missing Item Number")
                    Exit Sub
                End If

                Dim QtyMin As String
                Dim AvailableQty As Integer
                Dim QtyOrdered As String = C1TrueDBGridMain(C1TrueDBGridMain.Row, "QtyOrdered")
                ' A blank quantity is treated as zero, so clearing the cell always passes the
                ' stock check.
                If QtyOrdered.Trim = String.Empty Then QtyOrdered = 0
                QtyMin = 0
                ''Checking if the cell is empty
                If Not Convert.IsDBNull(C1TrueDBGridMain(C1TrueDBGridMain.Row, "OrderItemID")) Then QtyMin = C1TrueDBGridMain(C1TrueDBGridMain.Row, "AvailableQty")
                ''Checking Availability Quantity
                Dim OrderedQty As Integer = QtyOrdered
                AvailableQty = QtyMin
                If OrderedQty > AvailableQty Then
                    C1TrueDBGridMain(C1TrueDBGridMain.Row, "QtyOrdered") = String.Empty
                    dialogs.ShowError("Out of Stock or Low Stock", "Low Stock")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Double-clicking display column 9 fills the order quantity with MinQTY minus QtySold; for
    ''' example, 10 and 4 give 6.
    ''' </summary>
    Private Sub C1TrueDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1TrueDBGridMain.DoubleClick
        Try
            If C1TrueDBGridMain.Col = 9 Then
                Dim QtySold As String = C1TrueDBGridMain(C1TrueDBGridMain.Row, "QtySold")
                Dim MinQty As String = C1TrueDBGridMain(C1TrueDBGridMain.Row, "MinQTY")
                C1TrueDBGridMain(C1TrueDBGridMain.Row, "QtyOrdered") = CDbl(MinQty) - CDbl(QtySold)
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReceive.Click

    End Sub
    ''' <summary>
    ''' The input form is shown modally, so its UPC text box is read only after it closes; any
    ''' inventory rows with that UPC are then appended to the grid.
    ''' </summary>
    Private Sub cmdNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewItem.Click
        Try
            Dim newItemForm As New frmInventoryInput
            newItemForm.AddItem = True
            newItemForm.DandH = True
            newItemForm.ShowDialog()
            Dim UPCCode As String = newItemForm.txtUPCCode.Text.Trim
            Dim dt As DataTable = tallebex.dbConnection.GetInventoryDataByUPCCode(UPCCode)
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ' Grid columns are addressed by position here, in MetroButton1_Click and in the
                ' edit and double-click handlers, so changing the column layout affects all of
                ' them.
                Dim dr As DataRow = C1TrueDBGridMain.NewRow
                dr(0) = dt.Rows(i)("UPCCode")
                dr(1) = dt.Rows(i)("OrderItemNumber")
                dr(2) = dt.Rows(i)("ItemDescription")
                dr(3) = dt.Rows(i)("Cost")
                dr(6) = dt.Rows(i)("QTY_Sold")
                dr(4) = dt.Rows(i)("OnHand")
                dr(5) = dt.Rows(i)("MinimumQty")
                dr(7) = dt.Rows(i)("AvailableQty")
                dr(9) = dt.Rows(i)("NewCost")
                dr(8) = dt.Rows(i)("Price")
                C1TrueDBGridMain.Rows.Add(dr)
            Next
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Prepares the screen after load. The side panel is parked 50 pixels past the right edge,
    ''' which is where the slide-in timer starts from.
    ''' </summary>
    Public Sub Shown()
        Try
            Me.mainform.closeWaitingForm()
            ' Tab headers are hidden, so tab pages are switched only by code such as the ribbon
            ' handler.
            C1DockingTab1.ShowTabs = False
            C1DockingTab2.ShowTabs = False

            C1DateEdit1.Value = Date.Today
            C1DateEdit2.Value = Date.Today
            C1DateEdit3.Value = Date.Today
            C1DateEdit4.Value = Date.Today

            PanelSide.Height = C1DockingTabMain.Height + 20
            PanelSide.Left = Me.Width + 50
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
    Private Sub C1Ribbon1_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        ' The selected ribbon tab chooses the docking tab, and the receive tab reloads the saved
        ' order whose key is in OrderID.
        If RibbonTabMain.Selected Then
            C1DockingTabMain.Show()

        ElseIf RibbonTabReceive.Selected Then
            DandHOrderTableAdapter.Fill(POSDataSet.DandHOrder, OrderID)

            ' FetchStyle must be on for a column before the grid raises FetchCellStyle for it;
            ' this is what lets the Cost colouring below run.
            C1TrueDBGrid1.Splits(0).DisplayColumns(0).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(1).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(2).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(3).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(4).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(5).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(6).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(7).FetchStyle = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(8).FetchStyle = True

            C1DockingTabReceiveOrder.Show()

        End If
    End Sub

#End Region
#Region " Sign In Timer in Main Screen "
    ''' <summary>
    ''' Slides the panel left by 40 pixels per tick until its right edge meets the control's right
    ''' edge. Example: Width 800 and panel width 300 give a stop point of 500. Starting at 850, it
    ''' moves 850, 810, … 490, and the next tick snaps it to 500 and stops.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInForm.Tick
        PanelSide.BringToFront()
        Dim TimerLocation As Integer = Me.Width - PanelSide.Width
        If PanelSide.Left <= TimerLocation Then
            PanelSide.Left = TimerLocation

            TimerSignInForm.Stop()
        End If
        ' This test runs after the snap, when Left equals TimerLocation, so the final tick does
        ' not move the panel again.
        If PanelSide.Left > TimerLocation Then
            PanelSide.Left -= 40
        End If
        PanelSide.Visible = True
        PanelSide.BringToFront()
    End Sub
    ''' <summary>
    ''' Slides the panel right by 40 pixels per tick until it passes the right edge, then parks it
    ''' at Width plus 50, the same place Shown puts it.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim TimerLocation As Integer = Me.Width
        If PanelSide.Left >= TimerLocation Then
            PanelSide.Left = TimerLocation + 50
            TimerSignInFormClose.Stop()
        End If
        If PanelSide.Left < TimerLocation Then
            PanelSide.Left += 40
        End If
    End Sub
    Private Sub cmdSignInBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Order prices are written first, then each row's price and on-hand quantity go to inventory,
    ''' one database call per grid row.
    ''' </summary>
    Private Sub cmdupdateRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdateRec.Click
        UpdateDandH()
        UpdatePriceAndQty()
    End Sub

#End Region
#Region " Receive  Orders from DandH "
    Private Sub ccmdSearchReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccmdSearchReceive.Click
        Me.PanelSide.Parent = Me.C1DockingTabReceiveOrder
        C1DockingTabDate1.Show()
        TimerSignInForm.Start()

    End Sub

    Private Sub cmdupdateStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdateStatus.Click
        ' Slashes are removed from the picked date's text, so a month/day/year display becomes the
        ' same eight digits SaveOrder uses as an order number.
        DandHOrderTableAdapter.Fill(Me.POSDataSet.DandHOrder, C1DateEdit1.Text.ToString.Replace("/", ""))

    End Sub
    ''' <summary>
    ''' Cost cells are coloured red on black when Cost is above OldCost and white on green when it
    ''' is below; equal values or a null in either cell keep the default style.
    ''' </summary>
    Private Sub C1TrueDBGrid1_FetchCellStyle(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.FetchCellStyleEventArgs) Handles C1TrueDBGrid1.FetchCellStyle
        If e.Column.Name = "Cost" Then
            ''Checking the foreground and background color for the row
            If Not Convert.IsDBNull(C1TrueDBGrid1.Item(e.Row, "OldCost")) Then
                If Not Convert.IsDBNull(C1TrueDBGrid1.Item(e.Row, "Cost")) Then
                    If C1TrueDBGrid1.Item(e.Row, "Cost") > C1TrueDBGrid1.Item(e.Row, "OldCost") Then
                        e.CellStyle.ForeColor = Color.Red
                        e.CellStyle.BackColor = Color.Black

                    End If
                End If
            End If
        End If
        If e.Column.Name = "Cost" Then
            ''Checking the foreground and background color for the row
            If Not Convert.IsDBNull(C1TrueDBGrid1.Item(e.Row, "OldCost")) Then
                If Not Convert.IsDBNull(C1TrueDBGrid1.Item(e.Row, "Cost")) Then
                    If C1TrueDBGrid1.Item(e.Row, "Cost") < C1TrueDBGrid1.Item(e.Row, "OldCost") Then
                        e.CellStyle.ForeColor = Color.White
                        e.CellStyle.BackColor = Color.Green
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub UpdatePriceAndQty()
        Dim i As Integer
        For i = 0 To C1TrueDBGrid1.Rows.Count - 1
            tallebex.dbConnection.UpdatPriceAndOnHand(C1TrueDBGrid1(i, "UPCCode"), C1TrueDBGrid1(i, "CurrentPrice"), C1TrueDBGrid1(i, "Qty"))
        Next
    End Sub
    Private Sub UpdateDandH()
        Dim i As Integer
        For i = 0 To C1TrueDBGrid1.Rows.Count - 1
            tallebex.dbConnection.UpdateDandHOrderPrice(C1TrueDBGrid1(i, "OrderID"), C1TrueDBGrid1(i, "OrderItemID"), C1TrueDBGrid1(i, "NewPrice"))
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Loads inventory for the range from the start of the first picked day to 11:59 PM on the
    ''' second, appends one grid row per record, then slides the side panel away.
    ''' </summary>
    Private Sub MetroButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MetroButton1.Click


        ' Called with no arguments before the rows are appended.
        C1TrueDBGridMain.SetDataBinding()
        Dim dt As DataTable = tallebex.dbConnection.GetInventoryData(C1DateEdit3.Value & " 00:00AM' ", C1DateEdit4.Value & " 11:59PM'")

        For j = 0 To dt.Rows.Count - 1
            Dim dr As DataRow = C1TrueDBGridMain.NewRow
            dr(0) = dt.Rows(j)("UPCCode")
            dr(1) = dt.Rows(j)("OrderItemNumber")
            dr(2) = dt.Rows(j)("ItemDescription")

            dr(3) = dt.Rows(j)("Cost")
            dr(6) = dt.Rows(j)("QTY_Sold")

            dr(4) = dt.Rows(j)("OnHand")
            dr(5) = dt.Rows(j)("MinimumQty")
            dr(7) = dt.Rows(j)("AvailableQty")
            dr(9) = dt.Rows(j)("NewCost")
            dr(8) = dt.Rows(j)("Price")
            C1TrueDBGridMain.Rows.Add(dr)
        Next

        TimerSignInFormClose.Start()

    End Sub
End Class
