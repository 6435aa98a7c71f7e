' Runs the customer screen: it starts a background worker, opens customer add and edit dialogs,
' and rescales the customer grid. When the screen is shown it resets both date pickers to today,
' then switches to the history tab if IsHistoryOnly is set. A mouse-up on the grid opens a radial
' menu at the pointer, and a double click closes that menu and opens the edit dialog. Every zoom
' button calls zoom with a fixed factor. zoom rescales from saved baseline sizes, so repeated
' zooms do not compound.
Imports CalneLix.xy

Partial Public Class ucCustomers
    Inherits System.Windows.Forms.UserControl

    Public WithEvents lblCustomerName As C1.Win.C1Ribbon.RibbonLabel
    Public WithEvents LabelAddress As C1.Win.C1Ribbon.RibbonLabel

    Public Sub Shown()

        Try
            ' This turns off WinForms cross-thread access checks for the whole process. It is set
            ' before the background worker starts below.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            Me.C1DockingTab1.ShowTabs = False

            ' RunWorkerAsync throws if the worker is still busy. Here that exception is caught and
            ' shown as a Software Error dialog.
            BackgroundWorker1.RunWorkerAsync()

            ' Converting today to a short date string and back with the current culture gives
            ' today's date at midnight.
            C1DateEdit1.Value = CDate(Date.Today.ToShortDateString)
            C1DateEdit2.Value = CDate(Date.Today.ToShortDateString)

            ' In history-only mode the customer tab is hidden and the history tab is shown and
            ' selected.
            If IsHistoryOnly = True Then

                RibbonTabCustomer.Visible = False
                RibbonTabHistory.Visible = True
                RibbonTabHistory.Selected = True
                TabHistory.Show()
            End If

            txtWildCard.TextBox.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    
#Region "New Customer Buttons"

    Private Sub cmdAddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCustomer.Click

        Dim frmNewCustomer As New frmCustomerInput

        ' The dialog is modal, so the worker below only restarts after the user closes it, which
        ' picks up any newly added customer.
        frmNewCustomer.AddNew = True
        frmNewCustomer.txtCustomerNumber.Focus()
        frmNewCustomer.ShowDialog()
        frmNewCustomer.Dispose()
        frmNewCustomer = Nothing
        IsHistoryOnly = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub cmdEditCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditCustomer.Click

        ' Editing is refused for the selected grid row whose CustomerID is 1.
        If Me.GridCustomers.Item(Me.GridCustomers.RowBookmark(Me.GridCustomers.Row), "CustomerID") = "1" Then
            dialogs.ShowError("You can not edit the Walk In Customer this is by default", "Software Error")
            Exit Sub
        End If

        Dim frmNewCustomer As New frmCustomerInput
        ' The filter is built from the selected row's ID, for example "Customerid =42", so the
        ' dialog's binding source exposes only that customer.
        frmNewCustomer.CustomersBindingSource.Filter = "Customerid =" & Me.GridCustomers.Item(Me.GridCustomers.RowBookmark(Me.GridCustomers.Row), "CustomerID")
        frmNewCustomer.ShowDialog()
        frmNewCustomer.Dispose()
        frmNewCustomer = Nothing

    End Sub

    ''' <summary>
    ''' The navigation handlers move the current position of CustomersBindingSource to the first,
    ''' previous, next or last record.
    ''' </summary>
    Private Sub cmdCustomerFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CustomersBindingSource.MoveFirst()

    End Sub

#End Region

    Private Sub GridCustomers_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmdEditCustomer_Click(sender, e)
    End Sub

    Private Sub cmdCustomerBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CustomersBindingSource.MovePrevious()
    End Sub

    Private Sub cmdCustomernext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CustomersBindingSource.MoveNext()
    End Sub

    Private Sub cmdCustomerLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CustomersBindingSource.MoveLast()
    End Sub

    Private Sub GridCustomers_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridCustomers.DoubleClick
        ' The radial menu is closed here because the first click's MouseUp has already opened it
        ' before the edit dialog appears.
        Me.radialMenu1.IsOpen = False
        cmdEditCustomer_Click(sender, e)
    End Sub

    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click

        ' Both branches hide the radial menu. The only difference is whether returntomain is
        ' called on mainform1 (history-only) or on mainform.
        If IsHistoryOnly = True Then
            radialMenu1.Visible = False
            mainform1.returntomain()
        Else

            radialMenu1.Visible = False
            mainform.returntomain()
        End If
    End Sub

