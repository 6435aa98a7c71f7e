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
    ''' Applies stored layout rows to the on-screen touch buttons. Row j styles the j-th entry of
    ''' lstButtons and feeds the j-th entry of lstText, so the row order returned by
    ''' GetKeyboardSettings must match the order of these lists.
    ''' </summary>
    Private Sub loadkeybaord()
        ' With this in effect, a failing statement (a missing column, a null Size, a bad color
        ' value) is skipped and the loop carries on. A bad row is therefore only partly applied,
        ' not rejected.
        On Error Resume Next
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
        lstButtons.Add(cmdTouch_4)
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
        lstButtons.Add(cmdTouch_Spare1)
        lstButtons.Add(cmdTouch_Spare2)

        ' Rows are read by position, not by a key column.
        Dim dt As DataTable = dbConnection.GetKeyboardSettings

        Dim btnLayout As System.Windows.Forms.ButtonBase
        Dim keyFont As System.Drawing.Font
        Dim sb As System.Text.StringBuilder

        For j As Integer = 0 To dt.Rows.Count - 1
            btnLayout = lstButtons(j)

            If btnLayout IsNot Nothing Then
                btnLayout.Visible = Convert.ToBoolean(dt.Rows(j).Item("Visible"))
                btnLayout.Text = dt.Rows(j).Item("Text")
                ' Only one style is applied per button. The first true flag wins, in the order
                ' Bold, Italic, Strikeout, Underline, so a row marked both Bold and Underline is
                ' drawn Bold only.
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
                ' Colors are stored as packed 32-bit ARGB integers with alpha in the top byte. For
                ' example, &HFF0000FF (-16776961) is opaque blue, while a stored value whose top
                ' byte is zero gives a fully transparent color.
                btnLayout.ForeColor = System.Drawing.Color.FromArgb(dt.Rows(j).Item("TextColor"))
                btnLayout.BackColor = System.Drawing.Color.FromArgb(dt.Rows(j).Item("ButtonColor"))

                ' lstText holds 20 builders (indexes 0 to 19). Rows past the twentieth can still
                ' style a button but get no UPC.
                If (j < 20) Then
                    sb = lstText(j)
                    sb.Append(dt.Rows(j).Item("ItemUPC"))
                End If
            End If
        Next

        lstButtons = Nothing
        lstText = Nothing

    End Sub

    ''' <summary>
    ''' Same routine as loadkeybaord for the 24 Toshiba keys, reading GetToshibaKeyboardSettings.
    ''' Row order must match cmdToshiba_1 through cmdToshiba_24.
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

                ' lstText holds 24 builders (indexes 0 to 23), so only the first 24 rows get a
                ' UPC.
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
    ''' Returns the screen to an empty walk-in sale: grid lines, totals, tax rates, customer, WIC,
    ''' gift card and recalled-invoice values are all cleared.
    ''' </summary>
    Public Sub Reset_invoice()
        ' Row 0 is kept. Only rows from 1 down are removed, until the grid holds that single row.
        Do While flexGridInvoice.Rows.Count > 1
            flexGridInvoice.Rows.Remove(1)
        Loop

        PictureBox2.Visible = False

        Me.txtInvoiceNumber.Text = ""
        ' The totals fields are unlocked only long enough to write their zero values and are
        ' locked again, so the cashier still cannot type into them.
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
        ' tagItemsList is cleared along with the grid rows so the two stay in step for the next
        ' sale.
        tagItemsList.Clear()
        txtItemNumber.Focus()

        ' The customer header, ID and price level reset together. CustomerPriceLevel returns to
        ' "Price" so the next sale uses the walk-in price column.
        lblHeaderCustomer.Text = ("Walk In Customer")
        SlidePanel1.IsOpen = False
        txtTaxRate1.Text = "0.00"
        txtTaxRate2.Text = "0.00"
        txtTaxRate3.Text = "0.00"
        txtTaxRate4.Text = "0.00"
        txtSearchInvoice.Text = ""
        lblCustomerID.Text = String.Empty
        DisableShipBill()
        Me.Resale = ""
        WicMaxAmount = 0
        AlowWicOT = False
        cancelwic = False
        WicSerial = String.Empty
        WicComplete = False
        WICTendredAmount = 0
        CustomerAge = 0
        QuickCash = False
        giftcardamount = 0
        ' Recalled amounts are zeroed so values from a previously recalled invoice never carry
        ' into a new sale.
        Me.RecalledHouseAccountAmount = 0
        Me.RecalledInvoiceTotal = 0
        Me.RecalledInvoiceQty = 0
        CustomerPriceLevel = "Price"
        ' The running totals are reset to match the "0.00" shown in the text boxes.
        Invoice_total = 0D
        invoice_SubTotal = 0D
        Invoice_Tax = 0D

    End Sub

    ''' <summary>
    ''' Hides the C1FlexGrid1 lookup list when focus leaves the invoice number, unless the grid
    ''' itself reports focus, so it stays open while it is being used.
    ''' </summary>
    Private Sub txtInvoiceNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not C1FlexGrid1.Focused Then
            C1FlexGrid1.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Recalls an invoice by number through the same path as typing it and pressing Enter. The
    ''' number goes into txtSearchInvoice first because the search reads it from there, and the same
    ''' permission check applies.
    ''' </summary>
    Public Sub RecallInvoice(ByVal InvoiceId As String)
        txtSearchInvoice.Text = InvoiceId
        Dim kArg As KeyEventArgs = New KeyEventArgs(Keys.Enter)
        txtSearchInvoice_KeyDown(Me, kArg)
    End Sub

    Private Sub txtSearchInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchInvoice.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Keeps the Enter key from reaching the text box itself.
            e.SuppressKeyPress = True
            Dim spMessage As String = String.Empty
            ' Permission 37 is first checked against the last signed-in user's stored ID and
            ' password. Only when that fails is an override requested, and spMessage carries the
            ' reason shown on the override form.
            If Not dbConnection.CheckSecurity(37, My.Settings.RegisterSetup_LastUserPassword, True, spMessage, My.Settings.RegisterSetup_LastUserID) Then
                Dim frm As New frmSecurityOverride
                frm.SecurityMessage = spMessage
                ' The override form is told the same permission number that failed.
                frm.FormId = 37
                frm.ShowDialog()
                ' If the override is not granted, no search runs and the typed number stays in the
                ' box.
                If frm.Authorized Then
                    searchForInvoice()
                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here after Authorized has been read.
                frm.Dispose()
            Else
                searchForInvoice()
            End If
        End If
    End Sub
#End Region


End Class
End Namespace
