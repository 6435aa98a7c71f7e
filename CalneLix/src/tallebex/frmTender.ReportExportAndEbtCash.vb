' Exports the last saved invoice report to Excel or RTF, and tenders EBT Cash payments on the
' current sale. Both export handlers load a report definition named in settings, point it at the
' report connection, put the saved order number into its record source and render it to the file
' picked in a save dialog. The EBT Cash handler works out the amount and, when a processor setting
' is on, charges it through a card form before recording the tender. It then recalculates the
' tendered and remaining totals and calls Tender. It shares form state with those routines: the
' str field, txtAmount and the EBT, tendered and remaining boxes, with txtAmount set back to
' "0.00" on each exit that does not throw.
Imports System
Imports C1.C1Excel
Imports System.Drawing.Printing
Imports C1.C1Report
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlServerCe

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

    Private Sub CmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExcel.LinkClicked
        Try

            Dim conStr, Invoicereport, reportName, printer As String
            Invoicereport = My.Settings.LastInvoiceReport
            reportName = My.Settings.LastInvoiceReportName
            printer = My.Settings.LastInvoicePrinter
            conStr = My.Settings.LastInvoiceNumber
            ' The path joins the documents folder, a fixed company folder and the saved report
            ' path with no separator added, so LastInvoiceReport has to start with a backslash.
            Me.C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp" & Invoicereport, reportName)
            Me.C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' Every "?" in the report's record source becomes the order filter; for saved invoice
            ' 1042 it becomes "InvoiceDetails.OrderID = 1042". A record source without a "?" is
            ' left unfiltered.
            Me.C1Report1.DataSource.RecordSource = Me.C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & conStr)

            SaveFileDialog1.RestoreDirectory = True

            SaveFileDialog1.Filter = "Excel Files (*.xls)|*.xls"
            ' Suggests a name such as "invoice#1042" from the saved invoice number.
            SaveFileDialog1.FileName = "invoice#" & conStr

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' The file is written only when the user confirms the dialog, so cancelling leaves
                ' nothing on disk.
                Me.C1Report1.RenderToFile(SaveFileDialog1.FileName, C1.C1Report.FileFormatEnum.Excel)
            End If

        Catch ex As Exception
            ' Any load, connection or render error is shown with this handler's name as the
            ' caption.
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as the Excel export, but filters for and renders to RTF.
    ''' </summary>
    Private Sub cmdWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWord.LinkClicked
        Try

            Dim conStr, Invoicereport, reportName, printer As String
            Invoicereport = My.Settings.LastInvoiceReport
            reportName = My.Settings.LastInvoiceReportName
            printer = My.Settings.LastInvoicePrinter
            conStr = My.Settings.LastInvoiceNumber
            Me.C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp" & Invoicereport, reportName)
            Me.C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            Me.C1Report1.DataSource.RecordSource = Me.C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & conStr)

            SaveFileDialog1.RestoreDirectory = True

            SaveFileDialog1.Filter = "RTF Files (*.rtf)|*.rtf"
            SaveFileDialog1.FileName = "invoice#" & conStr

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Me.C1Report1.RenderToFile(SaveFileDialog1.FileName, C1.C1Report.FileFormatEnum.Rtf)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmdEBTCash_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdEBTCash.Click
        Try

            Dim amountDue As Double = 0
            Dim isEBTcashInsert As Boolean = False
            ' A total shown in parentheses is a negative (refund) sale. EBT Cash cannot be
            ' refunded, so the EBT box and amount are cleared, the totals are recalculated and the
            ' handler exits.
            If txtInvoiceTotal.Text.ToString.Contains("(") Then
                MessageBox.Show("You can not refund cash back to an EBT Cash Card", "EBT", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The EBT box is enabled only around each write and disabled again afterwards, a
                ' pattern used throughout this handler.
                Me.txtEBTCash.Enabled = True
                txtEBTCash.Text = "0.00"
                Me.txtEBTCash.Value = "0.00"
                Me.txtEBTCash.Enabled = False
                TenderedAmountTotal()
                RemainingAmount()
                str = ""
                Me.txtAmount.Text = "0.00"
                Exit Sub
            End If
            ' "0.00" means nothing was typed, so the whole balance is used: with a total of 50.00
            ' and 20.00 already tendered, 30.00 goes into str, txtAmount and amountDue.
            If Me.txtAmount.Text = "0.00" Then
                str = CDbl(txtInvoiceTotal.Text) - CDbl(txtTenderedAmount.Text)
                Me.txtAmount.Text = str
                amountDue = str
            Else
                ' A typed amount is taken as entered and marked as a manual EBT entry for the
                ' cash-back test below.
                isEBTcashInsert = True
                If txtInvoiceTotal.Text.Contains("(") Then
                    amountDue = CDbl(Me.txtAmount.Text) * -1
                Else
                    amountDue = CDbl(Me.txtAmount.Text)
                End If
            End If

            Me.txtEBTCash.Enabled = True
            txtEBTCash.Text = amountDue
            Me.txtEBTCash.Value = amountDue
            Me.txtEBTCash.Enabled = False
            ' A card charge runs only for a nonzero amount with a processor setting on. With only
            ' PCCharge set, no form opens and the code goes on to the plain recording at the end.
            If txtEBTCash.Text <> 0 And (My.Settings.RegisterSetupUsePCCharge Or My.Settings.RegisterSetupUseMercuryPay) Then
                Me.txtEBTCash.Enabled = True
                txtInvoiceTotal.Enabled = True
                If My.Settings.RegisterSetupUseMercuryPay Then
                    Dim fcred As New frmCreditCardMercury
                    fcred.txtTicket.Text = InvoiceNumber
                    ' A typed amount no larger than the invoice total and the remaining balance
                    ' is charged as is, with no cash back.
                    If isEBTcashInsert And amountDue <= InvoiceTotal And amountDue <= CDbl(Me.txtRemaining.Text) Then
                        fcred.cashback = 0.0
                        fcred.txtAmount.Text = amountDue
                    Else
                        ' Otherwise anything above the remaining balance becomes cash back. With
                        ' 40.00 in the EBT box and 30.00 remaining, cashback is 10.00, the charge
                        ' is 40 - (40 - 30) = 30.00, and the EBT box and amountDue drop to 30.00.
                        fcred.cashback = Me.txtEBTCash.Value - Me.txtRemaining.Text
                        fcred.txtAmount.Text = Me.txtEBTCash.Value - (Me.txtEBTCash.Value - Me.txtRemaining.Text)
                        Me.txtEBTCash.Enabled = True
                        txtEBTCash.Text = Me.txtEBTCash.Value - (Me.txtEBTCash.Value - Me.txtRemaining.Text)
                        Me.txtEBTCash.Value = Me.txtEBTCash.Value - (Me.txtEBTCash.Value - Me.txtRemaining.Text)
                        amountDue = Me.txtEBTCash.Value - (Me.txtEBTCash.Value - Me.txtRemaining.Text)
                        Me.txtEBTCash.Enabled = False
                    End If
                    ' A parenthesised (negative) EBT amount switches the card form to a return.
                    If txtEBTCash.Text.Contains("(") Then
                        fcred.transactionType.Text = "return"
                    End If
                    fcred.TranTypeEBT = True
                    fcred.ShowDialog()
                    Me.txtEBTCash.Enabled = False
                    ' A cancelled card form records nothing. The EBT box is cleared and the totals
                    ' are recalculated before exiting.
                    If fcred.Canceled Then
                        Me.txtEBTCash.Enabled = True
                        txtEBTCash.Text = "0.00"
                        Me.txtEBTCash.Value = "0.00"
                        Me.txtEBTCash.Enabled = False
                        TenderedAmountTotal()
                        RemainingAmount()
                        fcred.Dispose()
                        str = ""
                        Me.txtAmount.Text = "0.00"
                        Exit Sub
                    ElseIf Not fcred.Captured Then
                        fcred.Dispose()
                        Me.txtEBTCash.Enabled = True
                        txtEBTCash.Text = "0.00"
                        Me.txtEBTCash.Value = "0.00"
                        Me.txtEBTCash.Enabled = False
                        TenderedAmountTotal()
                        RemainingAmount()
                        Me.txtAmount.Text = "0.00"
                        Exit Sub
                    ElseIf fcred.Captured = True Then
                        ' A captured charge adds a grid row for amountDue with its authorization
                        ' number, excluding cash back. The approved cash back is kept in CashBack
                        ' before Tender runs.
                        AddTendertoGrid("EBT Cash", amountDue, fcred.AuthorizationNum)
                        CashBack = fcred.cashBackApproved

                        fcred.Dispose()
                        Me.txtEBTCash.Enabled = True
                        txtEBTCash.Text = "0.00"
                        Me.txtEBTCash.Value = "0.00"
                        Me.txtEBTCash.Enabled = False
                        TenderedAmountTotal()
                        RemainingAmount()
                        str = ""
                        Me.txtAmount.Text = "0.00"
                        Tender(Sender, e)
                        Exit Sub
                    End If
                End If
            End If
            ' Without a card charge, amountDue stays in the EBT box instead of going to a grid
            ' row. Then txtAmount is reset, the totals are recalculated and Tender is called.
            Me.txtEBTCash.Enabled = True
            txtEBTCash.Text = amountDue
            Me.txtEBTCash.Value = amountDue
            Me.txtEBTCash.Enabled = False
            str = ""
            Me.txtAmount.Text = "0.00"
            TenderedAmountTotal()
            RemainingAmount()
            Tender(Sender, e)
        Catch ex As Exception
            ' Errors, such as non-numeric text in the amount or total boxes, are reported under
            ' this handler's name, and the boxes keep whatever state they had reached.
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
End Namespace
