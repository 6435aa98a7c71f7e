' Runs a shelf-label screen: a UPC is looked up to fill item fields, a price is typed as digits,
' and saving writes the item details and queues label rows that are then printed through a report
' template. Typing text in the UPC box searches products into a pop-up grid, while Enter on the
' box loads one item. The price box builds its value in the shared field str, one key at a time,
' and mirrors it into the printed-price text. Printing marks the selected label rows, renders the
' template chosen through the radio buttons, then unmarks them.
Imports C1.C1Report
Imports System.Drawing.Printing
Imports C1.Win.C1Preview

Partial Public Class ucShelfLabels
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so that the Handles cmdSave.Click clause below can bind to it.
    ''' </summary>
    Private WithEvents cmdSave As MetroFramework.Controls.MetroButton

    ''' <summary>
    ''' Fills the Labels table before closing the waiting form, so the label list already has its
    ''' rows when the screen appears.
    ''' </summary>
    Public Sub Shown()
        Try
            C1DockingTab.ShowTabs = False
            C1DockingTabMain.Show()
            Me.LabelsTableAdapter.Fill(Me.POSDataSet.Labels)
            mainform.closeWaitingForm()
            txtUPC.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the item's details, then inserts one label row per requested copy, refreshes the list
    ''' and clears the entry fields for the next scan.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim promo As Integer = 0
            If chkUsePromo.Checked = True Then
                promo = 1
            End If
            ' An empty promo price is set to "0.00" first so that CDbl on the next line gets a
            ' number.
            If txtPromoPrice.Text = "" Then
                txtPromoPrice.Text = "0.00"
            End If
            dbConnection.UpdateItemDetails(Me.txtUPC.Text, Me.txtDescription.Text, Me.txtPackSize.Text, Me.txtPrice.Text, promo, CDbl(Me.txtPromoPrice.Text), CDate(Me.dateStart.Text), CDate(Me.dateend.Text), CInt(Me.txtqtyprice.Text.Trim))
            ' An empty label quantity means one label; a quantity of 0 inserts none, because the
            ' loop from 1 To 0 does not run.
            Dim cqty As Integer = 1
            If Me.txtQtyLabels.Text <> String.Empty Then
                cqty = CInt(Me.txtQtyLabels.Text.Trim)
            End If
            For count As Integer = 1 To cqty
                dbConnection.InsertToLabels(Me.txtUPC.Text, Me.txtdescription2.Text, Me.txtNote.Text, Me.txtPrintedPrice.Text)
            Next

            Me.LabelsTableAdapter.Fill(Me.POSDataSet.Labels)
            txtUPC.Text = ""
            txtDescription.Text = ""
            txtPackSize.Text = ""
            txtPrice.Text = ""
            txtPrintedPrice.Text = ""
            txtdescription2.Text = ""
            txtNote.Text = ""
            txtqtyprice.Text = "1"
            txtUPC.Focus()
            ' Resets the digit buffer used by txtPrice_KeyDown, so the next price starts from
            ' nothing rather than extending this one.
            str = ""
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Down arrow moves into the search grid only while it is showing; Enter runs an exact lookup
    ''' on the typed UPC.
    ''' </summary>
    Private Sub txtUPC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUPC.KeyDown
        If C1FlexGrid1.Visible = True Then
            If e.KeyCode = Keys.Down Then
                C1FlexGrid1.Focus()
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            lookupitem()
        End If
    End Sub

    ''' <summary>
    ''' Uses only the first returned row, and any column that is DBNull leaves its field unchanged.
    ''' For example, a Price of 0.5 is shown as ".50" and a Price of 2 as "2.00".
    ''' </summary>
    Private Sub lookupitem()
        Try
            Dim dt As DataTable = dbConnection.GetItemDetails(txtUPC.Text)
            If dt.Rows.Count > 0 Then
                If Not Convert.IsDBNull(dt.Rows(0)("ItemDescription")) Then txtDescription.Text = dt.Rows(0)("ItemDescription").ToString
                If Not Convert.IsDBNull(dt.Rows(0)("Price")) Then txtPrice.Text = Convert.ToDouble(dt.Rows(0)("Price")).ToString("#.00")
                If Not Convert.IsDBNull(dt.Rows(0)("PackSize")) Then txtPackSize.Text = dt.Rows(0)("PackSize").ToString
                If Not Convert.IsDBNull(dt.Rows(0)("PriceQty")) Then txtqtyprice.Text = dt.Rows(0)("PriceQty").ToString
                ' When no pack size came back, the Scale flag supplies one: True gives "Pound" and
                ' False gives "Each".
                If txtPackSize.Text.Trim = String.Empty Then
                    If Not Convert.IsDBNull(dt.Rows(0)("Scale")) Then
                        Dim scale As Boolean = CBool(dt.Rows(0)("Scale").ToString)
                        If scale Then
                            txtPackSize.Text = "Pound"
                        Else
                            txtPackSize.Text = "Each"
                        End If
                    End If
                End If
                txtPrice.Focus()
            Else
                txtUPC.Text = ""
                txtUPC.Focus()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub txtUPC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPC.TextChanged
        Try
            ' One character or less hides the grid. Numeric text returns early, so the grid keeps
            ' whatever visibility it had.
            If txtUPC.Text.Length > 1 Then
                Dim test As Long
                ' Text that parses as a whole number, a 12-digit barcode too, is treated as a
                ' scanned number and skips the name search.
                If Int64.TryParse(txtUPC.Text.Trim, test) Then
                    Exit Sub
                Else
                    Dim dt As DataTable = dbConnection.GetProducts(txtUPC.Text.Trim(), "1")
                    If dt.Rows.Count > 0 Then
                        ' Removes every row after row 0, then clears the remaining content, so
                        ' results from the previous keystroke never mix with the new ones.
                        Dim total As Integer = C1FlexGrid1.Rows.Count
                        While total > 1
                            C1FlexGrid1.Rows.Remove(1)
                            total = C1FlexGrid1.Rows.Count
                        End While
                        C1FlexGrid1.Clear(C1.Win.C1FlexGrid.ClearFlags.Content)

                        For j As Integer = 0 To dt.Rows.Count - 1
                            C1FlexGrid1.Rows.Add()
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "UPCCode") = dt.Rows(j)("UPCCode").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Description") = dt.Rows(j)("ItemDescription").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Price") = dt.Rows(j)("SelectedPrice").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Department") = dt.Rows(j)("DepartmentId").ToString
                        Next
                        ' The grid is shown only when the search found rows; with no rows it is
                        ' left exactly as it was.
                        C1FlexGrid1.Visible = True
                    End If
                End If
            Else
                C1FlexGrid1.Visible = False
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the price in the field str as cents from digit keys, so typing 1, 2, 3, 4 gives
    ''' "12.34". Because txtPrice_KeyPress blocks normal typing, this handler is the only way
    ''' keystrokes change the box.
    ''' </summary>
    Private Sub txtPrice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrice.KeyDown
        Try
            If e.KeyCode() = Keys.Escape Then
                'Reset Fields
                e.SuppressKeyPress = True
                txtUPC.Text = ""
                txtDescription.Text = ""
                txtPackSize.Text = ""
                txtPrice.Text = ""
                txtPrintedPrice.Text = ""
                txtdescription2.Text = ""
                txtNote.Text = ""
                txtqtyprice.Text = "1"
                txtUPC.Focus()
                str = ""
                Exit Sub
            End If
            ' Enter moves on to the printed price; key code 13 then fails the digit test below and
            ' leaves through its Exit Sub.
            If e.KeyCode() = Keys.Enter Then
                e.SuppressKeyPress = True
                txtPrintedPrice.Focus()
            End If
            'Begin accepting input and building string.
            Dim keyvalue As Integer = e.KeyValue
            ' Accepts codes 48 to 57 (top-row digits), 96 to 105 (keypad digits), 8 (Backspace)
            ' and 46 (Delete); every other key leaves the text untouched.
            If IsNumeric(keyvalue) And ((keyvalue >= 48 And keyvalue <= 57) Or (keyvalue >= 96 And keyvalue <= 105) Or (keyvalue = 8 Or keyvalue = 46)) Then
                e.Handled = True
            Else
                e.Handled = False
                Exit Sub
            End If

            ' Backspace and Delete both drop the last buffered digit; on an empty buffer they do
            ' nothing.
            If (keyvalue = 8 Or keyvalue = 46) And str.Length > 0 Then
                str = str.Substring(0, str.Length - 1)
            Else
                If (keyvalue <> 8 And keyvalue <> 46) Then
                    If (keyvalue >= 96 And keyvalue <= 105) Then
                        ' Keypad codes 96 to 105 are shifted down by 48 onto the character codes
                        ' of "0" to "9".
                        keyvalue = keyvalue - 48
                    End If
                    str &= Convert.ToChar(keyvalue)
                End If
            End If

            ' Formats the buffer as dollars and cents. "5" gives "0.05", "50" gives "0.50" and
            ' "505" gives "5.05".
            If str.Length = 0 Then
                txtPrice.Text = ""
            ElseIf str.Length = 1 Then
                txtPrice.Text = "0.0" & str
            ElseIf str.Length = 2 Then
                txtPrice.Text = "0." & str
            ElseIf str.Length > 2 Then
                ' A leading zero is dropped once the buffer reaches four digits. For example,
                ' after typing 0, 1, 2, 3 the buffer "0123" becomes "123" and shows "1.23".
                If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                    str = str.Substring(1, str.Length - 1)
                End If
                txtPrice.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Marks every character as handled so the text box inserts nothing itself; txtPrice_KeyDown
    ''' sets the text instead.
    ''' </summary>
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        Try
            e.Handled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the final printed price on leaving the box and adds a multi-buy prefix. With a
    ''' quantity of "3" and a price of "1.00", the result is "3 x$ 1.00".
    ''' </summary>
    Private Sub txtPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.Leave
        On Error Resume Next
        Dim priceText As String = txtPrice.Text
        ' A leading "0" is cut, so "0.50" becomes ".50". Its length of 3 then marks it as a
        ' cents-only price and gives ".50 ¢".
        If priceText.IndexOf("0") = 0 Then
            priceText = priceText.Substring(1, priceText.Length - 1)
        End If
        If priceText.Length = 3 Then
            priceText = priceText & " ¢"
        Else
            priceText = "$ " & priceText
        End If
        If CDbl(Me.txtqtyprice.Text) > 1 Then
            txtPrintedPrice.Text = Me.txtqtyprice.Text & " x" & priceText
        Else
            txtPrintedPrice.Text = priceText
        End If
    End Sub

    ''' <summary>
    ''' Keeps the printed price in step with each change, using the same cents and dollars rule as
    ''' txtPrice_Leave but without the quantity prefix. An empty box gives "$ ".
    ''' </summary>
    Private Sub txtPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged
        Dim priceText As String = txtPrice.Text
        If priceText.IndexOf("0") = 0 Then
            priceText = priceText.Substring(1, priceText.Length - 1)
        End If
        If priceText.Length = 3 Then
            txtPrintedPrice.Text = priceText & " ¢"
        Else
            txtPrintedPrice.Text = "$ " & priceText
        End If
    End Sub

    ''' <summary>
    ''' Enter in the printed-price box saves, which is the last step of the keyboard entry sequence.
    ''' </summary>
    Private Sub txtPrintedPrice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrintedPrice.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Me.cmdSave_Click(sender, e)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Requires a template name and an idle report. The selected indices are mapped to rows of the
    ''' BindingSource's DataView, so they follow that view's current order.
    ''' </summary>
    Private Sub cmdprintselected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprintselected.Click
        Try
            If C1DropDownControl1.Text = String.Empty Then
                dialogs.ShowError("You must select a template", "Template missing")
                Exit Sub
            End If
            Dim bind_src As BindingSource = CType(C1List1.DataSource, BindingSource)
            Dim dview As DataView = CType(bind_src.List, DataView)
            Dim l_id As String
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' Sets the flag to 1 on each selected label before the report is loaded and rendered.
            ' The loop after the render sets it back to 0, so the 1 state lasts only for this
            ' print.
            For i As Integer = 0 To C1List1.SelectedIndices.Count - 1
                l_id = dview.Item(C1List1.SelectedIndices(i)).Item("Id")
                dbConnection.UpdateLabels(l_id, 1)

            Next
            ' The template name chosen in the drop-down selects which report definition is read
            ' from the Labels.xml file under My Documents.
            C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Labels.xml", C1DropDownControl1.Text)
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            mainform.ShowWaitingForm()
            RibbonTabPreview.Selected = True
            C1DockingTabReport.Show()
            rbtnHandTool.Pressed = True
            Me.mydelegate = New printreport1(AddressOf showreport1)
            ' Assigns the report to the preview control through Invoke and the showreport1
            ' delegate, so the assignment runs on the thread that owns the preview control.
            C1PrintPreviewControl1.Invoke(Me.mydelegate, New Object() {C1Report1})
            mainform.closeWaitingForm()
            For i As Integer = 0 To C1List1.SelectedIndices.Count - 1
                l_id = dview.Item(C1List1.SelectedIndices(i)).Item("Id")
                dbConnection.UpdateLabels(l_id, 0)
            Next
        Catch ex As Exception
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the selection of every list item; ccmdSelectAll_Click does the reverse.
    ''' </summary>
    Private Sub cmddesellect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddesellect.Click
        For i As Integer = 0 To C1List1.ListCount - 1
            C1List1.SetSelected(i, False)
        Next
    End Sub

    ''' <summary>
    ''' Deletes each selected label by its Id, then refills the table so the list drops the deleted
    ''' rows.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim bind_src As BindingSource = CType(C1List1.DataSource, BindingSource)
        Dim dview As DataView = CType(bind_src.List, DataView)
        Dim l_id As String
        For i As Integer = 0 To C1List1.SelectedIndices.Count - 1
            l_id = dview.Item(C1List1.SelectedIndices(i)).Item("Id")
            dbConnection.DeleteFromLabels(l_id)
        Next
        Me.LabelsTableAdapter.Fill(Me.POSDataSet.Labels)
    End Sub

    ''' <summary>
    ''' Runs the full print path with the current template name. It has no Handles clause, so it
    ''' runs only if it is attached to an event with AddHandler.
    ''' </summary>
    Private Sub C1DropDownControl1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmdprintselected_Click(sender, e)
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C1DockingTabMain.Show()
    End Sub

    ''' <summary>
    ''' Enter copies the highlighted result into the entry fields and hides the grid. Because the
    ''' copied UPC is numeric, txtUPC_TextChanged returns early and does not search again.
    ''' </summary>
    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                txtUPC.Text = C1FlexGrid1.Item(C1FlexGrid1.Row, "UPCCOde").ToString
                txtDescription.Text = C1FlexGrid1.Item(C1FlexGrid1.Row, "Description").ToString
                txtPrice.Text = C1FlexGrid1.Item(C1FlexGrid1.Row, "Price").ToString
                C1FlexGrid1.Visible = False
                C1FlexGrid1.TopRow = C1FlexGrid1.Rows.Count - 1
                txtDescription.Focus()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' Keeps the docking tab in step with the ribbon, with Main showing entry and Preview showing
    ''' the rendered report.
    ''' </summary>
    Private Sub C1Ribbon1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonTabMain.Selected = True Then
            C1DockingTabMain.Show()
        ElseIf RibbonTabPreview.Selected = True Then
            C1DockingTabReport.Show()
        End If
    End Sub

    Private Sub ccmdSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccmdSelectAll.Click
        For i As Integer = 0 To C1List1.ListCount - 1
            C1List1.SetSelected(i, True)
        Next
    End Sub

    ''' <summary>
    ''' Focusing the template drop-down shows the tab that holds the template radio buttons.
    ''' </summary>
    Private Sub RibbonComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1DropDownControl1.GotFocus
        C1DockingTabList.Show()
    End Sub

    ''' <summary>
    ''' Each radio-button handler returns to the main tab and copies its caption into the drop-down.
    ''' That caption is the report name that cmdprintselected_Click loads.
    ''' </summary>
    Private Sub radioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton1.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = radioButton1.Text
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton2.Text
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton3.Text
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton4.Text
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton5.Text
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton6.Text
    End Sub

    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton7.Text
    End Sub

    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton8.Text
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton9.Text
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton10.Text
    End Sub

    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton11.Text
    End Sub

    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        C1DockingTabMain.Show()
        C1DropDownControl1.Text = RadioButton12.Text
    End Sub

    ''' <summary>
    ''' Target of the delegate that cmdprintselected_Click invokes on the preview control.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1Report)
        C1PrintPreviewControl1.Document = r
    End Sub

End Class
