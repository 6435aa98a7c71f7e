' Runs the register's sale screen. It styles the programmable touch or Toshiba keys from stored
' keyboard settings and rings items into flexGridInvoice, inserting a matching InvoiceDetails row
' for each line, while UpdateTotals keeps the subtotal, tax, total and quantity boxes in step with
' the grid. The field invoice_id is the shared state: it stays 0 until the first line is rung, and
' hold, cancel, discount, tender and close all test it before touching the database. Recall loads
' an existing invoice back into the grid. Tender passes the grid's sums to frmTender, and NewSale
' clears every per-sale field afterwards. Menu tiles open reports, panels and devices, and timers
' drive the clock and the serial scale read.
Imports Microsoft.ApplicationBlocks.Data
Imports System.Windows.Forms
Imports System.Management
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Metro
Imports DevExpress.XtraEditors.XtraMessageBox
Imports DevExpress.XtraEditors
Imports MenuDriveAPICall

Namespace tallebex
Partial Public Class frmInvoiceClassic
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

#Region "DeviceDeclerations"

    ''' <summary>
    ''' Pairs rows of the keyboard settings table with touch keys by position: row j styles
    ''' cmdTouch_(j+1) and appends that row's ItemUPC to Btn_cmdTouch_(j+1), which cmdTouchKey_Click
    ''' later reads. The builders must already exist, which is why frmInvoiceClassic_Load creates
    ''' them before calling this. The codes are appended, so a second call on the same builders
    ''' would join a second code onto each key.
    ''' </summary>
    Private Sub loadkeybaord()
        ' A failing statement, such as a missing column, a DBNull colour or a bad font name, is
        ' skipped and the next statement runs, so one bad row does not stop the rest of the keys
        ' from loading.
        On Error Resume Next
        ' lstText and lstButtons are built in the same key order, so index j of each refers to the
        ' same physical key.
        Dim lstText As New ArrayList()
        lstText.Add(Btn_cmdTouch_1)
        lstText.Add(Btn_cmdTouch_2)
        lstText.Add(Btn_cmdTouch_3)
        lstText.Add(Btn_cmdTouch_4)
        lstText.Add(Btn_cmdTouch_5)
        lstText.Add(Btn_cmdTouch_6)
        lstText.Add(Btn_cmdTouch_7)
        lstText.Add(Btn_cmdTouch_8)
        lstText.Add(Btn_cmdTouch_9)
        lstText.Add(Btn_cmdTouch_10)
        lstText.Add(Btn_cmdTouch_11)
        lstText.Add(Btn_cmdTouch_12)
        lstText.Add(Btn_cmdTouch_13)
        lstText.Add(Btn_cmdTouch_14)
        lstText.Add(Btn_cmdTouch_15)
        lstText.Add(Btn_cmdTouch_16)
        lstText.Add(Btn_cmdTouch_17)
        lstText.Add(Btn_cmdTouch_18)
        lstText.Add(Btn_cmdTouch_19)
        lstText.Add(Btn_cmdTouch_20)

        Dim lstButtons As New ArrayList()
        lstButtons.Add(cmdTouch_1)
        lstButtons.Add(cmdTouch_2)
        lstButtons.Add(cmdTouch_3)
        lstButtons.Add(cmdTouch_4)
        lstButtons.Add(cmdTouch_5)
        lstButtons.Add(cmdTouch_6)
        lstButtons.Add(cmdTouch_7)
        lstButtons.Add(cmdTouch_8)
        lstButtons.Add(cmdTouch_9)
        lstButtons.Add(cmdTouch_10)
        lstButtons.Add(cmdTouch_11)
        lstButtons.Add(cmdTouch_12)
        lstButtons.Add(cmdTouch_13)
        lstButtons.Add(cmdTouch_14)
        lstButtons.Add(cmdTouch_15)
        lstButtons.Add(cmdTouch_16)
        lstButtons.Add(cmdTouch_17)
        lstButtons.Add(cmdTouch_18)
        lstButtons.Add(cmdTouch_19)
        lstButtons.Add(cmdTouch_20)

        ' Only the row order of this table decides which key a row configures. No key-number
        ' column is read.
        Dim dt As DataTable = dbConnection.GetKeyboardSettings

        Dim btnLayout As System.Windows.Forms.ButtonBase
        Dim keyFont As System.Drawing.Font
        Dim sb As System.Text.StringBuilder

        ' One pass per settings row. With fewer than 20 rows, the remaining keys keep their
        ' designer appearance and an empty code, and cmdTouchKey_Click ignores them.
        For j As Integer = 0 To dt.Rows.Count - 1
            btnLayout = lstButtons(j)

            If btnLayout IsNot Nothing Then
                btnLayout.Visible = Convert.ToBoolean(dt.Rows(j).Item("Visible"))
                btnLayout.Text = dt.Rows(j).Item("Text")
                ' Only one style is applied: the first true flag in the order Bold, Italic,
                ' Strikeout, Underline wins, so a row marked both Bold and Underline shows bold
                ' only.
                If (Convert.ToBoolean(dt.Rows(j).Item("Bold")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Bold)
                ElseIf (Convert.ToBoolean(dt.Rows(j).Item("Italic")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Italic)
                ElseIf (Convert.ToBoolean(dt.Rows(j).Item("Strikeout")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Strikeout)
                ElseIf (Convert.ToBoolean(dt.Rows(j).Item("Underline")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Underline)
                Else
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Regular)
                End If

                btnLayout.Font = keyFont
                ' Colours are stored as 32-bit ARGB integers. FromArgb takes alpha from the top
                ' byte, so a stored value whose top byte is 0 gives a fully transparent colour.
                btnLayout.ForeColor = System.Drawing.Color.FromArgb(dt.Rows(j).Item("TextColor"))
                btnLayout.BackColor = System.Drawing.Color.FromArgb(dt.Rows(j).Item("ButtonColor"))

                ' The bound matches the 20 builders held in lstText.
                If (j < 20) Then
                    sb = lstText(j)
                    sb.Append(dt.Rows(j).Item("ItemUPC"))
                End If
            End If
        Next

        ' Only the local lists are released; the buttons and builders stay referenced by the
        ' form's own fields.
        lstButtons = Nothing
        lstText = Nothing

    End Sub

    ''' <summary>
    ''' Works the same way as loadkeybaord, but for the 24 Toshiba keys: it reads
    ''' GetToshibaKeyboardSettings and appends codes into Btn_cmdToshiba_1 to 24.
    ''' </summary>
    Private Sub loadToshibakeybaord()
        On Error Resume Next
        Dim lstText As New ArrayList()
        lstText.Add(Btn_cmdToshiba_1)
        lstText.Add(Btn_cmdToshiba_2)
        lstText.Add(Btn_cmdToshiba_3)
        lstText.Add(Btn_cmdToshiba_4)
        lstText.Add(Btn_cmdToshiba_5)
        lstText.Add(Btn_cmdToshiba_6)
        lstText.Add(Btn_cmdToshiba_7)
        lstText.Add(Btn_cmdToshiba_8)
        lstText.Add(Btn_cmdToshiba_9)
        lstText.Add(Btn_cmdToshiba_10)
        lstText.Add(Btn_cmdToshiba_11)
        lstText.Add(Btn_cmdToshiba_12)
        lstText.Add(Btn_cmdToshiba_13)
        lstText.Add(Btn_cmdToshiba_14)
        lstText.Add(Btn_cmdToshiba_15)
        lstText.Add(Btn_cmdToshiba_16)
        lstText.Add(Btn_cmdToshiba_17)
        lstText.Add(Btn_cmdToshiba_18)
        lstText.Add(Btn_cmdToshiba_19)
        lstText.Add(Btn_cmdToshiba_20)
        lstText.Add(Btn_cmdToshiba_21)
        lstText.Add(Btn_cmdToshiba_22)
        lstText.Add(Btn_cmdToshiba_23)
        lstText.Add(Btn_cmdToshiba_24)

        Dim lstButtons As New ArrayList()
        lstButtons.Add(cmdToshiba_1)
        lstButtons.Add(cmdToshiba_2)
        lstButtons.Add(cmdToshiba_3)
        lstButtons.Add(cmdToshiba_4)
        lstButtons.Add(cmdToshiba_5)
        lstButtons.Add(cmdToshiba_6)
        lstButtons.Add(cmdToshiba_7)
        lstButtons.Add(cmdToshiba_8)
        lstButtons.Add(cmdToshiba_9)
        lstButtons.Add(cmdToshiba_10)
        lstButtons.Add(cmdToshiba_11)
        lstButtons.Add(cmdToshiba_12)
        lstButtons.Add(cmdToshiba_13)
        lstButtons.Add(cmdToshiba_14)
        lstButtons.Add(cmdToshiba_15)
        lstButtons.Add(cmdToshiba_16)
        lstButtons.Add(cmdToshiba_17)
        lstButtons.Add(cmdToshiba_18)
        lstButtons.Add(cmdToshiba_19)
        lstButtons.Add(cmdToshiba_20)
        lstButtons.Add(cmdToshiba_21)
        lstButtons.Add(cmdToshiba_22)
        lstButtons.Add(cmdToshiba_23)
        lstButtons.Add(cmdToshiba_24)

        Dim dt As DataTable = dbConnection.GetToshibaKeyboardSettings

        Dim btnLayout As System.Windows.Forms.ButtonBase
        Dim keyFont As System.Drawing.Font
        Dim sb As System.Text.StringBuilder

        For j As Integer = 0 To dt.Rows.Count - 1
            btnLayout = lstButtons(j)

            If btnLayout IsNot Nothing Then
                btnLayout.Visible = Convert.ToBoolean(dt.Rows(j).Item("Visible"))
                btnLayout.Text = dt.Rows(j).Item("Text")
                If (Convert.ToBoolean(dt.Rows(j).Item("Bold")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Bold)
                ElseIf (Convert.ToBoolean(dt.Rows(j).Item("Italic")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Italic)
                ElseIf (Convert.ToBoolean(dt.Rows(j).Item("Strikeout")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Strikeout)
                ElseIf (Convert.ToBoolean(dt.Rows(j).Item("Underline")) = True) Then
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Underline)
                Else
                    keyFont = New Drawing.Font(dt.Rows(j).Item("Font").ToString, dt.Rows(j).Item("Size"), FontStyle.Regular)
                End If

                btnLayout.Font = keyFont
                btnLayout.ForeColor = System.Drawing.Color.FromArgb(dt.Rows(j).Item("TextColor"))
                btnLayout.BackColor = System.Drawing.Color.FromArgb(dt.Rows(j).Item("ButtonColor"))

                ' The bound matches the 24 Toshiba builders held in lstText.
                If (j < 24) Then
                    sb = lstText(j)
                    sb.Append(dt.Rows(j).Item("ItemUPC"))
                End If
            End If
        Next

        lstButtons = Nothing
        lstText = Nothing
    End Sub

    ''' <summary>
    ''' Clears the grid and the per-sale fields, but leaves invoice_id, the item and quantity boxes
    ''' and the return flag untouched. NewSale resets those, so starting a fresh sale should go
    ''' through NewSale rather than calling this alone.
    ''' </summary>
    Public Sub Reset_invoice()
        ' Row 0 is the grid's header row, so lines are removed from index 1 until only the header
        ' remains.
        Do While flexGridInvoice.Rows.Count > 1
            flexGridInvoice.Rows.Remove(1)
        Loop

        PictureBox2.Visible = False

        Me.txtInvoiceNumber.Text = ""
        ' Each read-only totals box is unlocked, written and locked again, the same pattern
        ' UpdateTotals uses.
        txtSubTotal.ReadOnly = False
        Me.txtSubTotal.Text = "0.00"
        txtSubTotal.ReadOnly = True
        txtTax.ReadOnly = False
        txtTax.ReadOnly = False
        Me.txtTax.Text = "0.00"
        txtTax.ReadOnly = True
        txtTax.ReadOnly = True
        Me.txtTotal.ReadOnly = False
        Me.txtTotal.Text = "0.00"
        txtTotal.ReadOnly = True
        txtItemQty.ReadOnly = False
        txtItemQty.Text = "0.0"
        txtItemQty.ReadOnly = True
        txtCRVQty.ReadOnly = False
        Me.txtCRVQty.Text = "0.00"
        txtCRVQty.ReadOnly = True
        tagItemsList.Clear()
        txtItemNumber.Focus()

        ' OpenTender compares the header with this exact text to block tender on walk-in sales, so
        ' the two strings must stay identical.
        lblHeaderCustomer.Text = ("Walk In Customer")
        SlidePanel1.IsOpen = False
        txtTaxRate1.Text = "0.00"
        txtTaxRate2.Text = "0.00"
        txtTaxRate3.Text = "0.00"
        txtTaxRate4.Text = "0.00"
        txtSearchInvoice.Text = ""
        ' An empty customer id label makes the CustomerID property fall back to 1.
        lblCustomerID.Text = String.Empty
        DisableShipBill()
        Me.Resale = ""
        WicMaxAmount = 0
        lblWICMode.Visible = False
        AlowWicOT = False
        cancelwic = False
        WicSerial = String.Empty
        WicComplete = False
        WICTendredAmount = 0
        CustomerAge = 0
        QuickCash = False
        giftcardamount = 0
        Me.RecalledHouseAccountAmount = 0
        Me.RecalledInvoiceTotal = 0
        Me.RecalledInvoiceQty = 0
        ' "Price" is the default price level passed to FindItem and InsertInvoiceItem until a
        ' customer with its own level is chosen.
        CustomerPriceLevel = "Price"
        Invoice_total = 0D
        invoice_SubTotal = 0D
        Invoice_Tax = 0D
        ' The second screen is told there is no invoice and a total of zero.
        If My.Settings.RegisterSetupUseDualMonitor Then DualScreen.Class1.UpdateGrid(0, 0)

    End Sub

    ''' <summary>
    ''' Hides the C1FlexGrid1 invoice list when focus leaves the number box, unless focus moved into
    ''' the list itself, which keeps the list open for a double-click pick.
    ''' </summary>
    Private Sub txtInvoiceNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not C1FlexGrid1.Focused Then
            C1FlexGrid1.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Fakes an Enter press in the search box, so recalls started from other screens pass the same
    ''' permission check as a typed number.
    ''' </summary>
    Public Sub RecallInvoice(ByVal InvoiceId As String)
        txtSearchInvoice.Text = InvoiceId
        Dim kArg As KeyEventArgs = New KeyEventArgs(Keys.Enter)
        txtSearchInvoice_KeyDown(Me, kArg)
    End Sub

    Private Sub txtSearchInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchInvoice.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops the Enter from also reaching the text box as a
            ' keystroke.
            e.SuppressKeyPress = True
            Dim spMessage As String = String.Empty
            ' The signed-in user is checked for permission 37. If the check fails, a manager
            ' override can still authorise the search; if neither succeeds, nothing is loaded.
            If Not dbConnection.CheckSecurity(37, My.Settings.RegisterSetup_LastUserPassword, True, spMessage, My.Settings.RegisterSetup_LastUserID) Then
                Dim frm As New frmSecurityOverride
                frm.SecurityMessage = spMessage
                frm.FormId = 37
                frm.ShowDialog()
                If frm.Authorized Then
                    searchForInvoice()
                End If
                frm.Dispose()
            Else
                searchForInvoice()
            End If
        End If
    End Sub