#Region "Zoom"

    ''' <summary>
    ''' Sizes are always taken from the baseline fields and never from the grid's current values, so
    ''' zoom(2) followed by zoom(0.5) gives half-size, not full size. With a baseline row height of
    ''' 20, a factor of 1.25 gives CInt(25) = 25.
    ''' </summary>
    Private Sub zoom(ByVal pcnt As Single)

        Me.GridCustomers.RowHeight = CInt(Me._rowHeight * pcnt)
        Me.GridCustomers.RecordSelectorWidth = CInt(Me._recSelWidth * pcnt)

        ' A new Font is built on each call with the same family and a size of _fontSize times the
        ' factor.
        Me.GridCustomers.Styles("Normal").Font = New Font(Me.GridCustomers.Styles("Normal").Font.FontFamily, Me._fontSize * pcnt)

        Dim col As C1.Win.C1TrueDBGrid.C1DisplayColumn
        ' Baseline column widths are captured only on the first call, from whatever widths the
        ' columns have at that moment. Later zooms scale those saved values.
        If Me._colWidths.Count = 0 Then
            For Each col In Me.GridCustomers.Splits(0).DisplayColumns
                Me._colWidths.Add(CSng(col.Width))
            Next
        End If

        Dim i As Integer
        ' The loop needs _colWidths to hold at least as many entries as there are display columns.
        ' CInt rounds half to even, so a baseline of 75 at 0.5 gives 37.5, which becomes 38.
        For i = 0 To Me.GridCustomers.Splits(0).DisplayColumns.Count - 1

            Me.GridCustomers.Splits(0).DisplayColumns(i).Width _
                = CInt(CSng(Me._colWidths.Item(i)) * pcnt)
        Next
    End Sub

    Private Sub rbtnZoom10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom10.Click
        ' Each zoom handler applies its factor and clears Pressed on the other zoom buttons, so
        ' only the clicked one stays highlighted.
        zoom(0.1)
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom100.Click
        zoom(1)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom125.Click
        zoom(1.25)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom150.Click
        zoom(1.5)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom200.Click
        zoom(2.0F)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom25.Click
        zoom(0.25)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False

        ' This handler sets its own button's Pressed to True explicitly, while the other handlers
        ' leave their own button's state to the click.
        rbtnZoom25.Pressed = True
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom50.Click
        zoom(0.5)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoom500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom500.Click
        zoom(5)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False

    End Sub

    Private Sub rbtnZoom75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom75.Click
        zoom(0.75)
        rbtnZoom10.Pressed = False
        rbtnZoomFitToWindow.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

    Private Sub rbtnZoomFitToWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow.Click
        ' Fit to window applies a factor of 1, the same scaling as the 100 percent button.
        zoom(1)
        rbtnZoom10.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub

#End Region

    Private Sub GridCustomers_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridCustomers.MouseMove

        ' Only while the pointer is over the data area, the previously tracked row is repainted,
        ' rowIndex is moved to the row under the pointer, and that row is repainted too. This way
        ' any drawing that depends on rowIndex follows the mouse.
        If Me.GridCustomers.PointAt(e.X, e.Y) = C1.Win.C1TrueDBGrid.PointAtEnum.AtDataArea Then
            Me.GridCustomers.RefreshRow(rowIndex)
            rowIndex = Me.GridCustomers.RowContaining(e.Y)
            Me.GridCustomers.RefreshRow(rowIndex)
        End If

    End Sub


    Private Sub GridCustomers_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridCustomers.MouseUp

        ' While a filter is active, the radial menu is not opened.
        If Me.GridCustomers.FilterActive Then
            Exit Sub
        End If

        ' MousePosition is in screen coordinates, so the menu opens where the pointer was
        ' released.
        radialMenu1.MenuLocation = MousePosition
        radialMenu1.IsOpen = True
    End Sub
End Class
