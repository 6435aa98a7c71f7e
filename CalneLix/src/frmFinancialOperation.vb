' Records one of four money operations (SafeDrop, SafeLoan, PaidIn, PaidOut) for the last
' signed-in user and prints a receipt for it. An operation button first stores the chosen kind,
' sets FinancialType and shows the entry tab. The amount is built as a digit buffer in str, fed by
' both the keyboard handler and the on-screen pad, and redrawn as a two-decimal figure. A tender
' button reads that figure and calls save. save writes one database row and passes the returned ID
' to print, which reads reportTitle set by save, then the form closes.
Imports C1.Win.C1Report
Imports System.Data.SqlClient
Public Class frmFinancialOperation

    ''' <summary>
    ''' Raw typed digits with no decimal point; the last two digits are always shown as the
    ''' fraction, so "1234" displays as "12.34".
    ''' </summary>
    Private str As String = ""
    ''' <summary>
    ''' Gate for save: stays False until an operation button is pressed, so a tender click before
    ''' that writes nothing.
    ''' </summary>
    Public FinancialType As Boolean = False
    Public financialtypeChosen As String
    ''' <summary>
    ''' Only TenderCash reaches save; the check and credit-card buttons copy their value into it.
    ''' </summary>
    Dim TenderCash As Double
    Dim TenderCreditCard As Double
    Dim TenderCheck As Double
    Dim TenderDebit As Double

    ''' <summary>
    ''' Rebuilds the amount from raw key codes instead of letting the TextBox edit itself, so the
    ''' display always keeps the fixed two-decimal shape.
    ''' </summary>
    Private Sub txtAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter is swallowed and acts like the Cash button, but only while that button is
                ' enabled.
                e.SuppressKeyPress = True
                If cmdCash.Enabled = True Then
                    cmdCash_Click(sender, e)
                End If
                Exit Sub
            End If
            Dim ch As Integer = e.KeyValue

            ' Accepts top-row digits (48-57), numpad digits (96-105), Backspace (8) and Delete
            ' (46); any other key leaves the buffer and display unchanged.
            If IsNumeric(ch) = True And (((ch >= 48) And (ch <= 57)) Or ((ch >= 96) And (ch <= 105)) Or (ch = 8 Or ch = 46)) Then
                e.Handled = True
            Else
                e.Handled = False
                Exit Sub
            End If
            'backspace & delete
            If (ch = 8 Or ch = 46) And str.Length > 0 Then
                str = Microsoft.VisualBasic.Left(str, str.Length - 1)
            ElseIf Not (ch = 8 Or ch = 46) Then
                'numbers from all keyboards
                If ch >= 96 And ch <= 105 Then
                    ' Maps numpad codes onto character codes, e.g. numpad 5 is 101, minus 48 gives
                    ' 53, which is "5".
                    ch = ch - 48
                End If
                str = str & Convert.ToChar(ch)
            End If

            ' Pads short buffers with zeros: "7" shows "0.07", "75" shows "0.75", and "750" shows
            ' "7.50".
            If str.Length = 0 Then
                txtAmount.Text = ""
            ElseIf str.Length = 1 Then
                txtAmount.Text = "0.0" & str
            ElseIf str.Length = 2 Then
                txtAmount.Text = "0." & str
            ElseIf str.Length > 2 Then
                ' Drops at most one leading zero per keystroke, once the buffer has four or more
                ' digits: "050" stays "0.50", and the next key 5 turns "0505" into "505", shown as
                ' "5.05".
                If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                    str = Microsoft.VisualBasic.Right(str, str.Length - 1)
                End If
                txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress

        Try
            ' Marking every character as handled stops the TextBox from inserting it, so its text
            ' only ever comes from KeyDown or Append.
            e.Handled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' On-screen keypad entry point; digits arrive as numbers converted to strings, and "-1" is the
    ''' erase signal from cmdClear.
    ''' </summary>
    Sub Append(ByVal Value As String)
        Try
            ' Erase removes the last digit and re-renders, e.g. "1234" becomes "123", shown as
            ' "1.23"; "12" becomes "1", shown as "0.01".
            If Value.Equals("-1") Then
                If str.Length > 3 Then
                    str = Microsoft.VisualBasic.Left(str, str.Length - 1)
                    txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
                ElseIf str.Length = 3 Then
                    str = Microsoft.VisualBasic.Left(str, str.Length - 1)
                    txtAmount.Text = "0." & str
                ElseIf str.Length = 2 Then
                    str = Microsoft.VisualBasic.Left(str, str.Length - 1)
                    txtAmount.Text = "0.0" & str
                Else
                    ' With one digit or none left, the buffer resets to "0" rather than empty, so
                    ' the next digit produces a leading zero such as "05" for "0.05".
                    str = "0"
                    txtAmount.Text = "0.00"
                End If
                Exit Sub
            End If
            ' "00" adds two digits at once, so "5" becomes "500", shown as "5.00".
            str = str & Value
            If str.Length = 0 Then
                txtAmount.Text = ""
            ElseIf str.Length = 1 Then
                txtAmount.Text = "0.0" & str
            ElseIf str.Length = 2 Then
                txtAmount.Text = "0." & str
            ElseIf str.Length > 2 Then
                If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                    str = Microsoft.VisualBasic.Right(str, str.Length - 1)
                End If
                txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmFinancialOperation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hiding the tab strip means pages change only through code, as the operation buttons do.
        C1DockingTab1.ShowTabs = False
    End Sub
    ''' <summary>
    ''' Set by save and read by print as the receipt's Type field.
    ''' </summary>
    Dim reportTitle As String
    ''' <summary>
    ''' Puts the amount into exactly one of four columns by the chosen kind and leaves the other
    ''' three at zero. If financialtypeChosen matches none of the four, all stay zero and
    ''' reportTitle keeps its earlier value.
    ''' </summary>
    Private Sub save()
        Try
            If Me.FinancialType = True Then
                Dim payout As Double = 0
                Dim Safeloan As Double = 0
                Dim paidin As Double = 0

                Dim paidout As Double = 0
                If financialtypeChosen = "SafeDrop" Then
                    payout = Me.TenderCash
                    reportTitle = "SafeDrop"
                ElseIf financialtypeChosen = "SafeLoan" Then
                    Safeloan = Me.TenderCash
                    reportTitle = "SafeLoan"
                ElseIf financialtypeChosen = "PaidIn" Then
                    paidin = Me.TenderCash
                    reportTitle = "PaidIn"
                ElseIf financialtypeChosen = "PaidOut" Then
                    paidout = Me.TenderCash
                    reportTitle = "PaidOut"
                End If
                Dim comment As String = Me.txtComment.Text.Trim
                ' The returned integer is the new row's ID, which print substitutes into the
                ' report query.
                Dim outputID As Integer = tallebex.dbConnection.AddFinancialOperation(My.Settings.RegisterSetup_LastUserID, Date.Now, payout, Safeloan, paidin, paidout, comment)
                print(outputID)
                ' Reached only if the insert did not throw; print catches its own errors, so the
                ' form closes even if printing fails or is skipped.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Prints only when the ReceiptSetup_UseReport7 setting is on. It loads the "PaidOut" report
    ''' definition from the My Documents reports folder for every kind of operation.
    ''' </summary>
    Private Sub print(ByVal ID As String)
        Try
            ' When the report is still rendering, the row is already saved; only the title warning
            ' is shown, and save then closes the form.
            If C1Report1.IsBusy Then
                Me.Text = Me.Text & " ***Warning**  Report busy rendering"
                Exit Sub
            End If
            If My.Settings.ReceiptSetup_UseReport7 = True Then
                C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\Reports\FinancialOperation_payouts.xml", "PaidOut")
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                ' String.Replace swaps every "?" in the stored record source for the ID, which
                ' narrows the report to the new row.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", ID)
                ' One layout serves all four kinds; this field carries the kind's name onto the
                ' receipt.
                C1Report1.Fields("Type").Value = reportTitle
                C1Report1.Document.PrinterSettings.Copies = CType(My.Settings.ReceiptSetup_Copies7, Short)
                C1Report1.Document.PrinterSettings.Collate = True
                C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter7
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Document.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdclose_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Append(3)
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Append(6)
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Append(9)
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Append(2)
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Append(5)
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Append(8)
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Append(0)
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ' Acts as a one-digit backspace, not a full clear.
        Append("-1")
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Append(1)
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Append(4)
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Append(7)
    End Sub

    Private Sub btn00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn00.Click
        ' Lets the pad enter whole amounts quickly, e.g. 1 then 00 gives "1.00".
        Append("00")
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        If txtAmount.Text.Trim = "" Then Exit Sub
        TenderCheck = Val(txtAmount.Text)
        ' Check and credit card save exactly like cash, because save reads only TenderCash.
        TenderCash = TenderCheck
        save()
    End Sub

    Private Sub cmdCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreditCard.Click
        If txtAmount.Text.Trim = "" Then Exit Sub
        TenderCreditCard = Val(txtAmount.Text)
        TenderCash = TenderCreditCard
        save()
    End Sub

    Private Sub cmdCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCash.Click
        If txtAmount.Text.Trim = "" Then Exit Sub
        ' Val parses the displayed text such as "12.34" into 12.34; empty text is rejected just
        ' above.
        TenderCash = Val(txtAmount.Text)
        save()
    End Sub

    Private Sub cmdSafeDrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSafeDrop.Click
        ' Each operation button shows the amount page, records its kind and sets the gate. It then
        ' focuses txtAmount so typed keys reach the KeyDown handler.
        Me.C1DockingTabPage2.Show()
        financialtypeChosen = "SafeDrop"
        FinancialType = True
        txtAmount.Focus()
    End Sub


    ''' <summary>
    ''' Same steps as SafeDrop; save maps this kind to its second amount column.
    ''' </summary>
    Private Sub cmdSafeLoan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSafeLoan.Click
        Me.C1DockingTabPage2.Show()
        financialtypeChosen = "SafeLoan"
        FinancialType = True
        txtAmount.Focus()

    End Sub


    Private Sub cmdPaidIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaidIn.Click
        Me.C1DockingTabPage2.Show()
        financialtypeChosen = "PaidIn"
        FinancialType = True
        txtAmount.Focus()
    End Sub


    Private Sub cmdPaidOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaidOut.Click
        Me.C1DockingTabPage2.Show()
        financialtypeChosen = "PaidOut"
        FinancialType = True
        txtAmount.Focus()

    End Sub


    ''' <summary>
    ''' Closes without calling save, so no row is written and nothing prints.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