#End Region


    ''' <summary>
    ''' The rate (or the fixed amount) of each of the four taxes of a line.
    ''' </summary>
    Public Class Taxes
        Public TaxRate1 As Double
        Public IsFixed1 As Boolean
        Public TaxRate2 As Double
        Public IsFixed2 As Boolean
        Public TaxRate3 As Double
        Public IsFixed3 As Boolean
        Public TaxRate4 As Double
        Public IsFixed4 As Boolean
    End Class

    ''' <summary>
    ''' The next item rung goes in as a return with this reason code.
    ''' </summary>
    Private ReturnItem As Boolean
    ''' <summary>
    ''' Set by the Return key's handler; AddItem writes it with the next line and then clears it
    ''' together with ReturnItem.
    ''' </summary>
    Private ReturnReason As String = String.Empty
    ''' <summary>
    ''' Sent to the Invoices row on hold and handed to the tender; NewSale empties it.
    ''' </summary>
    Private InvoiceComments As String = String.Empty

#Region "Invoice"

    Private Sub frmInvoiceClassic_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' dialogs is created first because the Catch block uses it to report any later failure
            ' in the load.
            dialogs = New ErrorMsg
            tagItems = New Hashtable
            tagItemsList = New ArrayList
            qtyHash = New Hashtable
            arrReferenceIds = New List(Of Object)
            arrTemps = New List(Of Object)
            panelList = New List(Of System.Windows.Forms.Panel)
            ' The key builders receive the item codes of the keyboard setup.
            Btn_cmdTouch_1 = New System.Text.StringBuilder : Btn_cmdTouch_2 = New System.Text.StringBuilder : Btn_cmdTouch_3 = New System.Text.StringBuilder : Btn_cmdTouch_4 = New System.Text.StringBuilder : Btn_cmdTouch_5 = New System.Text.StringBuilder : Btn_cmdTouch_6 = New System.Text.StringBuilder : Btn_cmdTouch_7 = New System.Text.StringBuilder : Btn_cmdTouch_8 = New System.Text.StringBuilder : Btn_cmdTouch_9 = New System.Text.StringBuilder : Btn_cmdTouch_10 = New System.Text.StringBuilder
            Btn_cmdTouch_11 = New System.Text.StringBuilder : Btn_cmdTouch_12 = New System.Text.StringBuilder : Btn_cmdTouch_13 = New System.Text.StringBuilder : Btn_cmdTouch_14 = New System.Text.StringBuilder : Btn_cmdTouch_15 = New System.Text.StringBuilder : Btn_cmdTouch_16 = New System.Text.StringBuilder : Btn_cmdTouch_17 = New System.Text.StringBuilder : Btn_cmdTouch_18 = New System.Text.StringBuilder : Btn_cmdTouch_19 = New System.Text.StringBuilder : Btn_cmdTouch_20 = New System.Text.StringBuilder
            Btn_cmdToshiba_1 = New System.Text.StringBuilder : Btn_cmdToshiba_2 = New System.Text.StringBuilder : Btn_cmdToshiba_3 = New System.Text.StringBuilder : Btn_cmdToshiba_4 = New System.Text.StringBuilder : Btn_cmdToshiba_5 = New System.Text.StringBuilder : Btn_cmdToshiba_6 = New System.Text.StringBuilder : Btn_cmdToshiba_7 = New System.Text.StringBuilder : Btn_cmdToshiba_8 = New System.Text.StringBuilder : Btn_cmdToshiba_9 = New System.Text.StringBuilder : Btn_cmdToshiba_10 = New System.Text.StringBuilder : Btn_cmdToshiba_11 = New System.Text.StringBuilder : Btn_cmdToshiba_12 = New System.Text.StringBuilder
            Btn_cmdToshiba_13 = New System.Text.StringBuilder : Btn_cmdToshiba_14 = New System.Text.StringBuilder : Btn_cmdToshiba_15 = New System.Text.StringBuilder : Btn_cmdToshiba_16 = New System.Text.StringBuilder : Btn_cmdToshiba_17 = New System.Text.StringBuilder : Btn_cmdToshiba_18 = New System.Text.StringBuilder : Btn_cmdToshiba_19 = New System.Text.StringBuilder : Btn_cmdToshiba_20 = New System.Text.StringBuilder : Btn_cmdToshiba_21 = New System.Text.StringBuilder : Btn_cmdToshiba_22 = New System.Text.StringBuilder : Btn_cmdToshiba_23 = New System.Text.StringBuilder : Btn_cmdToshiba_24 = New System.Text.StringBuilder
            ' In offline mode the sales reps are not fetched from the server, so the sales rep
            ' list stays as the designer left it.
            If Not My.Settings.Offline Then Me.SalesRepsTableAdapter.Fill(Me.POSDataSet.SalesReps)
            lblUserName.Text = My.Settings.RegisterSetup_LastUserName
            ' Settings' Use Search for Invoice opens the invoice number box.
            txtSearchInvoice.Enabled = My.Settings.RegisterSetup_UseSearchForInvoice
            ' ClassicV3 selects the 24-key Toshiba layout. Otherwise the 20 touch keys are loaded,
            ' and ClassicV2 chooses the hybrid tab over the classic one.
            If My.Settings.RegisterSetup_ClassicV3 Then
                loadToshibakeybaord()
                C1DockingTab1.SelectedTab = C1DockingTabToshiba
            Else
                loadkeybaord()
                C1DockingTab1.SelectedTab = If(My.Settings.RegisterSetup_ClassicV2, C1DockingTabHybrid, DockClassic)
            End If
            ' The Hybrid and Toshiba pages show the invoice grid and totals beside their keys.
            If My.Settings.RegisterSetup_ClassicV3 Then
                ' A control has only one parent, so adding panelInvoiceClassic to another panel
                ' moves the grid and totals there.
                PanelGridToshuba.Controls.Add(panelInvoiceClassic)
            ElseIf My.Settings.RegisterSetup_ClassicV2 Then
                PanelGridHybrid.Controls.Add(panelInvoiceClassic)
            End If
            ' The tender prints its receipt on the POS printer, opened here as Init Device opens it.
            If My.Settings.UseOPOS Then cmdInitDevice_ItemClick(Nothing, Nothing)
            TimerClock.Start()
            ' NewSale runs last, so the first sale starts with every per-sale field cleared after
            ' the keyboards and devices are ready.
            NewSale()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Starts an empty walk-in sale; the invoice number is taken when its first item is rung.
    ''' </summary>
    Private Sub NewSale()
        Reset_invoice()
        ' 0 marks "no saved invoice": AddItem takes a number on the first line, and hold, cancel,
        ' discount and tender all do nothing while it is 0.
        invoice_id = 0
        txtQuantity.Text = ""
        txtItemNumber.Text = ""
        ReturnItem = False
        InvoiceComments = String.Empty
        dTotalDiscount = 0
        ' Shows 0.00 until UpdateTotals puts the next whole-dollar amount on the quick-cash key.
        cmdIncreased.Text = "0.00"
    End Sub

    ''' <summary>
    ''' Sums the grid lines into the totals boxes and the quick-cash button.
    ''' </summary>
    Private Sub UpdateTotals()
        ' Rebuilds the totals from the grid rather than adjusting them line by line, so it must
        ' run after every change to grid rows or to giftcardamount.
        Dim qty As Double = 0
        invoice_SubTotal = 0
        Invoice_Tax = 0
        ' Starts at 1 to skip the header row. An empty grid leaves all three sums at 0.
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            invoice_SubTotal += CDbl(flexGridInvoice(i, "SubTotal"))
            Invoice_Tax += CDbl(flexGridInvoice(i, "Tax"))
            qty += CDbl(flexGridInvoice(i, "Quantity"))
        Next
        ' Line values are summed before rounding. For example, three taxes of 0.333 add to 0.999,
        ' which rounds to 1.00 rather than 0.99.
        invoice_SubTotal = Math.Round(invoice_SubTotal, 2)
        Invoice_Tax = Math.Round(Invoice_Tax, 2)
        ' Value added to a gift card (the Gift Card key's Add Value) is charged with the sale.
        invoice_SubTotal += giftcardamount
        ' For example, lines of 2.50 and 1.25 with 0.30 tax give subtotal 3.75, tax 0.30 and total
        ' 4.05.
        Invoice_total = Math.Round(invoice_SubTotal + Invoice_Tax, 2)
        ' The second screen shows invoice 0 while the grid has only its header.
        If My.Settings.RegisterSetupUseDualMonitor Then DualScreen.Class1.UpdateGrid(If(flexGridInvoice.Rows.Count > 1, invoice_id, 0), Invoice_total)
        txtSubTotal.ReadOnly = False
        txtSubTotal.Text = invoice_SubTotal.ToString("0.00")
        txtSubTotal.ReadOnly = True
        txtTax.ReadOnly = False
        txtTax.Text = Invoice_Tax.ToString("0.00")
        txtTax.ReadOnly = True
        txtTotal.ReadOnly = False
        txtTotal.Text = Invoice_total.ToString("0.00")
        txtTotal.ReadOnly = True
        txtItemQty.ReadOnly = False
        txtItemQty.Text = qty.ToString("0.0")
        txtItemQty.ReadOnly = True
        ' The quick-cash key offers the next whole dollar above the total.
        cmdIncreased.Text = Math.Ceiling(Invoice_total + 0.001).ToString("0.00")
        ' The number box stays blank until the first line obtains an invoice number.
        txtInvoiceNumber.Text = If(invoice_id = 0, "", invoice_id.ToString)
    End Sub

    ''' <summary>
    ''' Adds a line to the grid and to InvoiceDetails, with its four taxes, then reprices its
    ''' mix-and-match group.
    ''' </summary>
    Private Function AddItem(ByVal UPCCode As String, ByVal Qty As Double) As Boolean
        ' Looks the item up at the current price level, so choosing a customer later does not
        ' reprice lines already rung.
        invoice_item = FindItem(UPCCode, CustomerPriceLevel)
        ' When no item is found or the age check fails, nothing is added and False is returned;
        ' ReturnItem and ReturnReason stay set for the next attempt.
        If invoice_item Is Nothing OrElse Not AgeVerified(invoice_item, CustomerAge) Then Return False
        If Not ItemNotices(invoice_item, UPCCode, Qty) Then Return False
        Dim price As Double = invoice_item.price
        ' Manual-price items, or a key that set KeyboardManualPrice, take the typed price. Val
        ' turns an empty or non-numeric entry into 0, which rings the line at 0.00.
        If invoice_item.isManualPrice Or KeyboardManualPrice Then
            Dim mp As New frmManualPrice
            mp.ShowDialog()
            price = Val(mp.txtAmount.Text)
            mp.Dispose()
            KeyboardManualPrice = False
        End If
        ' TimerAveryScale sets scaleqty before calling back in, so on that second pass the weighed
        ' amount replaces the requested quantity instead of querying the scale again.
        If invoice_item.Scale AndAlso scaleqty > 0 Then
            Qty = scaleqty
        ElseIf invoice_item.Scale AndAlso My.Settings.USECOMPortScale Then
            ' The Avery scale is asked for the weight; TimerAveryScale rings the item up with it.
            GotScaleWeightUPCNumber = UPCCode
            SerialPortAveryScale.PortName = My.Settings.COMPortScale
            SerialPortAveryScale.Open()
            SerialPortAveryScale.Write("W" & vbCr)
            TimerAveryScale.Start()
            ' False here means the item is deferred until the weight arrives, not that it was
            ' rejected.
            Return False
        End If
        ' A return always goes in with a negative quantity: 2 becomes -2, and -2 stays -2 because
        ' of Abs.
        If ReturnItem Then Qty = -Math.Abs(Qty)

        ' For example, 3 at 1.25 gives a subtotal of 3.75; a return of 3 gives -3.75.
        Dim subTotal As Double = Qty * price
        ' The four amounts are used in order as Tax1 to Tax4, in the database and in the TaxRate1
        ' to TaxRate4 grid columns.
        Dim tax() As Double = LineTaxes(invoice_item, subTotal)
        ' The invoice number must exist before the insert, because InsertInvoiceItem writes
        ' invoice_id as the line's OrderID.
        If invoice_id = 0 Then invoice_id = NewInvoice(CustomerID)
        ' The returned InvoiceDetailID is kept in the grid's "id" column, which RemoveItem and
        ' SetLinePrice use to address the saved row.
        Dim id As Integer = InsertInvoiceItem(UPCCode, String.Empty, CustomerPriceLevel, tax(0), tax(1), tax(2), tax(3), invoice_item.Cost, invoice_item.UsePromo, invoice_item.description, ReturnReason, invoice_item.AvgCost, Qty, price)

        ' Row 0 is the header, so the current row count is the index of the row about to be added.
        Dim r As Integer = flexGridInvoice.Rows.Count
        flexGridInvoice.Rows.Add()
        flexGridInvoice(r, "id") = id
        flexGridInvoice(r, "plu") = UPCCode
        flexGridInvoice(r, "description") = invoice_item.description
        flexGridInvoice(r, "quantity") = Qty
        flexGridInvoice(r, "price") = price
        flexGridInvoice(r, "subtotal") = subTotal
        flexGridInvoice(r, "TaxRate1") = tax(0)
        flexGridInvoice(r, "TaxRate2") = tax(1)
        flexGridInvoice(r, "TaxRate3") = tax(2)
        flexGridInvoice(r, "TaxRate4") = tax(3)
        ' The tax column holds the sum of the four taxes. For example, 0.20 + 0.10 + 0 + 0 gives
        ' 0.30, and the total column then reads 3.75 + 0.30 = 4.05.
        flexGridInvoice(r, "tax") = tax(0) + tax(1) + tax(2) + tax(3)
        flexGridInvoice(r, "total") = subTotal + tax(0) + tax(1) + tax(2) + tax(3)
        flexGridInvoice(r, "Cost") = invoice_item.Cost
        flexGridInvoice(r, "Department") = invoice_item.DepartmentID
        flexGridInvoice(r, "Packsize") = invoice_item.Packsize
        flexGridInvoice(r, "Points") = invoice_item.Points
        flexGridInvoice(r, "FS") = invoice_item.FoodStamp
        ' Stored as lowercase "true" or "false", which is the text MakePrintString1 compares when
        ' adding " lb" to a receipt line.
        flexGridInvoice(r, "Scale") = invoice_item.Scale.ToString.ToLower
        flexGridInvoice(r, "mix") = False
        flexGridInvoice(r, "ReturnItem") = ReturnItem
        flexGridInvoice.TopRow = r
        ' Keeps the codes in the order they were rung; Reset_invoice clears the list.
        tagItemsList.Add(UPCCode)
        LastUPCCode = UPCCode
        ' Return mode covers a single item and is switched off once that line is saved.
        ReturnItem = False
        ReturnReason = String.Empty

        ' The mix-and-match group is checked before UpdateTotals, so the totals include any
        ' repricing it makes.
        If invoice_item.UseMixnMatch AndAlso Not String.IsNullOrEmpty(invoice_item.MixAndMatchID) Then
            CheckMixAndMatch(invoice_item.MixAndMatchID, UPCCode, invoice_item)
        End If
        UpdateTotals()
        ' The pole display port is opened and closed for each item, showing the item description
        ' and the running total.
        If My.Settings.UsePoleDisplay Then
            PoleDisplay.PortName = My.Settings.PoleDisplayPort
            PoleDisplay.Open()
            PoleDisplay.Write(Chr(31) & invoice_item.description & vbCrLf & "TOTAL: " & Invoice_total.ToString("0.00"))
            PoleDisplay.Close()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Saves a line of the current invoice and returns its InvoiceDetailID. Quantity and price
    ''' left at 0 are set afterwards by UpdateInvoiceDetailUnitPriceQTY.
    ''' </summary>
    Private Function InsertInvoiceItem(ByVal UPCCode As String, ByVal Serial As String, ByVal PriceLevel As String, ByVal Tax1 As Double, ByVal Tax2 As Double, ByVal Tax3 As Double, ByVal Tax4 As Double, _
                                       ByVal Cost As Double, ByVal UsePromo As Integer, ByVal Description As String, ByVal ReasonCode As String, ByVal AvgCost As Double, _
                                       Optional ByVal Qty As Double = 0, Optional ByVal Price As Double = 0) As Integer
        ' SCOPE_IDENTITY returns the identity created by this INSERT in the same batch, which
        ' becomes the line's InvoiceDetailID.
        Dim strSQL As String = "INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice, Tax, TaxRate1, TaxRate2, TaxRate3, TaxRate4, DeptID, PriceLevel, ReturnItem, Cost, ItemDescription, ReasonCode) " & _
            "VALUES (@OrderID, @ProductID, @Qty, @UnitPrice, @Tax, @Tax1, @Tax2, @Tax3, @Tax4, @DeptID, @PriceLevel, @ReturnItem, @Cost, @ItemDescription, @ReasonCode); SELECT SCOPE_IDENTITY()"
        ' The ReturnItem column is derived from Qty < 0, so a negative quantity is saved as a
        ' return. DeptID is read from the invoice_item field rather than from a parameter, so
        ' invoice_item must already hold the item being saved.
        Dim pars() As SqlParameter = {New SqlParameter("@OrderID", invoice_id), New SqlParameter("@ProductID", UPCCode), _
            New SqlParameter("@Qty", Qty), New SqlParameter("@UnitPrice", Price), New SqlParameter("@Tax", Tax1 + Tax2 + Tax3 + Tax4), New SqlParameter("@Tax1", Tax1), New SqlParameter("@Tax2", Tax2), _
            New SqlParameter("@Tax3", Tax3), New SqlParameter("@Tax4", Tax4), New SqlParameter("@DeptID", If(invoice_item.DepartmentID, "")), New SqlParameter("@PriceLevel", PriceLevel), _
            New SqlParameter("@ReturnItem", Qty < 0), New SqlParameter("@Cost", Cost), New SqlParameter("@ItemDescription", If(Description, "")), New SqlParameter("@ReasonCode", If(ReasonCode, ""))}
        ' Offline, only the text before the first ";" is run, and the id is read from the first
        ' cell of its result. The INSERT text must therefore contain no other semicolon.
        If My.Settings.Offline Then Return CInt(dbConnection.ExecuteOffline(strSQL.Split(";"c)(0), pars).Rows(0)(0))
        Dim id As Object = SqlHelper.ExecuteScalar(dbConnection.SqlConn, CommandType.Text, strSQL, pars)
        ' The shared connection is closed after each command; every database method in this form
        ' follows the same pattern.
        CloseConnection()
        Return CInt(id)
    End Function

    ''' <summary>
    ''' Closes the shared dbConnection.SqlConn only when it is open, so calling it on a closed
    ''' connection does nothing.
    ''' </summary>
    Private Shared Sub CloseConnection()
        If dbConnection.SqlConn.State = ConnectionState.Open Then dbConnection.SqlConn.Close()
    End Sub

    Private ReadOnly Property CustomerID As Integer
        Get
            Dim id As Integer
            ' Any text that is not an integer, including an empty label, gives 1: "" and "abc"
            ' give 1, while "42" gives 42. Recall and work orders only load customers whose id is
            ' above 1.
            If Not Integer.TryParse(lblCustomerID.Text, id) Then id = 1
            Return id
        End Get
    End Property

    ''' <summary>
    ''' True when the code is one of the items of the mix-and-match group.
    ''' </summary>
    Private Function IsSameMixMatch(ByVal UPCCode As String, ByVal MixMatchItems As DataTable) As Boolean
        ' Codes in the table are trimmed but UPCCode is not, so a padded argument never matches;
        ' the comparison is case-sensitive.
        For Each row As DataRow In MixMatchItems.Rows
            If row("UPCCode").ToString.Trim = UPCCode Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Loads the invoice typed in txtSearchInvoice (held or sold) into the grid to finish it.
    ''' </summary>
    Private Sub searchForInvoice()
        Dim number As Integer
        ' Text that is not a whole number is ignored without any message.
        If Not Integer.TryParse(txtSearchInvoice.Text.Trim, number) Then Exit Sub
        Dim inv As DataTable = SqlHelper.ExecuteDataset(dbConnection.SqlConn, CommandType.Text, "SELECT InvoiceID, OrderDate, CustomerID, OrderTotal, ItemQty, HouseAccount FROM Invoices WHERE InvoiceID = @InvoiceID", New SqlParameter("@InvoiceID", number)).Tables(0)
        Dim lines As DataTable = SqlHelper.ExecuteDataset(dbConnection.SqlConn, CommandType.Text, "SELECT InvoiceDetails.*, Inventory.FoodStamp FROM InvoiceDetails LEFT JOIN Inventory ON Inventory.UPCCode = InvoiceDetails.ProductID WHERE OrderID = @InvoiceID ORDER BY InvoiceDetailID", New SqlParameter("@InvoiceID", number)).Tables(0)
        ' Both queries run before the connection is closed, so a missing invoice still costs only
        ' one round of queries.
        CloseConnection()
        If inv.Rows.Count = 0 Then
            dialogs.ShowError("Invoice " & number & " Not Found", "Search Invoice")
            Exit Sub
        End If
        ' The search text is saved because NewSale clears it. Restoring it marks the sale as
        ' recalled, and CancelInvoice and CloseRegister test that mark so they do not delete or
        ' re-hold the invoice.
        Dim search As String = txtSearchInvoice.Text.Trim
        NewSale()
        txtSearchInvoice.Text = search
        invoice_id = number
        ' A DBNull order date leaves recalledinvoiceDate at its previous value.
        If Not IsDBNull(inv.Rows(0)("OrderDate")) Then recalledinvoiceDate = CDate(inv.Rows(0)("OrderDate"))
        ' Val of a DBNull's empty text gives 0, so missing totals read as zero.
        RecalledInvoiceTotal = Val(inv.Rows(0)("OrderTotal").ToString)
        RecalledInvoiceQty = Val(inv.Rows(0)("ItemQty").ToString)
        RecalledHouseAccountAmount = Val(inv.Rows(0)("HouseAccount").ToString)
        ' A recalled house-account charge comes off the customer's balance; the tender charges
        ' it again.
        If RecalledHouseAccountAmount <> 0 Then dbConnection.ResetHouseAccountOnRecall(number.ToString, inv.Rows(0)("CustomerID").ToString)
        ' Only customers with an id above 1 are loaded; 1 and below stay walk-in.
        If Val(inv.Rows(0)("CustomerID").ToString) > 1 Then LoadCustomer(inv.Rows(0)("CustomerID"))
        For Each line As DataRow In lines.Rows
            Dim r As Integer = flexGridInvoice.Rows.Count
            Dim qty As Double = Val(line("Qty").ToString)
            Dim price As Double = Val(line("UnitPrice").ToString)
            flexGridInvoice.Rows.Add()
            flexGridInvoice(r, "id") = line("InvoiceDetailID")
            flexGridInvoice(r, "plu") = line("ProductID").ToString
            flexGridInvoice(r, "description") = line("ItemDescription").ToString
            flexGridInvoice(r, "quantity") = qty
            flexGridInvoice(r, "price") = price
            ' The subtotal is recomputed as qty × price, while the total uses the stored Tax. For
            ' example, 2 × 1.50 with tax 0.24 gives 3.00 and 3.24.
            flexGridInvoice(r, "subtotal") = qty * price
            For t As Integer = 1 To 4
                flexGridInvoice(r, "TaxRate" & t) = Val(line("TaxRate" & t).ToString)
            Next
            flexGridInvoice(r, "tax") = Val(line("Tax").ToString)
            flexGridInvoice(r, "total") = qty * price + Val(line("Tax").ToString)
            flexGridInvoice(r, "Cost") = Val(line("Cost").ToString)
            flexGridInvoice(r, "Department") = line("DeptID").ToString
            ' The LEFT JOIN gives DBNull when the code is no longer in Inventory, and such lines
            ' are treated as not food-stamp eligible.
            flexGridInvoice(r, "FS") = Not IsDBNull(line("FoodStamp")) AndAlso CBool(line("FoodStamp"))
            ' Recalled lines are marked as not weighed, so their receipt lines never carry " lb".
            flexGridInvoice(r, "Scale") = "false"
            flexGridInvoice(r, "mix") = False
            ' The return flag is derived from the sign of the saved quantity.
            flexGridInvoice(r, "ReturnItem") = qty < 0
            tagItemsList.Add(line("ProductID").ToString)
        Next
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Shows the ship-to and bill-to details of a chosen customer.
    ''' </summary>
    Public Sub EnableShipBill()
        ' Makes the slide button usable so the customer detail panel can be opened.
        cmdSlide.Visible = True
        cmdSlide.Enabled = True
    End Sub

    Public Sub DisableShipBill()
        ' Empties all customer detail labels. With the balance and credit limit blank, Val gives 0
        ' for both when OpenTender reads them.
        For Each lbl As Label In New Label() {lblCompanyName, lblCompanyName1, lblStreetBill, lblCityBill, lblStateBill, lblZipCodeBill, lblStreetShip, lblCityShip, lblStateShip, lblZipCodeShip, lblLevel, lblCustomerBalance, lblCreditLimit, lblNote, lblTobaccoLicense, lblStateLicense}
            lbl.Text = String.Empty
        Next
        cmdSlide.Enabled = False
    End Sub

    ''' <summary>
    ''' Holds the current sale: its Invoices row is marked OnHold with its totals, and a new sale
    ''' starts.
    ''' </summary>
    Private Sub HoldInvoice()
        ' With no saved invoice there is nothing to hold, and the sale on screen is kept.
        If invoice_id = 0 Then Exit Sub
        Dim strSQL As String = "UPDATE Invoices SET OnHold = 1, OrderSubTotal = @SubTotal, OrderTax = @Tax, OrderTotal = @Total, ItemQty = @ItemQty, CustomerID = @CustomerID, UserID = @UserID, Comments = @Comments WHERE InvoiceID = @InvoiceID"
        ' ItemQty goes through Val, then CInt, which rounds half to even: "2.5" gives 2 and "3.5"
        ' gives 4.
        SqlHelper.ExecuteNonQuery(dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@SubTotal", invoice_SubTotal), New SqlParameter("@Tax", Invoice_Tax), New SqlParameter("@Total", Invoice_total), _
            New SqlParameter("@ItemQty", CInt(Val(txtItemQty.Text))), New SqlParameter("@CustomerID", CustomerID), New SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID), New SqlParameter("@Comments", InvoiceComments), New SqlParameter("@InvoiceID", invoice_id))
        CloseConnection()
        NewSale()
    End Sub

    ''' <summary>
    ''' Cancels the sale: a new invoice is logged in CanceledInvoices and its rows removed; a
    ''' recalled one is only put back.
    ''' </summary>
    Private Sub CancelInvoice()
        ' Only a sale that is not recalled (search box empty) is logged and deleted. A recalled
        ' invoice keeps its rows, and only the screen is cleared.
        If invoice_id <> 0 AndAlso txtSearchInvoice.Text = String.Empty Then
            ' One batch logs the cancel and deletes the lines, then the invoice. @Date fills both
            ' OrderDate and OrderTime.
            Dim strSQL As String = "INSERT INTO CanceledInvoices (InvoiceID, CashierID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, OrderTime, CustomerID, ItemQty) VALUES (@InvoiceID, @CashierID, @Date, @SubTotal, @Tax, @Total, @Date, @CustomerID, @ItemQty); " & _
                "DELETE FROM InvoiceDetails WHERE OrderID = @InvoiceID; DELETE FROM Invoices WHERE InvoiceID = @InvoiceID"
            SqlHelper.ExecuteNonQuery(dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@InvoiceID", invoice_id), New SqlParameter("@CashierID", My.Settings.RegisterSetup_LastUserID), New SqlParameter("@Date", DateTime.Now), _
                New SqlParameter("@SubTotal", invoice_SubTotal), New SqlParameter("@Tax", Invoice_Tax), New SqlParameter("@Total", Invoice_total), New SqlParameter("@CustomerID", CustomerID), New SqlParameter("@ItemQty", CInt(Val(txtItemQty.Text))))
            CloseConnection()
        End If
        NewSale()
    End Sub

    ''' <summary>
    ''' Removes the selected line from the grid and the invoice, logging it in RemovedItems.
    ''' </summary>
    Private Sub RemoveItem()
        ' Row is -1 when nothing is selected and 0 on the header; both make the method exit
        ' without changes.
        Dim r As Integer = flexGridInvoice.Row
        If r < 1 Or r > flexGridInvoice.Rows.Count - 1 Then Exit Sub
        ' The removal is logged with the line's code, quantity and price before the line is
        ' deleted by its InvoiceDetailID.
        Dim strSQL As String = "INSERT INTO RemovedItems (UPCCode, Qty, Price, Date, IDCashier) VALUES (@UPCCode, @Qty, @Price, @Date, @IDCashier); DELETE FROM InvoiceDetails WHERE InvoiceDetailID = @ID"
        SqlHelper.ExecuteNonQuery(dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@UPCCode", flexGridInvoice(r, "plu").ToString), New SqlParameter("@Qty", CDbl(flexGridInvoice(r, "quantity"))), _
            New SqlParameter("@Price", CDbl(flexGridInvoice(r, "price"))), New SqlParameter("@Date", DateTime.Now), New SqlParameter("@IDCashier", My.Settings.RegisterSetup_LastUserID), New SqlParameter("@ID", CInt(flexGridInvoice(r, "id"))))
        CloseConnection()
        ' The grid row goes only after the database statement succeeds, so a failing command
        ' leaves the screen unchanged.
        flexGridInvoice.Rows.Remove(r)
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Opens the tender screen for the current sale. QuickCash settles it in cash at once; a
    ''' denomination is tendered as if its key were pressed.
    ''' </summary>
    Private Sub OpenTender(ByVal Quick As Boolean, ByVal Denomination As Double)
        ' Needs a saved invoice and at least one line below the header.
        If invoice_id = 0 Or flexGridInvoice.Rows.Count < 2 Then Exit Sub
        If My.Settings.RegisterSetupDoNotTenderonWalkin AndAlso lblHeaderCustomer.Text = "Walk In Customer" Then
            dialogs.ShowError("Select a Customer before Tender", "Tender")
            Exit Sub
        End If
        ' rates sums each TaxRateN column (per-line tax amounts) across all lines. Food-stamp
        ' sums, returns and points are gathered in the same pass.
        Dim rates(3), fsTotal, fsTax, returned, returnedTax, points As Double
        Dim returnedLines As Integer
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            For t As Integer = 0 To 3
                rates(t) += CDbl(flexGridInvoice(i, "TaxRate" & (t + 1)))
            Next
            If Convert.ToBoolean(flexGridInvoice(i, "FS")) Then
                fsTotal += CDbl(flexGridInvoice(i, "total"))
                fsTax += CDbl(flexGridInvoice(i, "tax"))
            End If
            ' Return lines have negative quantities, so their subtotal and tax add negative
            ' amounts. For example, one return of -2 × 1.50 adds -3.00 and counts one line.
            If CDbl(flexGridInvoice(i, "quantity")) < 0 Then
                returnedLines += 1
                returned += CDbl(flexGridInvoice(i, "subtotal"))
                returnedTax += CDbl(flexGridInvoice(i, "tax"))
            End If
            ' Points are multiplied by quantity, so returns subtract points. An empty Points cell
            ' reads as 0 through Val.
            points += Val(flexGridInvoice(i, "Points") & "") * CDbl(flexGridInvoice(i, "quantity"))
        Next
        If lblWICMode.Visible Then
            ' The WIC check pays up to its maximum; a larger sale only where its price group lets the rest be tendered.
            If Invoice_total > WicMaxAmount AndAlso Not AlowWicOT Then
                dialogs.ShowError("The WIC check pays at most " & WicMaxAmount.ToString("0.00"), "WIC")
                Exit Sub
            End If
            ' For example, with a maximum of 25.00, a 30.00 sale (over-tender allowed) tenders
            ' 25.00 by WIC and a 20.00 sale tenders 20.00.
            WICTendredAmount = Math.Min(Invoice_total, WicMaxAmount)
            Dim wic() As SqlParameter = {New SqlParameter("@Serial", WicSerial), New SqlParameter("@ID", invoice_id)}
            ' The WIC serial is saved on the invoice, offline through ExecuteOffline and online
            ' through the configured connection string.
            If My.Settings.Offline Then dbConnection.ExecuteOffline("UPDATE Invoices SET WicSerial = @Serial WHERE InvoiceID = @ID", wic) Else SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE Invoices SET WicSerial = @Serial WHERE InvoiceID = @ID", wic)
        End If
        Dim f As New frmTender
        f.FormClassic = Me
        f.UsingTouch = False
        f.InvoiceNumber = invoice_id.ToString
        f.InvoiceDailyNumber = DailyNumber(invoice_id)
        f.InvoiceSubTotal = invoice_SubTotal
        f.InvoiceTax = Invoice_Tax
        f.InvoiceTotal = Invoice_total
        f.dTotal = Invoice_total
        f.VerifyInvoiceTotal = Invoice_total
        f.dTotalDiscount = dTotalDiscount
        f.InvoiceDiscount = dTotalDiscount
        f.InvoiceItemQTY = Val(txtItemQty.Text)
        f.InvoiceCRVQTY = Val(txtCRVQty.Text)
        ' Each tax sum is rounded to cents before it reaches the tender.
        f.InvoiceTaxRate1 = Math.Round(rates(0), 2)
        f.InvoiceTaxRate2 = Math.Round(rates(1), 2)
        f.InvoiceTaxRate3 = Math.Round(rates(2), 2)
        f.InvoiceTaxRate4 = Math.Round(rates(3), 2)
        f.InvoiceSalesRep = cmboSalesRep.Text
        f.InvoiceReturned = returnedLines
        f.InvoiceReturnedAmount = Math.Round(returned, 2)
        f.InvoiceReturnedAmountTax = Math.Round(returnedTax, 2)
        f.InvoicePoints = points
        f.InvoiceCustomerID = CustomerID
        f.InvoiceCustomerNumber = CustomerID.ToString
        f.InvoicePO = txtPO.Text
        f.InvoiceSearchInvoice = txtSearchInvoice.Text
        f.InvoiceRecalledInvoiceDate = recalledinvoiceDate.ToString
        f.InvoiceComments = InvoiceComments
        f.InvoiceCreditLimit = Val(lblCreditLimit.Text)
        f.InvoiceCustBalance = Val(lblCustomerBalance.Text)
        f.FoodStampAmoutWithTax = fsTotal
        f.FoodStampTaxes = fsTax
        f.GiftCardTotal = giftcardamount
        ' A nonzero gift card amount is also added to the tender's gift card list.
        If giftcardamount <> 0 Then f.DTGiftCard.Add(giftcardamount)
        f.WicTenderedAmount = WICTendredAmount
        ' The tender takes what the WIC check leaves and adds the check back when it saves the invoice.
        f.InvoiceSubTotal -= WICTendredAmount
        f.InvoiceTotal -= WICTendredAmount
        f.QuickCash = Quick
        f.PassDenomination = Denomination <> 0
        f.PassedDenomAmount = Denomination
        f.ShowDialog()
        ' The tender decides whether the sale is over. If it closes without completing, the same
        ' sale stays on screen.
        ResetAfterTender = f.ResetAfterTender
        f.Dispose()
        If ResetAfterTender Then NewSale()
        txtItemNumber.Focus()
    End Sub

    ''' <summary>
    ''' Rings up the lines of a work order converted to an invoice, for the work order's customer.
    ''' </summary>
    Public Sub GetWoItem(ByVal WorkOrderID As String)
        ' Rings up a work order's lines one after another.
        Try
            Dim lines As DataTable = dbConnection.GetWODetailID(WorkOrderID)
            ' The customer is loaded before any line is rung, so the customer's price level
            ' applies to every line.
            If lines.Rows.Count > 0 AndAlso Val(lines.Rows(0)("CustomerID").ToString) > 1 Then LoadCustomer(lines.Rows(0)("CustomerID"))
            For Each row As DataRow In lines.Rows
                Dim wo As InvoiceItem = dbConnection.GetWorkOrderItem(row("InvoiceDetailID").ToString)
                ' AddItem's result is ignored, so a line that is not found or fails its checks is
                ' skipped. An exception stops the remaining lines and shows the error.
                AddItem(wo.WOUPCCode, wo.WOQTY)
            Next
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Work Order")
        End Try
    End Sub

    ''' <summary>
    ''' Makes a customer the sale's as the customer list hands a pick over: name, balance, credit
    ''' limit (read by the house account tender) and price level.
    ''' </summary>
    Private Sub LoadCustomer(ByVal CustomerID As Object)
        ' A customer id with no row makes Rows(0) throw. The balance and credit limit are shown as
        ' raw text, which OpenTender reads with Val.
        Dim customer As DataRow = SqlHelper.ExecuteDataset(dbConnection.SqlConn, CommandType.Text, "SELECT CompanyName, CustomerBalance, CreditLimit, PriceLevel FROM Customers WHERE CustomerID = @CustomerID", New SqlParameter("@CustomerID", CustomerID)).Tables(0).Rows(0)
        CloseConnection()
        EnableShipBill()
        lblCustomerID.Text = CustomerID.ToString
        lblHeaderCustomer.Text = customer("CompanyName").ToString
        lblCompanyName.Text = customer("CompanyName").ToString
        lblCustomerBalance.Text = customer("CustomerBalance").ToString
        lblCreditLimit.Text = customer("CreditLimit").ToString
        lblLevel.Text = customer("PriceLevel").ToString
        ' An empty price level keeps the current one.
        If lblLevel.Text <> String.Empty Then CustomerPriceLevel = lblLevel.Text
    End Sub

    ''' <summary>
    ''' Panels opened over the register (time clock, customer history, work orders) call this to
    ''' come back to the sale.
    ''' </summary>
    Public Sub returntomain()
        Try
            ' Restores the form's key preview that ShowPanel turned off, bringing the F-key
            ' shortcuts back.
            Me.KeyPreview = True
            CloseModalPanel(Me.openPanel, DevComponents.DotNetBar.Controls.eSlideSide.Left)
            ' The panel is closed first and then disposed, and the field is cleared so no later
            ' call reuses a disposed control.
            If Not openPanel Is Nothing Then
                openPanel.Dispose()
                openPanel = Nothing
            End If
            txtItemNumber.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Public Sub closeWaitingForm()
        If mainform IsNot Nothing Then mainform.closeWaitingForm()
    End Sub

    ''' <summary>
    ''' Slides a panel over the register and turns key preview off, so keys typed into the panel do
    ''' not trigger the form's F-key shortcuts.
    ''' </summary>
    Private Sub ShowPanel(ByVal panel As System.Windows.Forms.UserControl)
        panel.Dock = DockStyle.Fill
        Me.openPanel = panel
        ShowModalPanel(panel, DevComponents.DotNetBar.Controls.eSlideSide.Right)
        Me.KeyPreview = False
    End Sub

    ''' <summary>
    ''' Asks for permission FormId, with a manager override when the signed-in user lacks it.
    ''' </summary>
    Private Function Allowed(ByVal FormId As Integer) As Boolean
        Dim spMessage As String = String.Empty
        ' Checks the signed-in user first; only when that fails is the override dialog shown, and
        ' its Authorized flag becomes the result.
        If dbConnection.CheckSecurity(FormId, My.Settings.RegisterSetup_LastUserPassword, True, spMessage, My.Settings.RegisterSetup_LastUserID) Then Return True
        Dim frm As New frmSecurityOverride
        frm.SecurityMessage = spMessage
        frm.FormId = FormId
        frm.ShowDialog()
        Allowed = frm.Authorized
        frm.Dispose()
    End Function

#End Region

#Region "Receipt lines"

    ''' <summary>
    ''' An item line: description, then the line total at the right edge.
    ''' </summary>
    Public Function MakePrintString(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String, ByVal strScale As String, ByVal strFS As String, ByVal strTax As String, ByVal strQty As String, ByVal strUnitPrice As String) As String
        ' Flags follow the price: " F" when strFS is exactly "True" and " T" when the tax is
        ' nonzero. For example, "3.99", "True", "0.32" gives "3.99 F T".
        Dim flags As String = If(strFS = "True", " F", "") & If(Val(strTax) <> 0, " T", "")
        Return MakePrintString3(iRecLineChars, strBuf, strPrice & flags)
    End Function

    ''' <summary>
    ''' The second line of an item sold by weight or in quantity: "qty @ price".
    ''' </summary>
    Public Function MakePrintString1(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String, ByVal strScale As String, ByVal strFS As String, ByVal strTax As String, ByVal strQty As String, ByVal strUnitPrice As String) As String
        ' For example, "2.5", "true", "1.99" gives "   2.5 lb @ 1.99"; a scale value other than
        ' "true" leaves out " lb".
        Return "   " & strQty & If(strScale = "true", " lb", "") & " @ " & strUnitPrice
    End Function

    ''' <summary>
    ''' A label at the left and an amount at the right edge of the line.
    ''' </summary>
    Public Function MakePrintString3(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String) As String
        ' Pads between label and amount to fill the width. For example, width 40 with "Milk" and
        ' "3.99" inserts 32 spaces. Text too long for the width still gets one space, and the line
        ' runs past the width.
        Return strBuf & New String(" "c, Math.Max(1, iRecLineChars - strBuf.Length - strPrice.Length)) & strPrice
    End Function

