''' <summary>
''' Lists recallable invoices in a grid bound to the Recall table and keeps the Recall_Detail table
''' filled with the lines of whichever invoice is current. The form's Load handler and the grid's
''' RowColChange handler both refill Recall_Detail using the current row's InvoiceID. Print renders
''' that invoice through C1Report using printer and template settings. Recall stores the chosen
''' InvoiceID in ReturnedInvoiceNumber for the caller; the field stays empty if the grid has no rows
''' or the form is closed with cmdClose.
''' </summary>
Public Class frmRecallTouch
    Public SubTotal As Double
    Public Tax As Double

    Public Total As Double
    Public ReturnedInvoiceNumber As String = String.Empty
    Private Sub frmRecallTouch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The invoice list must be filled first so the grid has rows before RowCount is checked.
        Me.RecallTableAdapter.Fill(Me.POSDataSet.Recall)

        ' Reading the current row's InvoiceID on an empty grid would fail, so details are loaded
        ' only when rows exist.
        If Me.C1TrueDBGrid1.RowCount <> 0 Then
            Try

                Me.Recall_DetailTableAdapter.Fill(Me.POSDataSet.Recall_Detail, Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.Row, "InvoiceID"))

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Any fill error is shown in a message box and does not stop navigation.
    ''' </summary>
    Private Sub C1TrueDBGrid1_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles C1TrueDBGrid1.RowColChange
        If Me.C1TrueDBGrid1.RowCount <> 0 Then
            Try

                Me.Recall_DetailTableAdapter.Fill(Me.POSDataSet.Recall_Detail, Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.Row, "InvoiceID"))

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            ' Each click during rendering appends the warning to the title again, and no reload
            ' happens.
            If C1Report1.IsBusy Then
                Me.Text = Me.Text + " ***Warning**  Report busy rendering"
                Exit Sub
            End If
            ' The report definition named by InvoiceSetupTemplate is loaded from Invoices.xml
            ' under the user's Personal folder.
            C1Report1.Load((Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml"), My.Settings.InvoiceSetupTemplate)
            C1Report1.DataSource.ConnectionString = GetConnectionStringreport()
            ' Only these two templates use the SUB_CREDIT subreport, whose "?" placeholder becomes
            ' a filter; for InvoiceID 42 it becomes "Invoices.InvoiceID = 42".
            If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = GetConnectionStringreport()
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", " Invoices.InvoiceID = " & CInt(Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.Row, "InvoiceID")))
            End If
            If My.Settings.InvoiceSetupUseLogo Then
                C1Report1.Fields("Logo").Picture = My.Settings.InvoiceSetupLogoPath
            End If

            ' Every "?" in the main record source is replaced with an OrderID filter on the
            ' selected invoice.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & CInt(Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.Row, "InvoiceID")))
            C1Report1.DataSource.CommandTimeOut = 99999999
            If My.Settings.InvoiceSetupUseLogo Then
                C1Report1.Fields("Logo").Picture = My.Settings.InvoiceSetupLogoPath
            End If

            C1Report1.Document.PrinterSettings.Copies = My.Settings.ReceiptSetup_Copies1
            C1Report1.Document.PrinterSettings.Collate = True
            C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter1
            C1Report1.Document.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
       
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdRecall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecall.Click
        Try
            Dim invNum As Integer = Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.Row, "InvoiceID")

            Dim userId = My.Settings.RegisterSetup_LastUserID.Trim

            Dim customerId As Integer
            Dim dtabCustomerDetails As DataTable = tallebex.dbConnection.GetCustomerIdForInvoice(invNum)

            If dtabCustomerDetails.Rows.Count > 0 Then
                If dtabCustomerDetails.Rows(0).Item("CustomerId") IsNot Nothing Then
                    ' If the CustomerId value cannot be parsed, for example when it is empty,
                    ' customerId falls back to 1, as it does when no row is found.
                    If Not Integer.TryParse(dtabCustomerDetails.Rows(0).Item("CustomerId").ToString, customerId) Then
                        customerId = 1
                    End If
                End If
            Else
                customerId = 1
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This runs outside the Try, so the invoice is returned even when the customer lookup
        ' throws.
        If Me.C1TrueDBGrid1.RowCount <> 0 Then
            Me.ReturnedInvoiceNumber = Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.Row, "InvoiceID")
        End If

        Me.Close()
    End Sub

End Class
