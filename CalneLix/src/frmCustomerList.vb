' Lists customers in a searchable grid and hands the chosen row back to the caller that opened the
' form. On load, the table adapter fills a detached clone of the Customers table on a background
' worker while a wait form is shown, and the finished table is merged into the bound table on the
' UI thread. Typing in the search box rebuilds the binding source filter over company name and
' customer number, with wildcard and quote characters escaped. Choosing a row either stores ID,
' name and phone in public fields for ticket, work-order or billing callers, or copies the row's
' columns into the labels and state of FormClassic or FormTouch. Callers set the mode flags and
' register reference before showing the form.
Imports DevComponents.DotNetBar
Imports C1.Win.C1TrueDBGrid
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports DevExpress.XtraSplashScreen

Public Class frmCustomerList
    ''' <summary>
    ''' CustomerID, customername and CustPhoneNumber are filled only on the ticket, work-order and
    ''' billing paths of cmdselect_Click, for the caller to read after the form closes. CustomerID
    ''' stays Nothing if the user leaves without selecting.
    ''' </summary>
    Public CustomerID As String = Nothing
    ''' <summary>
    ''' WorkOrder, billing and TicketSystem route selection to the return-by-fields path. billing
    ''' also hides the add-customer button at load.
    ''' </summary>
    Public WorkOrder As Boolean = False
    Public customername As String = String.Empty
    Public billing As Boolean = False
    Public CustPhoneNumber As String
    Public TicketSystem As Boolean = False
    ''' <summary>
    ''' Set True by the close button in every mode except WorkOrder, so a caller can tell a skipped
    ''' pick from a selection.
    ''' </summary>
    Public Skipped As Boolean = False
    Private dialogs As New ErrorMsg
    ''' <summary>
    ''' On the register path FormClassic is checked first. When it is Nothing, FormTouch is used
    ''' without a check, so an unset FormTouch raises an exception there, which the Catch block
    ''' reports.
    ''' </summary>
    Public FormTouch As tallebex.FrmInvoiceTouch
    Public FormClassic As tallebex.frmInvoiceClassic

    ''' <summary>
    ''' Enter on the form runs the same selection logic as the select button and a double-click on
    ''' the grid.
    ''' </summary>
    Private Sub frmCustomerList_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdselect_Click(sender, e)
        End If
    End Sub

    Private Sub frmCustomerList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The wait form stays up until RunWorkerCompleted closes it, whether the fill succeeded or
        ' failed.
        SplashScreenManager1.ShowWaitForm()
        ' This turns off the WinForms check that throws when controls are touched from another
        ' thread. DoWork fills a detached copy of the table, which is merged into the bound
        ' table on the UI thread in RunWorkerCompleted.
        CheckForIllegalCrossThreadCalls = False
        ' Clone gives the worker an empty table with the same schema, so the background fill never
        ' writes to the table the grid is bound to.
        Me.BackgroundWorker1.RunWorkerAsync(Me.POSDataSet.Customers.Clone())

        ' Runs right after the worker starts, so hiding the button doesn't wait for the data.
        If billing = True Then
            cmdAddCust.Visible = False
        End If
    End Sub

    Private Sub C1TrueDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1TrueDBGrid1.DoubleClick
        cmdselect_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Every read uses C1TrueDBGrid1.Row, the grid's current row. Any exception while reading the
    ''' grid or writing to the register is shown through dialogs.ShowError. Close is then never
    ''' reached, so the form stays open.
    ''' </summary>
    Public Sub cmdselect_Click(sender As System.Object, e As System.EventArgs) Handles cmdselect.Click
        Try
            ' TicketSystem is tested first. Its branch does the same work as the
            ' work-order/billing branch, setting the three output fields and closing.
            If TicketSystem Then
                CustomerID = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID").ToString()
                customername = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName").ToString
                CustPhoneNumber = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerNumber").ToString()
                Me.Close()
                Exit Sub
            ElseIf WorkOrder = True Or billing = True Then
                CustomerID = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID").ToString()
                customername = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName").ToString
                CustPhoneNumber = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerNumber").ToString()
                Me.Close()
                Exit Sub
            End If

            ' The customer goes to the register that opened the list (FormClassic or FormTouch).
            If FormClassic IsNot Nothing Then

                ' Ship/bill is enabled before the fields are copied so that the walk-in check at
                ' the end can turn it off again.
                FormClassic.EnableShipBill()

                ' Each column is copied only when its string form is non-empty. A null cell's
                ' ToString is empty, so empty columns leave the register's previous text in place.
                ' For example, a customer with no StreetShip keeps the street shown for the last
                ' customer.
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName").ToString = String.Empty Then
                Else
                    FormClassic.lblCompanyName.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName")
                    FormClassic.lblHeaderCustomer.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName").ToString = String.Empty Then
                Else
                    FormClassic.lblCompanyName1.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetBill").ToString = String.Empty Then
                Else
                    FormClassic.lblStreetBill.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetBill")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityBill").ToString = String.Empty Then
                Else
                    FormClassic.lblCityBill.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityBill")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeBill").ToString = String.Empty Then
                Else
                    FormClassic.lblZipCodeBill.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeBill")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "PriceLevel").ToString = String.Empty Then
                Else
                    FormClassic.lblLevel.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "PriceLevel")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID").ToString = String.Empty Then
                Else
                    FormClassic.lblCustomerID.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID").ToString
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerBalance").ToString = String.Empty Then
                Else
                    FormClassic.lblCustomerBalance.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerBalance").ToString
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CreditLimit").ToString = String.Empty Then
                Else
                    FormClassic.lblCreditLimit.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CreditLimit")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "Note").ToString = String.Empty Then
                Else
                    FormClassic.lblNote.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "Note")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "tobaccolicense").ToString = String.Empty Then
                Else
                    FormClassic.lblTobaccoLicense.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "tobaccolicense")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateLicense").ToString = String.Empty Then
                Else
                    FormClassic.lblStateLicense.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateLicense")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetShip").ToString = String.Empty Then
                Else
                    FormClassic.lblStreetShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetShip")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityShip").ToString = String.Empty Then
                Else
                    FormClassic.lblCityShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityShip")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateShip").ToString = String.Empty Then
                Else
                    FormClassic.lblStateShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateShip")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeShip").ToString = String.Empty Then
                Else
                    FormClassic.lblZipCodeShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeShip")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "Taxable").ToString = String.Empty Then
                Else
                    ' Resale takes the Taxable cell only when it is non-empty; otherwise it keeps
                    ' its earlier value.
                    FormClassic.Resale = C1TrueDBGrid1(C1TrueDBGrid1.Row, "Taxable")
                End If

                ' Unlike the label fields, ExpirationDate and the buy-down checkbox are reset when
                ' their column is empty, so these two never carry over from an earlier customer.
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "LicenseExpiration").ToString = String.Empty Then
                    FormClassic.ExpirationDate = String.Empty
                Else
                    FormClassic.ExpirationDate = C1TrueDBGrid1(C1TrueDBGrid1.Row, "LicenseExpiration")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "buydown").ToString = String.Empty Then
                    FormClassic.chkEnableBuyDown.Checked = False
                Else
                    FormClassic.chkEnableBuyDown.Checked = C1TrueDBGrid1(C1TrueDBGrid1.Row, "buydown")
                End If
                ' skipalll is cleared on every register-path selection.
                FormClassic.skipalll = False

                ' The check runs after all copying. For CustomerID "1", the header just set from
                ' CompanyName is replaced with a fixed text, the slide panel is closed, and
                ' ship/bill is disabled again, undoing the EnableShipBill call above.
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID") = "1" Then
                    FormClassic.lblHeaderCustomer.Text = "Walk In Customer"
                    FormClassic.SlidePanel1.IsOpen = False
                    FormClassic.DisableShipBill()
                End If
                ' The form closes only after every field has been copied to the register.
                Me.Close()

            Else
                ' Mirrors the classic branch column for column, targeting the touch register.
                FormTouch.EnableShipBill()

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName").ToString = String.Empty Then
                Else
                    FormTouch.lblCompanyName.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName")
                    FormTouch.lblHeaderCustomer.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName").ToString = String.Empty Then
                Else
                    FormTouch.lblCompanyName1.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CompanyName")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetBill").ToString = String.Empty Then
                Else
                    FormTouch.lblStreetBill.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetBill")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityBill").ToString = String.Empty Then
                Else
                    FormTouch.lblCityBill.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityBill")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeBill").ToString = String.Empty Then
                Else
                    FormTouch.lblZipCodeBill.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeBill")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "PriceLevel").ToString = String.Empty Then
                Else
                    FormTouch.lblLevel.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "PriceLevel")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID").ToString = String.Empty Then
                Else
                    FormTouch.lblCustomerID.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID").ToString
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerBalance").ToString = String.Empty Then
                Else
                    FormTouch.lblCustomerBalance.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerBalance").ToString
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CreditLimit").ToString = String.Empty Then
                Else
                    FormTouch.lblCreditLimit.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CreditLimit")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "Note").ToString = String.Empty Then
                Else
                    FormTouch.lblNote.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "Note")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "tobaccolicense").ToString = String.Empty Then
                Else
                    FormTouch.lblTobaccoLicense.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "tobaccolicense")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateLicense").ToString = String.Empty Then
                Else
                    FormTouch.lblStateLicense.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateLicense")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetShip").ToString = String.Empty Then
                Else
                    FormTouch.lblStreetShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StreetShip")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityShip").ToString = String.Empty Then
                Else
                    FormTouch.lblCityShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "CityShip")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateShip").ToString = String.Empty Then
                Else
                    FormTouch.lblStateShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "StateShip")
                End If
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeShip").ToString = String.Empty Then
                Else
                    FormTouch.lblZipCodeShip.Text = C1TrueDBGrid1(C1TrueDBGrid1.Row, "ZipCodeShip")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "Taxable").ToString = String.Empty Then
                Else
                    FormTouch.Resale = C1TrueDBGrid1(C1TrueDBGrid1.Row, "Taxable")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "LicenseExpiration").ToString = String.Empty Then
                    FormTouch.ExpirationDate = String.Empty
                Else
                    FormTouch.ExpirationDate = C1TrueDBGrid1(C1TrueDBGrid1.Row, "LicenseExpiration")
                End If

                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "buydown").ToString = String.Empty Then
                    FormTouch.chkEnableBuyDown.Checked = False
                Else
                    FormTouch.chkEnableBuyDown.Checked = C1TrueDBGrid1(C1TrueDBGrid1.Row, "buydown")
                End If
                FormTouch.skipalll = False

                ' As in the classic branch, the header and slide panel are overridden for
                ' CustomerID "1", and ship/bill is disabled.
                If C1TrueDBGrid1(C1TrueDBGrid1.Row, "CustomerID") = "1" Then
                    FormTouch.lblHeaderCustomer.Text = "Walk In Customer"
                    FormTouch.SlidePanel1.IsOpen = False
                    FormTouch.DisableShipBill()

                End If
                Me.Close()
            End If

        Catch ex As Exception
            ' The message goes to the user and nothing is rethrown. The caller's fields and labels
            ' may already be partly updated.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdclose_Click(sender As System.Object, e As System.EventArgs) Handles cmdclose.Click
        ' In WorkOrder mode Skipped is left unchanged. The caller can still see that nothing was
        ' picked because CustomerID is Nothing.
        If WorkOrder = True Then
            Me.Close()
            Exit Sub
        End If
        Skipped = True
        Me.Close()
    End Sub

    Private Sub cmdAddCust_Click(sender As System.Object, e As System.EventArgs) Handles cmdAddCust.Click
        ' The input form is modal. The refill that follows runs on the UI thread after it closes,
        ' whether or not a customer was added, so a new customer shows up in the grid.
        Dim frm1 As New frmCustomerInput
        frm1.ShowDialog()
        Me.CustomersTableAdapter.Fill(Me.POSDataSet.Customers)
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It fills the detached clone passed as the argument and returns that
    ''' same table as the result. An exception here reaches RunWorkerCompleted as e.Error instead of
    ''' being thrown.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Me.CustomersTableAdapter.Fill(e.Argument)
        e.Result = e.Argument
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' A failure in closing the wait form, showing the error or merging is passed over, and the
        ' handler continues to its next line.
        On Error Resume Next
        SplashScreenManager1.CloseWaitForm()
        If e.Error IsNot Nothing Then
            dialogs.ShowError(e.Error.Message, "Software Error")
        Else
            ' Runs on the UI thread. Merging the worker's rows into the bound table is what makes
            ' them appear in the grid.
            Me.POSDataSet.Customers.Merge(CType(e.Result, DataTable))
        End If
    End Sub

    Private Sub frmCustomerList_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Focusing the search box once the form is visible lets typing start filtering at once.
        txtWildCard.Focus()
    End Sub

    Private Sub txtWildCard_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtWildCard.TextChanged
        ' The trimmed text is escaped and wrapped in percent signs for a contains-match on either
        ' column. For example, typing O'Neil yields "[CompanyName] Like '%O''Neil%' OR
        ' [CustomerNumber] Like '%O''Neil%'". Each keystroke rebuilds the filter.
        CustomersBindingSource.Filter = "[CompanyName] Like '%" & EscapeLikeValue(txtWildCard.Text.Trim) & "%' OR [CustomerNumber] Like '%" & EscapeLikeValue(txtWildCard.Text.Trim) & "%'"
    End Sub

    ''' <summary>
    ''' In DataColumn filter expressions, [, ], * and % have special meaning, so each is wrapped in
    ''' brackets to be matched literally. A single quote is doubled because the value sits inside a
    ''' quoted literal. For example, 50%* becomes 50[%][*].
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub txtWildCard_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtWildCard.KeyDown
        ' The Down arrow moves focus from the search box into the grid, so the user can move
        ' through rows and press Enter to select.
        If e.KeyCode = Keys.Down Then
            C1TrueDBGrid1.Select()
            C1TrueDBGrid1.Focus()
        End If
    End Sub


End Class