#End Region


#Region "Item entry"

    ''' <summary>
    ''' Enter rings up the code typed or scanned. "3*code" (the QTY character) or the quantity
    ''' box sells several at once.
    ''' </summary>
    Public Sub txtItemNumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItemNumber.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        e.SuppressKeyPress = True
        Try
            Dim code As String = txtItemNumber.Text.Trim
            ' An empty or zero quantity box means 1.
            Dim qty As Double = If(Val(txtQuantity.Text) = 0, 1, Val(txtQuantity.Text))
            ' For example, with "*" as the QTY text, "3*012345" sells 3 of "012345". A leading "*"
            ' (q = 0) is not split, and an empty setting also blocks the split, since IndexOf("")
            ' returns 0.
            Dim q As Integer = code.IndexOf(My.Settings.RegisterSetupQTYCharacters)
            If My.Settings.RegisterSetupQTYCharacters <> "" AndAlso q > 0 Then
                qty = Val(code.Substring(0, q))
                code = code.Substring(q + My.Settings.RegisterSetupQTYCharacters.Length).Trim
            End If
            ' Input such as "3*" leaves no code, so nothing is rung and both boxes keep their
            ' text.
            If code = String.Empty Then Exit Sub
            AddItem(code, qty)
            ' The boxes are cleared even when AddItem returned False.
            txtItemNumber.Text = ""
            txtQuantity.Text = ""
            txtItemNumber.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub txtItemNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNumber.TextChanged
        ' Mirrors the item box into the on-screen keyboard's box.
        txtScreenKeyboard.Text = txtItemNumber.Text
    End Sub

    Private Sub txtItemNumber_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNumber.DoubleClick, PictureBox1.Click
        ' A code picked from the inventory list is rung at once through the same Enter path as
        ' typing.
        Dim frml As New frmInventoryList
        frml.ShowDialog()
        If Not String.IsNullOrEmpty(frml.UPCCode) Then
            txtItemNumber.Text = frml.UPCCode
            txtItemNumber_KeyDown(sender, New KeyEventArgs(Keys.Enter))
        End If
        frml.Dispose()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        txtItemNumber.Text = ""
        txtQuantity.Text = ""
        txtItemNumber.Focus()
    End Sub

    Private Sub cmdPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPlus.Click
        ' For example, an empty box becomes Max(1, 0) + 1 = 2, and 5 becomes 6.
        txtQuantity.Text = (Math.Max(1, Val(txtQuantity.Text)) + 1).ToString
    End Sub

    Private Sub cmdMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMinus.Click
        ' Never goes below 1: "1" becomes Max(1, 0) = 1, and "4" becomes 3.
        txtQuantity.Text = Math.Max(1, Val(txtQuantity.Text) - 1).ToString
    End Sub

    ''' <summary>
    ''' The number pad types into the item box.
    ''' </summary>
    Private Sub btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btn00.Click
        ' Each pad key appends its own caption text to the item box.
        txtItemNumber.Text &= CType(sender, Control).Text
    End Sub

    Private Sub cmdClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        txtItemNumber.Text = ""
        txtQuantity.Text = ""
    End Sub

    ''' <summary>
    ''' PLU rings up what the pad typed; "@" makes it the quantity of the next item.
    ''' </summary>
    Private Sub cmdTouch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTouch.Click
        ' Rings up what the pad typed, through the same Enter path as the keyboard.
        txtItemNumber_KeyDown(sender, New KeyEventArgs(Keys.Enter))
    End Sub

    Private Sub cmdTouch_Enter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTouch_Enter.Click
        ' Moves the typed number into the quantity box, so the next code is rung with that
        ' quantity.
        txtQuantity.Text = txtItemNumber.Text
        txtItemNumber.Text = ""
    End Sub

    ''' <summary>
    ''' A programmed key rings up the item code that the keyboard setup gave it.
    ''' </summary>
    Private Sub cmdTouchKey_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTouch_1.Click, cmdTouch_2.Click, cmdTouch_3.Click, cmdTouch_4.Click, cmdTouch_5.Click, cmdTouch_6.Click, cmdTouch_7.Click, cmdTouch_8.Click, cmdTouch_9.Click, cmdTouch_10.Click, _
        cmdTouch_11.Click, cmdTouch_12.Click, cmdTouch_13.Click, cmdTouch_14.Click, cmdTouch_15.Click, cmdTouch_16.Click, cmdTouch_17.Click, cmdTouch_18.Click, cmdTouch_19.Click, cmdTouch_20.Click, _
        cmdToshiba_1.Click, cmdToshiba_2.Click, cmdToshiba_3.Click, cmdToshiba_4.Click, cmdToshiba_5.Click, cmdToshiba_6.Click, cmdToshiba_7.Click, cmdToshiba_8.Click, cmdToshiba_9.Click, cmdToshiba_10.Click, cmdToshiba_11.Click, cmdToshiba_12.Click, _
        cmdToshiba_13.Click, cmdToshiba_14.Click, cmdToshiba_15.Click, cmdToshiba_16.Click, cmdToshiba_17.Click, cmdToshiba_18.Click, cmdToshiba_19.Click, cmdToshiba_20.Click, cmdToshiba_21.Click, cmdToshiba_22.Click, cmdToshiba_23.Click, cmdToshiba_24.Click
        ' Relies on naming: key "cmdTouch_7" reads field "Btn_cmdTouch_7" through reflection, so
        ' renaming either the key or the field breaks the link.
        Dim name As String = CType(sender, Control).Name.Replace("cmd", "Btn_cmd")
        Dim sb As System.Text.StringBuilder = CType(Me.GetType.GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me), System.Text.StringBuilder)
        ' A key with no code does nothing.
        If sb Is Nothing OrElse sb.ToString = String.Empty Then Exit Sub
        txtItemNumber.Text = sb.ToString
        txtItemNumber_KeyDown(sender, New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Return: the next item rung goes in as a return, with a reason code when reason codes are
    ''' in use.
    ''' </summary>
    Private Sub cmdTouch_Spare1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTouch_Spare1.Click, Button1.Click
        ' The reason is cleared first. Cancelling the reason picker exits with return mode still
        ' off.
        ReturnReason = String.Empty
        If My.Settings.UseReasonCodes Then
            Dim rc As New frmReasonCodeSelect
            rc.ShowDialog()
            ReturnReason = rc.ReasonCode
            rc.Dispose()
            If String.IsNullOrEmpty(ReturnReason) Then Exit Sub
        End If
        ReturnItem = True
        txtItemNumber.Focus()
    End Sub

    Private Sub cmdTouch_Spare2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTouch_Spare2.Click, cmdMenu.Click
        ' F2 and the menu key show the menu tiles tab.
        C1DockingTab1.SelectedTab = DockMenu
    End Sub

#End Region

#Region "Sale"

    Private Sub cmdTender_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTender.Click
        OpenTender(False, 0)
    End Sub

    Private Sub cmdCash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCash.Click
        OpenTender(True, 0)
    End Sub

    Private Sub cmdDenomination_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd5.Click, cmd10.Click, cmd20.Click, cmd50.Click, cmdIncreased.Click
        ' The amount is read from the caption: "$20" gives 20, and the quick-cash key's "5.00"
        ' gives 5. A caption with no number gives 0, which opens an ordinary tender.
        OpenTender(False, Val(CType(sender, Control).Text.Replace("CASH", "").Replace("$", "")))
    End Sub

    Private Sub cmdHold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHold.Click
        HoldInvoice()
    End Sub

    ''' <summary>
    ''' Picks a held sale and recalls it through the invoice search.
    ''' </summary>
    Private Sub cmdRecall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRecall.Click
        ' An open sale is held first, so it is not lost when another one is recalled.
        If invoice_id <> 0 Then HoldInvoice()
        Dim f As New frmRecallTouch
        f.ShowDialog()
        Dim number As String = f.ReturnedInvoiceNumber
        f.Dispose()
        If number <> String.Empty Then RecallInvoice(number)
    End Sub

    Private Sub txtSearchInvoice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchInvoice.DoubleClick
        cmdRecall_Click(sender, e)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        NewSale()
    End Sub

    Private Sub txtSearchInvoice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchInvoice.TextChanged
        ' The clear picture shows only while the search box has text; clicking it starts a new
        ' sale.
        PictureBox2.Visible = txtSearchInvoice.Text <> String.Empty
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Confirmation is asked only when the grid has lines.
        If flexGridInvoice.Rows.Count > 1 AndAlso Not dialogs.Confirm("Cancel this Invoice?", "Cancel") Then Exit Sub
        CancelInvoice()
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        RemoveItem()
    End Sub

    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown, flexGridInvoice.KeyDown
        ' Delete on either grid removes the selected invoice line.
        If e.KeyCode = Keys.Delete Then RemoveItem()
    End Sub

    ''' <summary>
    ''' Discount on the selected line (amount or percent of its price), or on the whole sale when
    ''' no line is selected. The reason is asked afterwards.
    ''' </summary>
    Private Sub cmdDiscount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDiscount.Click
        ' Works on the selected line; with no selection, the last line is used.
        If invoice_id = 0 Then Exit Sub
        Dim r As Integer = flexGridInvoice.Row
        If r < 1 Then r = flexGridInvoice.Rows.Count - 1
        Dim f As New frmDiscount
        f.Header = "Discount " & flexGridInvoice(r, "description")
        f.ShowDialog()
        If Not f.Cancel AndAlso f.Amount <> 0 Then
            Dim qty As Double = CDbl(flexGridInvoice(r, "quantity"))
            Dim price As Double = CDbl(flexGridInvoice(r, "price"))
            ' For example, price 10.00 at 15% gives 8.50. An amount of 3.00 on quantity 2 gives
            ' 10.00 - 1.50 = 8.50, so an amount discounts the whole line, spread over its
            ' quantity.
            Dim newPrice As Double = If(f.Percent, price * (1 - f.Amount / 100), price - f.Amount / qty)
            ' Adds the line's drop: (10.00 - 8.50) × 2 = 3.00.
            dTotalDiscount += (price - newPrice) * qty
            SetLinePrice(r, newPrice, qty)
            Dim dr As New frmDiscountReason
            dr.InvoiceID = invoice_id.ToString
            dr.ShowDialog()
            dr.Dispose()
        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Reprices a line, recomputing its percent taxes on the new subtotal.
    ''' </summary>
    Private Sub SetLinePrice(ByVal r As Integer, ByVal Price As Double, ByVal Qty As Double)
        ' Reprices a line and scales each of the four tax amounts by new subtotal ÷ old subtotal.
        ' For example, tax 1.60 on 20.00 becomes 1.36 on 17.00. When the old subtotal is 0, the
        ' taxes are kept unchanged.
        Dim oldSub As Double = CDbl(flexGridInvoice(r, "subtotal"))
        Dim subTotal As Double = Price * Qty
        Dim tax(3) As Double
        For t As Integer = 0 To 3
            tax(t) = CDbl(flexGridInvoice(r, "TaxRate" & (t + 1)))
            If oldSub <> 0 Then tax(t) = tax(t) * subTotal / oldSub
            flexGridInvoice(r, "TaxRate" & (t + 1)) = tax(t)
        Next
        flexGridInvoice(r, "price") = Price
        flexGridInvoice(r, "quantity") = Qty
        flexGridInvoice(r, "subtotal") = subTotal
        flexGridInvoice(r, "tax") = tax(0) + tax(1) + tax(2) + tax(3)
        flexGridInvoice(r, "total") = subTotal + tax(0) + tax(1) + tax(2) + tax(3)
        ' The saved quantity goes through CInt, which rounds half to even, so 2.5 is written as 2
        ' while the grid keeps 2.5.
        dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(r, "id")), Price, CInt(Qty))
        dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(r, "id")), tax(0), tax(1), tax(2), tax(3))
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Edits the price or quantity of the selected line.
    ''' </summary>
    Private Sub contextEditItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles contextEditItem.Click, flexGridInvoice.DoubleClick
        Dim r As Integer = flexGridInvoice.Row
        If r < 1 Or r > flexGridInvoice.Rows.Count - 1 Then Exit Sub
        Dim f As New frmAdjustItem
        f.UpcCode = flexGridInvoice(r, "plu").ToString
        f.ItemDescription = flexGridInvoice(r, "description").ToString
        ' CInt rounds the shown quantity half to even, so 2.5 is offered as 2.
        f.CurrentQTY = CInt(flexGridInvoice(r, "quantity"))
        f.OldPrice = CDbl(flexGridInvoice(r, "price"))
        f.ShowDialog()
        If Not f.Canceled Then
            ' A new quantity of 0 keeps the current one.
            SetLinePrice(r, f.NewPrice, If(f.NewQty = 0, f.CurrentQTY, f.NewQty))
            ' Permanently also changes the item's price at the sale's price level.
            If f.ChangePrice Then dbConnection.UpdateInventoryPrice(f.UpcCode, f.NewPrice, CustomerPriceLevel)
        End If
        f.Dispose()
    End Sub

    Private Sub cmdPriceCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPriceCheck.Click
        Dim f As New frmPriceCheck
        f.classic = Me
        f.customerpricelevel = CustomerPriceLevel
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Picks the customer of the sale; the price level comes with it.
    ''' </summary>
    Private Sub lblHeaderCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHeaderCustomer.Click
        Dim f As New frmCustomerList
        f.FormClassic = Me
        f.ShowDialog()
        f.Dispose()
        ' frmCustomerList fills the labels; an empty level keeps the current one.
        If lblLevel.Text <> String.Empty Then CustomerPriceLevel = lblLevel.Text
        If invoice_id <> 0 Then
            ' A saved invoice is moved to the chosen customer, or to 1 when no customer id was
            ' set.
            SqlHelper.ExecuteNonQuery(dbConnection.SqlConn, CommandType.Text, "UPDATE Invoices SET CustomerID = @CustomerID WHERE InvoiceID = @InvoiceID", New SqlParameter("@CustomerID", CustomerID), New SqlParameter("@InvoiceID", invoice_id))
            CloseConnection()
        End If
    End Sub

    Private Sub cmdSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSlide.Click
        SlidePanel1.IsOpen = Not SlidePanel1.IsOpen
    End Sub

    Private Sub cmdCustHistory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCustHistory.Click
        Dim frm As New ucCustomers
        frm.IsHistoryOnly = True
        frm.mainform1 = Me
        ShowPanel(frm)
        frm.Shown()
    End Sub

    Private Sub cmdGiftCard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGiftCard.Click
        Dim f As New frmGiftCardMain
        f.classic = Me
        f.ShowDialog()
        ' Added value builds up over several uses of the key; UpdateTotals charges it with the
        ' sale.
        If Not f.CanceldGiftCard Then giftcardamount += f.GiftCardAmount
        f.Dispose()
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' WIC mode reads the WIC check first; its amount is tendered with the sale.
    ''' </summary>
    Private Sub cmdWicMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdWicMode.Click
        ' Switching WIC off clears only the maximum; the serial and the over-tender flag stay
        ' until Reset_invoice.
        If lblWICMode.Visible Then
            lblWICMode.Visible = False
            WicMaxAmount = 0
            Exit Sub
        End If
        Dim f As New frmWic
        f.ShowDialog()
        If Not f.cancel Then
            WicMaxAmount = f.MaximumAmount
            AlowWicOT = f.AllowoverTender
            WicSerial = f.txtserial.Text
            lblWICMode.Visible = True
        End If
        f.Dispose()
    End Sub

    Private Sub cmdPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        ' The register is marked paused (status 1) until the override dialog reports authorised,
        ' then marked 0 again.
        dbConnection.UpdateRegisterStatus(1, My.Settings.RegisterSetupTerminalNumber)
        Dim f As New frmSecurityOverride
        f.SecurityMessage = "Station Paused"
        f.FormId = 50
        ' The dialog reopens until someone authorises, so the station cannot be used while paused.
        Do
            f.ShowDialog()
        Loop Until f.Authorized
        f.Dispose()
        dbConnection.UpdateRegisterStatus(0, My.Settings.RegisterSetupTerminalNumber)
    End Sub

    Private Sub frmInvoiceClassic_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Function-key shortcuts call the same handlers as their buttons. They work only while
        ' KeyPreview is on, and ShowPanel turns it off.
        Select Case e.KeyCode
            Case Keys.F1 : cmdTender_Click(sender, e)
            Case Keys.F2 : cmdTouch_Spare2_Click(sender, e)
            Case Keys.F3 : cmdRemove_Click(sender, e)
            Case Keys.F5 : cmdCancel_Click(sender, e)
            Case Keys.F6 : cmdPriceCheck_Click(sender, e)
            Case Keys.F7 : cmdHold_Click(sender, e)
            Case Keys.F8 : cmdRecall_Click(sender, e)
            Case Keys.F9 : cmdPause_Click(sender, e)
        End Select
    End Sub

