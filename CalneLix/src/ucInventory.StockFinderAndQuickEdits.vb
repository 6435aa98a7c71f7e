' Handles three quick inventory tasks on the control: looking up stock by code, changing an item's
' price, and adding a new item. Each lookup passes the trimmed text from a box to a table adapter,
' which fills a typed POSDataSet table. Pressing Enter in a code box runs the same handler as its
' button. For a price change, KeyDown reads the amount one key at a time into the shared str field
' so the box always shows two decimal places; saving then writes the row and adds a price history
' record. Quick add is driven by the checkbox: checking it starts a new row and unlocks the
' fields, unchecking it cancels the row, and saving writes the row and reloads the inventory
' table.
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports C1.C1Excel
Imports C1.Win.C1Sizer

Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl


    Private Delegate Sub printreport()
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)



    ''' <summary>
    ''' Starts the sign-in timer, moves the side panel onto the first docking tab page above its
    ''' other controls, shows the main tab control and opens the price change section of the nav
    ''' bar.
    ''' </summary>
    Private Sub cmdEditItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditItem1.Click
        TimerSignInForm.Start()

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        tabmain.Show()
        C1NavBarPriceChange.Expanded = True
    End Sub

    Private Sub cmdstockfinder_Click(sender As System.Object, e As System.EventArgs) Handles cmdstockfinder.Click
        ' The trimmed search text is the query parameter; on a match the box is cleared for the
        ' next scan, otherwise the text stays and an error is shown.
        StockFinderTableAdapter.Fill(Me.POSDataSet.StockFinder, txtStockfinder.Text.Trim)

        ' With the grid's fixed header row counted in Rows.Count, a value above one means at least
        ' one item came back.
        If C1FlexGrid1.Rows.Count > 1 Then

            txtStockfinder.Text = String.Empty
            txtStockfinder.Focus()
        Else

            dialogs.ShowError("Item Not Found", "Stock Level")
            txtStockfinder.Focus()

        End If
    End Sub

    Private Sub cmdQPCFind_Click(sender As System.Object, e As System.EventArgs) Handles cmdQPCFind.Click
        QuickPriceChange()
    End Sub

    ''' <summary>
    ''' A hit moves focus to the amount box for the new price, a miss clears the code box so the
    ''' user can scan again; errors from the fill are shown rather than thrown.
    ''' </summary>
    Private Sub QuickPriceChange()
        Try


            QuickPriceCahngeTableAdapter.FillBy(Me.POSDataSet.QuickPriceCahnge, txtUPCQPC.Text.Trim)

            If QuickPriceCahngeBindingSource.Count > 0 Then
                txtAmountQPC.Focus()
            Else

                dialogs.ShowError("Item Not Found", "Quick Price Change")
                txtUPCQPC.Text = String.Empty
                txtUPCQPC.Focus()
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    Private Sub txtUPCQPC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUPCQPC.KeyDown



        ' Hides the saved notice left by the previous save as soon as the user types in the code
        ' box.
        Label13.Visible = False

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            QuickPriceChange()
        End If
    End Sub

    ''' <summary>
    ''' The box never accepts typed characters because KeyPress drops them all; each digit key
    ''' instead appends to str and the text is rebuilt with the last two digits as cents.
    ''' </summary>
    Private Sub txtAmountQPC_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmountQPC.KeyDown

        Try

            ' Enter saves, and the save clears the boxes and returns focus to the code box; str is
            ' emptied so the next amount starts fresh. Enter is not a digit key, so the code below
            ' then exits.
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                txtCostQPC.Focus()
                cmdSaveQPC_Click(sender, e)
                str = ""
            End If


            Dim i As Integer = e.KeyValue
            Dim c As Char

            ' Only top-row digits (48 to 57), keypad digits (96 to 105), Backspace (8) and Delete
            ' (46) continue; any other key leaves the text unchanged.
            If IsNumeric(i) And ((i >= 48 And i <= 57) Or (i >= 96 And i <= 105) Or (i = 8 Or i = 46)) Then
                e.Handled = True
            Else
                e.Handled = False
                Exit Sub

            End If

            ' Backspace and Delete both drop the last digit; on an empty str they do nothing.
            If (i = 8 Or i = 46) And str.Length > 0 Then
                str = str.Substring(0, str.Length - 1)

            ElseIf Not (i = 8 Or i = 46) Then
                ' Keypad codes are shifted down by 48, so keypad 5 (101) becomes 53, the character
                ' "5".
                If i >= 96 And i <= 105 Then i -= 48
                c = Convert.ToChar(i)
                str += c


            End If

            ' Examples: str "1" shows 0.01, "12" shows 0.12, "125" shows 1.25 and "1250" shows
            ' 12.50.
            If str.Length = 0 Then
                txtAmountQPC.Text = ""
            ElseIf str.Length = 1 Then

                txtAmountQPC.Text = "0.0" & str
            ElseIf str.Length = 2 Then

                txtAmountQPC.Text = "0." & str
            ElseIf str.Length > 2 Then
                ' A leading zero typed first is dropped once four digits exist, so "0125" becomes
                ' "125" and shows 1.25 rather than 01.25.
                If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                    str = str.Substring(1)
                End If

                txtAmountQPC.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub txtAmountQPC_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmountQPC.KeyPress
        Try

            ' Marks every character handled so the text box never inserts keys itself; only the
            ' KeyDown handler sets the text.
            e.Handled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Discards the pending edit on the price change row and restores the blank form, leaving the
    ''' cost box read-only.
    ''' </summary>
    Private Sub cmdCancelQPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelQPC.Click
        QuickPriceCahngeBindingSource.CancelEdit()
        txtUPCQPC.Text = String.Empty
        txtItemDescriptionQPC.Text = String.Empty
        txtAmountQPC.Text = "0.00"
        txtCostQPC.ReadOnly = False
        txtCostQPC.Text = "0.00"
        txtCostQPC.ReadOnly = True
        cmboDepartmentQPC.Text = String.Empty
        txtUPCQPC.Focus()
    End Sub

    Private Sub cmdSaveQPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveQPC.Click


        Try
            ' CDbl throws on text that is not a number, so both values are read before anything is
            ' written.
            Dim mcost As Double = CDbl(txtCostQPC.Text.Trim)
            Dim mamount As Double = CDbl(txtAmountQPC.Text.Trim)

            ' The edit is committed to the dataset row before the adapter writes it to the
            ' database. The history record is added only after the update succeeds, since an
            ' exception skips the remaining steps.
            QuickPriceCahngeBindingSource.EndEdit()
            QuickPriceCahngeTableAdapter.Update(Me.POSDataSet.QuickPriceCahnge)

            tallebex.dbConnection.AddPriceChangeHistory(txtUPCQPC.Text.Trim, mamount, mcost, "1", Date.Today, My.Settings.RegisterSetup_LastUserID)

            Label13.Visible = True

            ' The fields are reset the same way as Cancel, and str is cleared so the next amount
            ' entry starts from nothing.
            QuickPriceCahngeBindingSource.CancelEdit()
            txtUPCQPC.Text = String.Empty
            txtItemDescriptionQPC.Text = String.Empty
            txtAmountQPC.Text = "0.00"
            txtCostQPC.ReadOnly = False
            txtCostQPC.Text = "0.00"
            txtCostQPC.ReadOnly = True
            cmboDepartmentQPC.Text = String.Empty
            str = ""
            txtUPCQPC.Focus()
            txtUPCQPC.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Checking starts a new quick add row and unlocks the fields; unchecking cancels that row and
    ''' locks them again, which is also how a duplicate code found later undoes the add.
    ''' </summary>
    Private Sub chkAddQuickitem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAddQuickitem.CheckedChanged
        If chkAddQuickitem.CheckState = CheckState.Checked Then
            enableQA()
            QuickItemAddBindingSource.AddNew()
            txtUPCQA.Focus()
        Else
            QuickItemAddBindingSource.CancelEdit()
            DisableQA()

        End If
    End Sub

    Private Sub enableQA()
        txtUPCQA.ReadOnly = False
        txtAmountQA.ReadOnly = False
        txtDescriptionQA.ReadOnly = False
        txtAmountQA.ReadOnly = False
        txtCostQA.ReadOnly = False
        cmboDeptQA.ReadOnly = False
        cmboCatQA.ReadOnly = False

    End Sub

    Private Sub DisableQA()
        txtUPCQA.ReadOnly = True
        txtAmountQA.ReadOnly = True
        txtDescriptionQA.ReadOnly = True
        txtAmountQA.ReadOnly = True
        txtCostQA.ReadOnly = True
        cmboDeptQA.ReadOnly = True
        cmboCatQA.ReadOnly = True

    End Sub

    Private Sub txtUPCQA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUPCQA.KeyDown
        ' The duplicate check runs when Enter is pressed, on the complete code.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Button1_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Looks up the trimmed code in inventory. If any row exists, the user is told, the code is
    ''' cleared and the checkbox is unchecked, and the checkbox handler then cancels the new row and
    ''' locks the fields. A code with no match leaves the add in progress.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try


            Dim mUPC As String = txtUPCQA.Text.Trim
            Dim table As DataTable = tallebex.dbConnection.GetInventoryItemDetails(mUPC)

            If table.Rows.Count > 0 Then
                dialogs.ShowError("Item already exists with this UPC Code", "Quick Add Item")
                txtUPCQA.Text = ""
                txtUPCQA.Focus()
                chkAddQuickitem.Checked = False

            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    ''' <summary>
    ''' Cancels the pending quick add row and locks the fields without changing the checkbox.
    ''' </summary>
    Private Sub C1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button1.Click
        QuickItemAddBindingSource.CancelEdit()
        DisableQA()
    End Sub

    Private Sub C1Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button2.Click
        Try

            ' Saving happens only while a quick add is in progress. The new row is committed and
            ' written first, then the inventory table is committed, written and refilled without
            ' images so it includes the added item.
            If chkAddQuickitem.Checked = True Then
                QuickItemAddBindingSource.EndEdit()
                QuickItemAddTableAdapter.Update(Me.POSDataSet.QuickItemAdd)
                dialogs.ShowError("Item " & txtDescriptionQA.Text, "Quick Add Item")
                DisableQA()
                InventoryBindingSource.EndEdit()
                InventoryTableAdapter.Update(Me.POSDataSet.Inventory)
                InventoryTableAdapter.FillNoImage(Me.POSDataSet.Inventory)

            End If


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub txtStockfinder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStockfinder.KeyDown
        ' Enter in the search box runs the same lookup as the button, and SuppressKeyPress stops
        ' the key reaching the box.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmdstockfinder_Click(sender, e)
        End If

    End Sub
End Class
