' Re-renders the last saved invoice to a PDF, prints the queued receipts, and handles some
' tender-screen UI effects. A set of Print_* flags, shared with the rest of the form, marks which
' receipts are waiting to print. Both the BackgroundWorker's DoWork and the one-shot
' TimerDelayReceipt tick run those flags in the same fixed order. Each flag is cleared just before
' its print call. Mouse hover recolors the text box that matches each tender button.
' Double-clicking the amount box can launch the touch keyboard.
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Drawing.Printing
Imports EpsonStatusAPI
Imports CalneLix.libs
Imports CalneLix.Config
Imports C1.C1Excel
Imports System.Management
Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    Delegate Sub ShowControl(ByRef btn As C1.Win.C1Input.C1Button)
#Enable Warning BC42105 ' Function doesn't return a value on all code paths


    ''' <summary>
    ''' Rebuilds the most recent invoice from values stored in My.Settings and writes it out as a
    ''' PDF named after the invoice number. Any error is shown in a message box titled with this
    ''' method's name and goes no further.
    ''' </summary>
    Private Sub NavBarItem5_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        Try
            Dim ReportUrl, InvoiceNum, InvoicePrinter As String

            ReportUrl = My.Settings.LastInvoiceReport
            Dim ReportName As String = My.Settings.LastInvoiceReportName
            InvoicePrinter = My.Settings.LastInvoicePrinter
            InvoiceNum = My.Settings.LastInvoiceNumber
            ' The report path is the user's Personal folder, then a fixed subfolder, then
            ' LastInvoiceReport joined directly. The stored path therefore needs a leading
            ' backslash to resolve.
            C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) & "\DraleVik Corp" & ReportUrl, ReportName)

            ' The connection string is set before the record source is edited, so the filtered
            ' query runs against the report database.
            C1Report1.DataSource.ConnectionString = Config.ConnectionString.GetConnectionStringreport()

            ' The saved record source carries a "?" placeholder, and every "?" is replaced with an
            ' OrderID filter. For example, invoice number 1045 yields "InvoiceDetails.OrderID =
            ' 1045". The number is joined in as raw text, so it must be numeric for the query to
            ' parse. If there is no "?", the record source stays unchanged and is not filtered.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & InvoiceNum)
            ' The output goes to the drive root under a name built from the invoice number, such
            ' as "C:\invoice#1045.pdf".
            Dim tempfilename As String = "C:\invoice#" & InvoiceNum & ".pdf"
            C1Report1.RenderToFile(tempfilename, C1.C1Report.FileFormatEnum.PDF)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Worker path that prints every pending receipt in a fixed order: two cash receipts, packing
    ''' list, three kitchen tickets, drinks, then credit slip. If one print throws, the rest of the
    ''' pass is skipped. Their flags stay set, so the next worker run or timer tick picks them up.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            If Print_CashReceipt = True Then
                ' Clearing the flag before printing means a print that throws is not retried. It
                ' also means a flag set again during the print queues one more copy.
                Print_CashReceipt = False
                CashReceipt()
            End If
            If Print_CashReceipt2 = True Then
                Print_CashReceipt2 = False
                cashreceipt2()
            End If
            If Print_PackingReceipt = True Then
                Print_PackingReceipt = False
                PackingList()
            End If

            If Print_Kitchen1Receipt = True Then
                Print_Kitchen1Receipt = False
                Kitchen1()
            End If
            If Print_Kitchen2Receipt = True Then
                Print_Kitchen2Receipt = False
                Kitchen2()
            End If
            If Print_Kitchen3Receipt = True Then
                Print_Kitchen3Receipt = False
                kitchen3()
            End If
            If Print_DrinksReceipt = True Then
                Print_DrinksReceipt = False
                Drinks()
            End If

            If Print_CreditSlip = True Then
                Print_CreditSlip = False
                CREDITCARDRECEIPT()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same drain sequence as the worker, but it runs on the timer. This lets the receipts print
    ''' after a delay instead of at once.
    ''' </summary>
    Private Sub TimerDelayReceipt_Tick(sender As System.Object, e As System.EventArgs) Handles TimerDelayReceipt.Tick
        Try
            ' Stopping first makes each Start produce exactly one tick. The timer also stays
            ' stopped if a print below throws.
            TimerDelayReceipt.Stop()
            If Print_CashReceipt = True Then
                Print_CashReceipt = False
                CashReceipt()
            End If
            If Print_CashReceipt2 = True Then
                Print_CashReceipt2 = False
                cashreceipt2()
            End If
            If Print_PackingReceipt = True Then
                Print_PackingReceipt = False
                PackingList()
            End If

            If Print_Kitchen1Receipt = True Then
                Print_Kitchen1Receipt = False
                Kitchen1()
            End If
            If Print_Kitchen2Receipt = True Then
                Print_Kitchen2Receipt = False
                Kitchen2()
            End If
            If Print_Kitchen3Receipt = True Then
                Print_Kitchen3Receipt = False
                kitchen3()
            End If
            If Print_DrinksReceipt = True Then
                Print_DrinksReceipt = False
                Drinks()
            End If

            If Print_CreditSlip = True Then
                Print_CreditSlip = False
                CREDITCARDRECEIPT()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Entering a tender button shades its paired text box light gray (211,211,211). Leaving always
    ''' sets the box to blue (0,169,254), whatever color it had before. Each payment button below
    ''' follows this same pattern.
    ''' </summary>
    Private Sub cmdCash_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCash.MouseEnter
        txtCash.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdCash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCash.MouseLeave
        txtCash.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdCreditCard_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCreditCard.MouseEnter
        txtCredit.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdCreditCard_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCreditCard.MouseLeave
        txtCredit.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCheck.MouseEnter
        txtCheck.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdCheck_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCheck.MouseLeave
        txtCheck.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdDebit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDebit.MouseEnter
        txtDebit.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdDebit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDebit.MouseLeave
        txtDebit.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdFoodStamp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFoodStamp.MouseEnter
        txtFoodStamp.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdFoodStamp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFoodStamp.MouseLeave
        txtFoodStamp.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdEBTCash_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEBTCash.MouseEnter
        txtEBTCash.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdEBTCash_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEBTCash.MouseLeave
        txtEBTCash.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdGiftCard_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGiftCard.MouseEnter
        txtGiftCard.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdGiftCard_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGiftCard.MouseLeave
        txtGiftCard.BackColor = Color.FromArgb(0, 169, 254)
    End Sub
    Private Sub cmdHouseAccount_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHouseAccount.MouseEnter
        txtHouseAccount.BackColor = Color.FromArgb(211, 211, 211)
    End Sub
    Private Sub cmdHouseAccount_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHouseAccount.MouseLeave
        txtHouseAccount.BackColor = Color.FromArgb(0, 169, 254)
    End Sub

    ''' <summary>
    ''' Opens the touch keyboard on double-click, but only when the on-screen keyboard setting is
    ''' turned on.
    ''' </summary>
    Private Sub txtAmount_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.DoubleClick

        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            ' Errors here are ignored silently, so a missing executable or a failed launch shows
            ' nothing to the user.
            On Error Resume Next
            ' Mid(...,1,3) keeps the first three characters of the system folder path, which is
            ' the drive root such as "C:\". The shared ink folder path is then appended to that
            ' root.
            Process.Start(System.String.Concat(Mid(System.Environment.GetFolderPath(System.Environment.SpecialFolder.System), 1, 3), "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe"))
        End If
    End Sub
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
End Class
End Namespace
