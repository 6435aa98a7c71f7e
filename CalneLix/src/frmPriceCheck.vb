''' <summary>
''' Looks up an item by UPC, either typed into the filter box and submitted with Enter or read from
''' an OPOS scanner when the register setting enables one, and shows its description, price and
''' cost. The scanner is opened on load with Scanner_DataEvent as its handler, which cleans the
''' label and calls the same searchitem lookup. The scanner is released when Cancel is clicked. The
''' caller must set customerpricelevel and classic before showing the form, since every lookup reads
''' both.
''' </summary>
Public Class frmPriceCheck
     Public customerpricelevel As String
    Public classic As tallebex.frmInvoiceClassic
    Dim scanner As OposScanner_CCO.OPOSScannerClass = Nothing
    Dim dialogs As New ErrorMsg
    Private Sub frmPriceCheck_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If My.Settings.RegisterSetup_UseScannerScale Then
            scannerOn()
        End If
       
    End Sub
    Private Sub txtFilter_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtFilter.KeyDown
        Try
          
            If e.KeyCode = Keys.Enter Then
                ' Suppressing the key press keeps the Enter from also reaching the textbox as a
                ' keystroke.
                e.SuppressKeyPress = True
                searchitem(txtFilter.Text.Trim)
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub searchitem(upc As String)
        Dim customerid As Integer
        ' A customer ID label that is not an integer falls back to 1.
        If Not Integer.TryParse(classic.lblCustomerID.Text, customerid) Then
            customerid = 1
        End If
        Dim item = tallebex.dbConnection.GetInvoiceItem(upc.Trim, customerpricelevel)
        If item IsNot Nothing Then
            txtUpcCode.Text = upc.Trim
            txtDescription.Text = item.description
            ' With "##.00", 5 shows as "5.00" and 0.5 as ".50", because # prints no leading zero.
            txtPrice.Text = CDbl(item.price).ToString("##.00")
            txtCost.Text = CDbl(item.Cost).ToString("##.00")
            txtFilter.Text = String.Empty
        Else
            dialogs.ShowError("Item Not Found", "No Item")
            txtFilter.Text = ""
        End If
    End Sub
    Private Sub frmPriceCheck_DoubleClick(sender As Object, e As System.EventArgs) Handles MyBase.DoubleClick
        ' Reveals the cost field, which searchitem fills on every hit.
        Label4.Visible = True
        txtCost.Visible = True
    End Sub
    Private Sub cmdselect_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        If My.Settings.RegisterSetup_UseScannerScale Then
            ScanerClose()
        End If
        Me.Close()
    End Sub
    Public Sub Scanner_DataEvent(ByVal Status As Integer)


        Try

            Dim scandata As String = scanner.ScanDataLabel
            ' Removes every "S08" and then one leading zero, so "S080123" becomes "0123" and then
            ' "123".
            scandata = scandata.Replace("S08", "")
            If scandata.IndexOf("0") = 0 Then
                scandata = scandata.Substring(1)
            End If

            searchitem(scandata)


            ' OPOS turns off data events after delivering one, so this re-arms the scanner for the
            ' next scan. It is skipped if the lookup throws.
            scanner.DataEventEnabled = True


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try


    End Sub
    ''' <summary>
    ''' Opens the OPOS scanner so a scanned code is looked up through Scanner_DataEvent.
    ''' </summary>
    Private Sub scannerOn()
        Try
            scanner = New OposScanner_CCO.OPOSScannerClass
            AddHandler scanner.DataEvent, AddressOf Scanner_DataEvent
            scanner.Open(My.Settings.RegisterSetup_ScannerScaleCom)
            ' Waits up to 1000 ms for exclusive access. Enabling the device and its events needs
            ' this claim first.
            scanner.ClaimDevice(1000)
            scanner.DeviceEnabled = True
            scanner.DataEventEnabled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub ScanerClose()
        Try

            If scanner IsNot Nothing Then
                scanner.DeviceEnabled = False
                scanner.ReleaseDevice()
                scanner.Close()
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        Finally

            ' Runs even when closing fails, so a later call finds no scanner and does nothing.
            scanner = Nothing

        End Try
    End Sub
    

    Private Sub frmPriceCheck_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        ' Puts the cursor in the filter box so typed codes go straight to the lookup.
        txtFilter.Focus()
    End Sub
End Class
