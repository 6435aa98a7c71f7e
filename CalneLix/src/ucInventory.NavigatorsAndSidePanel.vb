' Handles the inventory screen's commands: deleting discontinued items, filtering the inventory
' grid as text is typed, saving six lookup tables through navigator bars, and bulk price,
' department and price-group changes on rows of C1TrueDBGrid1. Tasks that need input open in
' PanelSide, which each command places on C1DockingTabPage1, loads by showing one tab page, and
' slides in from the right with TimerSignInForm; saving or going back starts TimerSignInFormClose
' to slide it out. Edits pass from the grid into POSDataSet through a binding source, are written
' by the matching table adapter, and the table is then refilled so the grid shows the stored rows.
' Group, a member of the class, carries the chosen price column to the grid reads and the per-row
' price calls. Each data handler catches its exceptions and shows them through ShowError.
Imports CalneLix.tallebex
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports CalneLix.xy
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Partial Public Class ucInventory
    Inherits UserControl

    Private Sub cmddltDiscItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddltDiscItem.Click
        ' Reads the UPC of the current row of the discontinued grid by turning the row index into
        ' a bookmark; a DBNull cell becomes an empty string, which counts as no selection.
        Dim UPC As String = C1TrueDBGrid7(C1TrueDBGrid7.RowBookmark(C1TrueDBGrid7.Row), "UPCCODE").ToString()
        If UPC = String.Empty Then
            ShowError("No item selected", "Select item")
        Else
            ' ErrorMsg returns True only when the dialog leaves its Result set, so nothing is
            ' deleted unless the user confirms.
            If ErrorMsg("Are you sure you want to delete this item? Removing this item will remove all sales History in invoices", "Delete Item") = True Then
                dbConnection.DeleteItem(UPC)
                ' Refills the Discontinued table after the delete so the grid no longer lists the
                ' removed item.
                Me.DiscontinuedTableAdapter.FillBy(Me.POSDataSet.Discontinued)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Performs the same confirmed delete as the delete button, then leaves the discontinued ribbon
    ''' tab. With no item selected it exits early and the tab stays open.
    ''' </summary>
    Private Sub cmdSaveDiscItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveDiscItems.Click
        Dim UPC As String = C1TrueDBGrid7(C1TrueDBGrid7.RowBookmark(C1TrueDBGrid7.Row), "UPCCODE").ToString()
        If UPC = String.Empty Then
            ShowError("No item selected", "Select item")
            Exit Sub
        Else
            If ErrorMsg("Are you sure you want to delete this item? Removing this item will remove all sales History in invoices", "Delete Item") = True Then
                dbConnection.DeleteItem(UPC)
                Me.DiscontinuedTableAdapter.FillBy(Me.POSDataSet.Discontinued)
            End If
        End If
        ' Hides the discontinued tab and returns to the products tab whether or not the user
        ' confirmed the delete.
        RibbonDiscontinued.Visible = False
        RibbonProducts.Selected = True
    End Sub

    ''' <summary>
    ''' Leaves the discontinued view: hides its ribbon tab, selects the products tab and shows the
    ''' main inventory page.
    ''' </summary>
    Private Sub rbtnReturnToSearch1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch1.Click
        RibbonDiscontinued.Visible = False
        RibbonProducts.Selected = True
        C1DockingTabPage1.Show()
    End Sub
    Private Sub InputButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputButton1.Click
        C1DockingTabPage1.Show()
    End Sub

    Private Sub RadialMulitpleEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialMulitpleEdit.Click
        RadialMulitpleEdit.Expanded = True
    End Sub

    ''' <summary>
    ''' Shows a modal yes/no dialog and reports the user's answer. Result is preset to True before
    ''' ShowDialog, so the answer is True unless the dialog sets Result to False. The form is
    ''' disposed on both paths once its Result has been read.
    ''' </summary>
    Private Function ErrorMsg(ByVal msg As String, ByVal header As String) As Boolean
        Dim obj As New frmError
        obj.Result = True
        obj.message = msg
        obj.Header = header
        obj.ShowDialog()
        If obj.Result Then
            obj.Dispose()
            obj = Nothing
            Return True
        Else
            obj.Dispose()
            obj = Nothing
            Return False
        End If

    End Function

    ''' <summary>
    ''' ShowError and ShowToast forward to the shared dialogs helper so every handler here reports
    ''' messages the same way.
    ''' </summary>
    Private Sub ShowError(ByVal msg As String, ByVal header As String)
        dialogs.ShowError(msg, header)
    End Sub

    Private Sub ShowToast(ByVal t_message As String, ByVal p_form As Control, ByVal t_location As eToastPosition)
        dialogs.ShowToast(t_message, p_form, t_location)
    End Sub

    ''' <summary>
    ''' Filters the inventory list on each keystroke, matching the text anywhere in the UPC or the
    ''' description. Wildcard characters are bracketed first and single quotes doubled afterwards so
    ''' typed text is matched literally in the filter expression, e.g. 50% becomes '%50[%]%'.
    ''' </summary>
    Private Sub txtWildCard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWildCard.TextChanged
        Dim search As String = EscapeLikeText(txtWildCard.Text.Trim()).Replace("'", "''")
        InventoryBindingSource.Filter = "[UPCCode] Like '%" & search & "%' OR [ItemDescription] Like '%" & search & "%'"
    End Sub

    ''' <summary>
    ''' Wraps each character that the DataView LIKE syntax treats specially in brackets so it
    ''' matches itself: "[", "]", "*" and "%". Any other character is copied unchanged, and an empty
    ''' input gives an empty string.
    ''' </summary>
    Private Function EscapeLikeText(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' The Down arrow moves focus from the search box into the inventory grid so the user can go
    ''' straight to the results.
    ''' </summary>
    Private Sub txtWildCard_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWildCard.KeyDown
        If e.KeyCode = Keys.Down Then
            C1TrueDBGrid1.Select()
            C1TrueDBGrid1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Dispatches the Department navigator's buttons. The action is the second dot-separated part
    ''' of the sender's text, e.g. "x.NavUpdate" gives "NavUpdate"; a sender with no dot throws
    ''' IndexOutOfRangeException, which the Catch shows as an error.
    ''' </summary>
    Private Sub MetroNavigation1_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation1.UC_Button1Click
        Dim msg As String

        Try
            msg = sender.ToString.Split(".")(1)
            If msg = "NavAdd" Then
                ' Adds a blank row to the Department binding source; it reaches the database only
                ' when NavUpdate is pressed.
                DepartmentBindingSource.AddNew()
            End If
            If msg = "NavUpdate" Then
                ' EndEdit commits the pending edit into the DataTable before Update sends the
                ' inserts and updates to the database, and Fill then reloads the table so the grid
                ' shows what was stored, including values set by the database.
                DepartmentBindingSource.EndEdit()
                DepartmentTableAdapter.Update(Me.POSDataSet.Department)
                ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                DepartmentBindingSource.CancelEdit()
                DepartmentTableAdapter.Fill(Me.POSDataSet.Department)
            End If
            If msg = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this item?", "Delete") Then
                    ' RemoveCurrent marks the current row deleted and Update sends the delete; the
                    ' toast shows the same text as for a save.
                    DepartmentBindingSource.RemoveCurrent()
                    DepartmentBindingSource.EndEdit()
                    DepartmentTableAdapter.Update(Me.POSDataSet.Department)
                    ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                    DepartmentBindingSource.CancelEdit()
                    DepartmentTableAdapter.Fill(Me.POSDataSet.Department)

                End If


            End If
            If msg = "NavShowAll" Then
            End If
            If msg = "NavSearch" Then
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Same navigator dispatch as the Department handler, applied to the ItemMessages table.
    ''' </summary>
    Private Sub MetroNavigation2_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation2.UC_Button1Click
        Dim msg As String

        Try
            msg = sender.ToString.Split(".")(1)
            If msg = "NavAdd" Then
                ItemMessagesBindingSource.AddNew()
            End If
            If msg = "NavUpdate" Then
                ItemMessagesBindingSource.EndEdit()
                ItemMessagesTableAdapter.Update(Me.POSDataSet.ItemMessages)
                ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                ItemMessagesBindingSource.CancelEdit()
                ItemMessagesTableAdapter.Fill(Me.POSDataSet.ItemMessages)
            End If
            If msg = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this item?", "Delete") Then
                    ItemMessagesBindingSource.RemoveCurrent()
                    ItemMessagesBindingSource.EndEdit()
                    ItemMessagesTableAdapter.Update(Me.POSDataSet.ItemMessages)
                    ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                    ItemMessagesBindingSource.CancelEdit()
                    ItemMessagesTableAdapter.Fill(Me.POSDataSet.ItemMessages)
                End If


            End If
            If msg = "NavShowAll" Then
            End If
            If msg = "NavSearch" Then
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same navigator dispatch as the Department handler, applied to the PriceGroup table.
    ''' </summary>
    Private Sub MetroNavigation3_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation3.UC_Button1Click
        Dim msg As String

        Try
            msg = sender.ToString.Split(".")(1)
            If msg = "NavAdd" Then
                PriceGroupBindingSource.AddNew()
            End If
            If msg = "NavUpdate" Then
                PriceGroupBindingSource.EndEdit()
                PriceGroupTableAdapter.Update(Me.POSDataSet.PriceGroup)
                ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                PriceGroupBindingSource.CancelEdit()
                PriceGroupTableAdapter.Fill(Me.POSDataSet.PriceGroup)
            End If
            If msg = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this item?", "Delete") Then
                    PriceGroupBindingSource.RemoveCurrent()
                    PriceGroupBindingSource.EndEdit()
                    PriceGroupTableAdapter.Update(Me.POSDataSet.PriceGroup)
                    ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                    PriceGroupBindingSource.CancelEdit()
                    PriceGroupTableAdapter.Fill(Me.POSDataSet.PriceGroup)
                End If


            End If
            If msg = "NavShowAll" Then
            End If
            If msg = "NavSearch" Then
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same navigator dispatch as the Department handler, applied to the MixandMatch table.
    ''' </summary>
    Private Sub MetroNavigation4_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation4.UC_Button1Click
        Dim msg As String

        Try
            msg = sender.ToString.Split(".")(1)
            If msg = "NavAdd" Then
                MixandMatchBindingSource.AddNew()
            End If
            If msg = "NavUpdate" Then
                MixandMatchBindingSource.EndEdit()
                MixandMatchTableAdapter.Update(Me.POSDataSet.MixandMatch)
                ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                MixandMatchBindingSource.CancelEdit()
                MixandMatchTableAdapter.Fill(Me.POSDataSet.MixandMatch)
            End If
            If msg = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this item?", "Delete") Then
                    MixandMatchBindingSource.RemoveCurrent()
                    MixandMatchBindingSource.EndEdit()
                    MixandMatchTableAdapter.Update(Me.POSDataSet.MixandMatch)
                    ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                    MixandMatchBindingSource.CancelEdit()
                    MixandMatchTableAdapter.Fill(Me.POSDataSet.MixandMatch)
                End If


            End If
            If msg = "NavShowAll" Then
            End If
            If msg = "NavSearch" Then
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same navigator dispatch as the Department handler, applied to the Category table.
    ''' </summary>
    Private Sub MetroNavigation5_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation5.UC_Button1Click
        Dim msg As String

        Try
            msg = sender.ToString.Split(".")(1)
            If msg = "NavAdd" Then
                CategoryBindingSource.AddNew()
            End If
            If msg = "NavUpdate" Then
                CategoryBindingSource.EndEdit()
                CategoryTableAdapter.Update(Me.POSDataSet.Category)
                ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                CategoryBindingSource.CancelEdit()
                CategoryTableAdapter.Fill(Me.POSDataSet.Category)
            End If
            If msg = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this item?", "Delete") Then
                    CategoryBindingSource.RemoveCurrent()
                    CategoryBindingSource.EndEdit()
                    CategoryTableAdapter.Update(Me.POSDataSet.Category)
                    ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                    CategoryBindingSource.CancelEdit()
                    CategoryTableAdapter.Fill(Me.POSDataSet.Category)
                End If


            End If
            If msg = "NavShowAll" Then
            End If
            If msg = "NavSearch" Then
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same navigator dispatch as the Department handler, applied to the ReturnCode table.
    ''' </summary>
    Private Sub MetroNavigation6_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation6.UC_Button1Click
        Dim msg As String

        Try
            msg = sender.ToString.Split(".")(1)
            If msg = "NavAdd" Then
                ReturnCodeBindingSource.AddNew()
            End If
            If msg = "NavUpdate" Then
                ReturnCodeBindingSource.EndEdit()
                ReturnCodeTableAdapter.Update(Me.POSDataSet.ReturnCode)
                ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                ReturnCodeBindingSource.CancelEdit()
                ReturnCodeTableAdapter.Fill(Me.POSDataSet.ReturnCode)
            End If
            If msg = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this item?", "Delete") Then
                    ReturnCodeBindingSource.RemoveCurrent()
                    ReturnCodeBindingSource.EndEdit()
                    ReturnCodeTableAdapter.Update(Me.POSDataSet.ReturnCode)
                    ShowToast("Record Added / Updated", Me, eToastPosition.MiddleCenter)
                    ReturnCodeBindingSource.CancelEdit()
                    ReturnCodeTableAdapter.Fill(Me.POSDataSet.ReturnCode)
                End If


            End If
            If msg = "NavShowAll" Then
            End If
            If msg = "NavSearch" Then
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Slides PanelSide in from the right 40 pixels per tick until its right edge meets the
    ''' control's right edge. With Width 1000 and a 300-wide panel the target is 700: Left 1050
    ''' steps to 1010, 970 and so on to 690, and the next tick snaps it to 700 and stops the timer.
    ''' Focus goes to txtDescription1 on every tick.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInForm.Tick
        txtDescription1.Focus()
        Dim intPosition As Integer = Me.Width - PanelSide.Width


        If PanelSide.Left <= intPosition Then
            'if the pannel is at the proper location stop the timer
            PanelSide.Left = intPosition
            TimerSignInForm.Stop()
        End If
        If PanelSide.Left > intPosition Then
            'if the pannel needs to move then move it, 40 is not that smooth a scroll!
            'to make it smoother select a lower number both TimerSignInForm and TimerSignInFormClose 
            PanelSide.Left -= 40
        End If
    End Sub

    ''' <summary>
    ''' Slides PanelSide out to the right 40 pixels per tick. Once Left reaches the control's width
    ''' it is set to Width + 50, fully off-screen, and the timer stops; from 700 with Width 1000
    ''' that takes eight steps, to 1020, then one more tick.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim intPosition As Integer = Me.Width
        If PanelSide.Left >= intPosition Then
            PanelSide.Left = intPosition + 50
            'if the pannel is at the proper location stop the timer
            TimerSignInFormClose.Stop()
        End If
        If PanelSide.Left < intPosition Then
            'if the pannel needs to move then move it, 40 is not that smooth a scroll!
            PanelSide.Left += 40
        End If
    End Sub

    ''' <summary>
    ''' Opens the side panel on the main inventory options page: PanelSide is placed on
    ''' C1DockingTabPage1 and brought above the grid before the slide-in timer starts, and TabMain
    ''' chooses which page the panel shows.
    ''' </summary>
    Private Sub cmdInvSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInvSC.Click
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TimerSignInForm.Start()

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TabMain.Show()

        C1NavBarInventory.Expanded = True

    End Sub

    ''' <summary>
    ''' Opens the side panel on TabMain without expanding the inventory nav bar.
    ''' </summary>
    Private Sub cmdShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShortcut.Click


        TabMain.Show()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TimerSignInForm.Start()

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens the side panel on the amount-adjust page and expands the price-change nav bar, which
    ''' cmdSavePriceChange then applies to the selected rows.
    ''' </summary>
    Private Sub chkShowONSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowONSite.Click

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TimerSignInForm.Start()

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TabAdjustAmount.Show()

        C1NavBarPriceChange.Expanded = True
    End Sub

    ''' <summary>
    ''' Opens the side panel on the change-department page, which cmdSaveDepartmentName applies.
    ''' </summary>
    Private Sub cmdChangeDepartmentMenu_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles cmdChangeDepartmentMenu.Click
        TabChangeDept.Show()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TimerSignInForm.Start()

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens the side panel on the inventory options page where the export path and show-all
    ''' setting are edited.
    ''' </summary>
    Private Sub RibbonListItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonListItem1.Click
        TabInventoryOptions.Show()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
        TimerSignInForm.Start()

        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
    End Sub

    ''' <summary>
    ''' Exports the inventory grid to an .xls file named with today's date in the saved export
    ''' folder. With no folder saved it offers to open the options panel and exits in both cases
    ''' without exporting, so the user must save a folder and click again.
    ''' </summary>
    Private Sub cmdExportExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportExcel.Click
        Dim ExportPath As String
        Try
            ExportPath = My.Settings.InventoryFormExportPath
            If ExportPath = String.Empty Then
                If ErrorMsg("File Path has not been set. Would you like to set it now? ", "Export") Then
                    TabInventoryOptions.Show()
                    PanelSide.Parent = C1DockingTabPage1
                    PanelSide.BringToFront()
                    TimerSignInForm.Start()

                    PanelSide.Parent = C1DockingTabPage1
                    PanelSide.BringToFront()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If
            ' Only "/" is stripped from the short date, so a culture whose short date uses "." or
            ' "-" keeps those characters in the file name. The folder and the file name are joined
            ' as a path, so the file is written inside the folder.
            C1TrueDBGrid1.ExportToExcel(System.IO.Path.Combine(ExportPath, "Inventory" & DateTime.Today.ToShortDateString().Replace("/", "") & ".xls"))
            ' ShowError is only the dialog used here; reaching this line means the export
            ' finished.
            ShowError("File Saved", "Export")
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the export folder and the show-all choice to user settings; Save persists them for
    ''' later sessions, then the panel slides out.
    ''' </summary>
    Private Sub cmdSaveInvOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveInvOptions.Click
        My.Settings.InventoryFormExportPath = txtExportPath.Text
        My.Settings.InventoryFormShowAllData = chkShowAll.Checked
        My.Settings.Save()
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Applies the panel's price change to every selected row of the inventory grid, in the column
    ''' chosen in ComboBox1. An option button picks the mode: an amount from txtPrice, a percent
    ''' from txtPercent, or, when neither of the first two is checked, a fixed price from txtFixed.
    ''' </summary>
    Private Sub cmdSavePriceChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSavePriceChange.Click
        Dim i As Integer
        Dim curr As Double
        Dim upcC As String


        Dim percent As Double
        Dim upcP As String


        Dim minu As Integer
        Dim fixed As Double
        Dim upcPr As String


        Try
            ' Maps the combo text to the inventory column name held in Group, e.g. "Price Group 3"
            ' gives "PriceThree" and "Cost 2" gives "Cost2". When the text matches none of these,
            ' Group keeps the value it already had.
            If ComboBox1.Text = "Price Group 1" Then
                Group = "Price"

            ElseIf ComboBox1.Text = "Price Group 2" Then
                Group = "PriceTwo"

            ElseIf ComboBox1.Text = "Price Group 3" Then
                Group = "PriceThree"

            ElseIf ComboBox1.Text = "Price Group 4" Then
                Group = "PriceFour"

            ElseIf ComboBox1.Text = "Price Group 5" Then
                Group = "PriceFive"

            ElseIf ComboBox1.Text = "Price Group 6" Then
                Group = "PriceSix"

            ElseIf ComboBox1.Text = "Price Group 7" Then
                Group = "PriceSeven"

            ElseIf ComboBox1.Text = "Price Group 8" Then
                Group = "PriceEight"

            ElseIf ComboBox1.Text = "Price Group 9" Then
                Group = "PriceNine"

            ElseIf ComboBox1.Text = "Price Group 10" Then
                Group = "PriceTen"

            ElseIf ComboBox1.Text = "Cost 1" Then
                Group = "Cost"


            ElseIf ComboBox1.Text = "Cost 2" Then
                Group = "Cost2"
            End If

            If RadioButton1.Checked = True Then

                For i = 0 To Me.C1TrueDBGrid1.SelectedRows.Count - 1
                    upcC = C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), "UPCCode")
                    curr = Convert.ToDouble(C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), Group))
                    ChangeByPrice(upcC, curr, Convert.ToDouble(txtPrice.Value), Group)

                Next
            ElseIf RadioButton2.Checked = True Then

                For i = 0 To Me.C1TrueDBGrid1.SelectedRows.Count - 1
                    upcP = C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), "UPCCode")
                    percent = Convert.ToDouble(C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), Group))
                    ' The percent text may include a sign, so "%" is removed before conversion,
                    ' e.g. "15%" gives 15.
                    ChangeByPercentage(upcP, percent, Convert.ToDouble(txtPercent.Text.Replace("%", "")), Group)

                Next
            Else
                minu = Me.C1TrueDBGrid1.SelectedRows.Count - 1
                For i = 0 To Me.C1TrueDBGrid1.SelectedRows.Count - 1
                    upcPr = C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), "UPCCode")
                    fixed = Convert.ToDouble(C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), Group))
                    ' In the fixed mode 0 is passed as the current value and the fixed amount as
                    ' the change.
                    ChangeByPrice(upcPr, 0, Convert.ToDouble(txtFixed.Value), Group)

                Next

            End If
            ' After the per-row calls, pending grid edits are committed and saved, and the table
            ' is reloaded without images. This also runs when no rows are selected, and the panel
            ' then slides out.
            InventoryBindingSource.EndEdit()
            InventoryTableAdapter.Update(Me.POSDataSet.Inventory)
            InventoryTableAdapter.FillNoImage(Me.POSDataSet.Inventory)
            TimerSignInFormClose.Start()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ' Each price box is enabled with its option: an amount, a percent or a fixed price.
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        txtPrice.Enabled = RadioButton1.Checked
        txtPercent.Enabled = RadioButton2.Checked
        txtFixed.Enabled = RadioButton3.Checked
    End Sub

    ''' <summary>
    ''' Moves the selected items to the department named in cmboDepartmentName. With more than one
    ''' selected row all of them are used; otherwise only the grid's current row is, even when a
    ''' single other row is selected.
    ''' </summary>
    Private Sub cmdSaveDepartmentName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveDepartmentName.Click
        Try
            Dim upc As String
            Dim str As String
            Dim obj As New List(Of String)
            If C1TrueDBGrid1.SelectedRows.Count > 1 Then
                For i As Integer = 0 To C1TrueDBGrid1.SelectedRows.Count - 1
                    obj.Add(C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), "UPCCode"))
                Next
            Else
                str = C1TrueDBGrid1(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "DepartmentId")
                obj.Add(C1TrueDBGrid1(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "UPCCode"))
            End If
            upc = ""
            ' Builds a quoted, comma-separated UPC list with single quotes doubled, e.g. 123 and
            ' O'K give '123','O''K'. The list always has at least one entry, so there is always a
            ' trailing comma to remove.
            For Each i As String In obj
                upc = upc & "'" & i.Replace("'", "''") & "',"
            Next
            upc = upc.Remove(upc.Length - 1, 1)

            dbConnection.ChangeDepartment(upc, cmboDepartmentName.Text)

            ' Commits and saves any pending grid edits, then reloads the table without images so
            ' the grid shows the new departments.
            InventoryBindingSource.EndEdit()
            InventoryTableAdapter.Update(Me.POSDataSet.Inventory)
            InventoryTableAdapter.FillNoImage(Me.POSDataSet.Inventory)
            TimerSignInFormClose.Start()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected items to a price group, choosing rows the same way as the department
    ''' change and building the same quoted UPC list.
    ''' </summary>
    Private Sub cmdChangePriceGroup1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangePriceGroup1.Click
        Try
            Dim upc As String

            Dim obj As New List(Of String)
            If C1TrueDBGrid1.SelectedRows.Count > 1 Then
                For i As Integer = 0 To C1TrueDBGrid1.SelectedRows.Count - 1
                    obj.Add(C1TrueDBGrid1(Me.C1TrueDBGrid1.SelectedRows(i), "UPCCode"))
                Next
            Else

                obj.Add(C1TrueDBGrid1(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "UPCCode"))
            End If
            upc = ""
            For Each i As String In obj
                upc = upc & "'" & i.Replace("'", "''") & "',"
            Next
            upc = upc.Remove(upc.Length - 1, 1)

            ' The price group value is the text of the combo's first column for its current row,
            ' not the combo's displayed text.
            dbConnection.ChangePriceGroup(upc, cmboChangePriceGroup.Columns(0).Text)
            InventoryBindingSource.EndEdit()
            InventoryTableAdapter.Update(Me.POSDataSet.Inventory)
            InventoryTableAdapter.FillNoImage(Me.POSDataSet.Inventory)
            TimerSignInFormClose.Start()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Puts the chosen folder in the export path box; it is saved only when the options are saved.
    ''' </summary>
    Private Sub cmdfolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfolder.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            txtExportPath.Text = FolderBrowserDialog1.SelectedPath.ToString()
        End If
    End Sub

    Private Sub RibbonGroup2_DialogLauncherClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonGroup2.DialogLauncherClick

    End Sub

    ''' <summary>
    ''' Going back only slides the side panel out; nothing entered in it is saved.
    ''' </summary>
    Private Sub cmdSignInBack_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Entering the ribbon closes and hides the radial menu so it does not stay over the ribbon.
    ''' </summary>
    Private Sub C1Ribbon1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.MouseEnter
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the grid's filter bar; the button text always names what the next click will do.
    ''' </summary>
    Private Sub cmdEnableFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnableFilter.Click
        If C1TrueDBGrid1.FilterBar = True Then
            C1TrueDBGrid1.FilterBar = False
            cmdEnableFilter.Text = "Enable Filter Bar"
        Else
            C1TrueDBGrid1.FilterBar = True
            cmdEnableFilter.Text = "Disable Filter Bar"
        End If
    End Sub


End Class