#End Region

#Region "Menu tiles"

    Private Sub cmdNoSale_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdNoSale.ItemClick
        ' When the setting requires it, permission 9 or an override is needed to open the drawer.
        If My.Settings.RegisterSetup_UsePasswordonNoSale AndAlso Not Allowed(9) Then Exit Sub
        Dim f As New frmTender
        f.FormClassic = Me
        ' Uses the tender form's drawer routine without showing the form.
        f.cmdDrawer_Click(Nothing, Nothing)
        f.Dispose()
    End Sub

    Private Sub cmdPrintLastInv_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdPrintLastInv.ItemClick
        Dim f As New frmTender
        f.FormClassic = Me
        f.InvoiceNumber = My.Settings.LastInvoiceNumber
        ' The POS printer prints the lines of the tender's register: a register not shown holds the last invoice's.
        If My.Settings.UseOPOS Then
            ' A hidden register that shares this form's printer loads the last invoice, so the
            ' print routine reads that invoice's lines.
            f.FormClassic = New frmInvoiceClassic With {.m_Printer = m_Printer}
            f.LoadInvoice(f.FormClassic.flexGridInvoice)
        End If
        f.cmdPrintLast_LinkClicked(Nothing, Nothing)
        ' Only the temporary register is disposed, never this form.
        If f.FormClassic IsNot Me Then f.FormClassic.Dispose()
        f.Dispose()
    End Sub

    Private Sub cmdTimeClock_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdTimeClock.ItemClick
        Dim frm As New ucTimeCardPunch
        frm.Mainform = Me
        frm.UsingTouch = False
        ShowPanel(frm)
        frm.Shown()
    End Sub

    ''' <summary>
    ''' The cashier's (or, at close of day, every cashier's) cash of today, less the change and cash
    ''' back given, is counted against the drawer.
    ''' </summary>
    Private Sub cmdShiftReport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdShiftReport.ItemClick, cmdCloseDay.ItemClick
        If Not Allowed(19) Then Exit Sub
        ' The shift report adds the user filter; close day counts every cashier. @Today is
        ' midnight today, so only today's completed invoices count.
        Dim strSQL As String = "SELECT SUM(Cash) - SUM(ISNULL(CashBack, 0)) - SUM(ISNULL(Change, 0)) FROM Invoices WHERE OnHold = 0 AND OrderDate >= @Today" & If(sender Is cmdShiftReport, " AND UserID = @UserID", "")
        Dim cash As Object = SqlHelper.ExecuteScalar(dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@Today", Date.Today), New SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID))
        CloseConnection()
        Dim f As New frmShiftBalance
        ' A SUM over no rows returns NULL, and Val of its empty text gives 0.
        f.ShiftTotal = Val(cash & "")
        f.ShowDialog()
        f.Dispose()
        ' Close day goes on to settle the card batch; the batch screen asks to log off when done.
        If sender Is cmdCloseDay Then
            Dim bs As New frmBatchSettle
            bs.ShowDialog()
            Dim out As Boolean = bs.logout
            bs.Dispose()
            ' When the batch screen asks for logout, the register closes through the logout path.
            If out Then cmdLogOut_ItemClick(sender, e)
        End If
    End Sub

    Private Sub cmdElectronicJournal_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdElectronicJournal.ItemClick
        Dim frm As New ucElectronicJournal
        frm.mainform = mainform
        frm.mainform1 = Me
        ShowPanel(frm)
        frm.Shown()
    End Sub

    Private Sub cmdFinancials_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdFinancials.ItemClick
        Dim f As New frmFinancialOperation
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub cmdBalance_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdBalance.ItemClick
        Dim f As New frmEBTBalance
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub cmdWorkOrder_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdWorkOrder.ItemClick
        ' Work orders need edition 2 or 3 and permission 85, as on the dashboard's tile.
        If My.Settings.LicensedVersion = 1 Then
            Dim frm1 As New frmVersionRestriction
            frm1.V2 = True
            frm1.V3 = True
            frm1.ShowDialog()
            frm1.Dispose()
            Exit Sub
        End If
        If Not Allowed(85) Then Exit Sub
        Dim frm As New ucWorkOrder
        frm.mainform = mainform
        frm.mainform1 = Me
        frm.ReturntoPOS = True
        frm.Usetouch = False
        ShowPanel(frm)
        frm.Shown()
    End Sub

    ''' <summary>
    ''' Opens the POS printer again (and the scanner) after a device was off.
    ''' </summary>
    Private Sub cmdInitDevice_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdInitDevice.ItemClick, cmdOPOS.ItemClick
        Try
            ' Builds a new explorer, opens the printer named in the settings, claims it within a
            ' 1000 ms timeout and enables it. Any failure is shown under "OPOS".
            posExplorer = New Microsoft.PointOfService.PosExplorer
            Dim info As Microsoft.PointOfService.DeviceInfo = posExplorer.GetDevice("PosPrinter", My.Settings.PrinterSetupPrinter1)
            m_Printer = CType(posExplorer.CreateInstance(info), Microsoft.PointOfService.PosPrinter)
            m_Printer.Open()
            m_Printer.Claim(1000)
            m_Printer.DeviceEnabled = True
            ' Only the OPOS tile prints a test line; Init Device opens the printer silently.
            If sender Is cmdOPOS Then
                m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Receipt, "OPOS Test " & DateTime.Now & vbCrLf)
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "OPOS")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        CloseRegister()
    End Sub

    ''' <summary>
    ''' Back to the dashboard; an unfinished sale is held, not lost.
    ''' </summary>
    ''' <summary>The register utilities (online/offline, backup database, restart, pin pad).</summary>
    Private Sub cmdReturnToMenu_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdReturnToMenu.ItemClick
        Dim menu As New frmMainMenu
        menu.ShowDialog()
        menu.Dispose()
    End Sub

    Private Sub CloseRegister()
        ' Only an unsaved new sale is held. A recalled invoice is left as it is in the database.
        If invoice_id <> 0 And txtSearchInvoice.Text = String.Empty Then HoldInvoice()
        Me.Close()
    End Sub

    Private Sub cmdLogOut_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdLogOut.ItemClick
        ' Stored as the text "True", not a Boolean.
        logoutok = "True"
        CloseRegister()
    End Sub

#End Region

#Region "Timers and devices"

    Private Sub TimerClock_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerClock.Tick
        ' For example, "Mon 03/04/2024 02:05:09 PM" in 12-hour time.
        lblDateTime.Text = DateTime.Now.ToString("ddd MM/dd/yyyy hh:mm:ss tt")
    End Sub

    Private Sub TimerOPOS_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerOPOS.Tick
        ' One-shot: the first tick stops the timer and hides the OPOS panel.
        TimerOPOS.Stop()
        panelopos.Visible = False
    End Sub

    ''' <summary>
    ''' The Avery scale answers a weight request with its weight; the weighed item is then rung.
    ''' </summary>
    Private Sub SerialPortAveryScale_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPortAveryScale.DataReceived
        ' DataReceived is raised on a worker thread, so this handler only stores the weight and
        ' sets a flag, and TimerAveryScale does the UI work.
        Dim data As String = SerialPortAveryScale.ReadExisting
        ' The leading control character and the "LB" unit are stripped, and Val reads the leading
        ' number: "1.25 LB" gives 1.25.
        pWeightDataAvery = Val(data.Replace(Chr(2), "").Replace("LB", "").Trim)
        bDataReceived = True
    End Sub

    Private Sub TimerAveryScale_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAveryScale.Tick
        ' Polls until the scale has answered, then stops itself and closes the port.
        If Not bDataReceived Then Exit Sub
        TimerAveryScale.Stop()
        bDataReceived = False
        SerialPortAveryScale.Close()
        ' A zero or unreadable weight drops the item without ringing it.
        If pWeightDataAvery > 0 AndAlso GotScaleWeightUPCNumber <> "" Then
            ' scaleqty makes AddItem use the weight rather than ask the scale again; resetting it
            ' afterwards stops the next scale item from reusing this weight.
            scaleqty = pWeightDataAvery
            AddItem(GotScaleWeightUPCNumber, pWeightDataAvery)
            scaleqty = 0
        End If
    End Sub

    Private Sub C1FlexGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1FlexGrid1.DoubleClick
        ' Recalls the invoice number in column 0 of the picked row, then hides the list.
        If C1FlexGrid1.Row > 0 Then RecallInvoice(C1FlexGrid1(C1FlexGrid1.Row, 0).ToString)
        C1FlexGrid1.Visible = False
    End Sub

#End Region

End Class
End Namespace
