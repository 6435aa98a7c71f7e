' Lets the user change an item's selling price. Pressing Enter in the UPC box looks the item up,
' shows its description, price and cost, and loads its price-change history. The new price is
' typed as digits that fill in from the cents upward. Enter or the save button then writes the
' price and a history row, shows a toast and clears the form. The field str holds the raw digits
' shared by the key handler and the save reset.
Imports DevComponents.DotNetBar
Public Class ucChangePrice
    Dim dialogs As New ErrorMsg
    Public mainform As MainScreen
    ''' <summary>
    ''' Digits typed for the new price, with no decimal point; it is cleared after each save so the
    ''' next entry starts from zero.
    ''' </summary>
    Dim str As String = ""

    Private Sub txtUPC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUPC.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Try
                ' A lookup with no rows counts as not found, so the history grid is only filled
                ' for a known item.
                Dim dt As DataTable = tallebex.dbConnection.GetItemDescription(txtUPC.Text.Trim)
                If dt.Rows.Count > 0 Then
                    PriceChangeHistoryTableAdapter.FillBy(Me.POSDataSet.PriceChangeHistory, txtUPC.Text.Trim)
                    lblItemDescription.Text = dt.Rows(0).Item("ItemDescription").ToString
                    ' Price and cost pass through Double, so they show as plain numbers such as
                    ' 1.5 rather than a fixed two-decimal format.
                    lblPrice.Text = Convert.ToDouble(dt.Rows(0).Item("Price").ToString)
                    lblCost.Text = Convert.ToDouble(dt.Rows(0).Item("Cost").ToString)
                    txtNewPrice.Focus()
                Else
                    ShowError("Item Not Found", "Price Change")
                    txtUPC.Text = ""
                    txtUPC.Focus()
                End If
            Catch ex As Exception
                ShowError(ex.Message, "Software Error")
            End Try
        End If
    End Sub

    Private Sub txtNewPrice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNewPrice.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                ' Enter saves first, then clears str even when the save exits early; because Enter
                ' is not a digit key, the method then leaves through the Else branch.
                cmdsave_Click(sender, e)
                str = ""
            End If
            Dim keyValue As Integer = e.KeyValue
            ' IsNumeric on an Integer is always true, so only the key ranges decide whether the
            ' key is accepted.
            If IsNumeric(keyValue) And ((keyValue >= Keys.D0 And keyValue <= Keys.D9) Or (keyValue >= Keys.NumPad0 And keyValue <= Keys.NumPad9) Or (keyValue = Keys.Back Or keyValue = Keys.Delete)) Then
                e.Handled = True
                ' if the user typed 0 to 9 or  0 to 9 numpad
            Else
                e.Handled = False
                Exit Sub
            End If

            ' Backspace and Delete both drop the last digit, never one in the middle.
            If (keyValue = Keys.Back Or keyValue = Keys.Delete) And str.Length > 0 Then
                str = str.Substring(0, str.Length - 1)
            ElseIf keyValue <> Keys.Back And keyValue <> Keys.Delete Then
                If (keyValue >= Keys.NumPad0 And keyValue <= Keys.NumPad9) Then
                    ' The numpad key codes sit 48 above the top-row codes (NumPad0 is 96, D0 is
                    ' 48), so subtracting 48 turns them into the digit's character.
                    keyValue = keyValue - 48
                End If
                str += Convert.ToChar(keyValue)
            End If

            ' Digits fill from the cents: "5" shows 0.05, "25" shows 0.25, and "125" shows 1.25.
            If str.Length = 0 Then
                txtNewPrice.Text = ""
            ElseIf str.Length = 1 Then
                txtNewPrice.Text = "0.0" + str
            ElseIf str.Length = 2 Then
                txtNewPrice.Text = "0." + str
            ElseIf str.Length > 2 Then
                ' A leading zero left over from the padded display is dropped once there are four
                ' digits, so "0125" becomes "125" and shows 1.25.
                If (str.Length >= 4 And str.Substring(0, 1) = "0") Then
                    str = str.Substring(1)
                End If
                txtNewPrice.Text = str.Substring(0, str.Length - 2) + "." + str.Substring(str.Length - 2)
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Try
            ' The text is compared as a number, so "0.00" counts as zero and asks for
            ' confirmation; declining leaves the form as it is.
            If txtNewPrice.Text = 0 Then
                If ErrorMsg("Price is set to $0.00. Would you like to continue?", "Continue") = False Then
                    txtNewPrice.Text = "0.00"
                    txtNewPrice.Focus()
                    Exit Sub
                End If
            End If

            Dim actualCost As Double 
            ' The cost comes from the label filled by the UPC lookup, so an item must be looked up
            ' before saving.
            actualCost = CDbl(lblCost.Text)
            tallebex.dbConnection.UpdatePrices(txtUPC.Text.Trim, txtNewPrice.Text.Trim)
            tallebex.dbConnection.AddPriceChangeHistory(txtUPC.Text.Trim, txtNewPrice.Text.Trim, actualCost, "1", Date.Today, My.Settings.RegisterSetup_LastUserID)
            showToast()
            ' The grid is reloaded before the UPC is cleared, so it shows the new history row.
            PriceChangeHistoryTableAdapter.FillBy(Me.POSDataSet.PriceChangeHistory, txtUPC.Text.Trim)
            txtUPC.Text = String.Empty
            lblItemDescription.Text = String.Empty
            txtNewPrice.Text = String.Empty
            txtUPC.Focus()

            txtUPC.Select()
            txtUPC.SelectAll()
            txtUPC.Text = String.Empty
            lblItemDescription.Text = String.Empty
            txtNewPrice.Text = "0.00"
            txtUPC.Focus()
            lblPrice.Text = ""
            lblCost.Text = ""
            str = ""
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub showToast()
        Dim toast As eToastGlowColor = eToastGlowColor.Green
        toast = eToastGlowColor.Green
        Dim position As eToastPosition = eToastPosition.BottomRight
        ' The toast stays for 3000 milliseconds in the bottom-right corner.
        ToastNotification.Show(Me, "Price changed successfully", Nothing, 3000, toast, position)
    End Sub
    Private Sub txtNewPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewPrice.KeyPress
        Try
            ' Every character is swallowed, so only the formatting in KeyDown writes to the box.
            e.Handled = True
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub UserControl11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
    Public Sub Shown()
        Try
            mainform.closeWaitingForm()
            txtUPC.Select()
            txtUPC.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        Dim frm As frmError
        frm = New frmError
        frm.message = ErrorMessage
        frm.Header = header
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
    End Sub
    ''' <summary>
    ''' Result starts as True, so this returns False only when the dialog sets it to False.
    ''' </summary>
    Private Function ErrorMsg(ByVal msg As String, ByVal header As String) As Boolean
        Dim frm As frmError
        frm = New frmError
        frm.Result = True
        frm.message = msg
        frm.Header = header
        frm.ShowDialog()
        If frm.Result = False Then
            frm.Dispose()
            frm = Nothing
            Return False
        Else
            frm.Dispose()
            frm = Nothing
            Return True
        End If
    End Function
End Class
