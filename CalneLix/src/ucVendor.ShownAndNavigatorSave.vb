' Sets up and runs a maintenance screen for vendors and sales reps. Shown binds two navigation
' bars to the vendor and sales-rep binding sources, fills both tables of the shared POSDataSet and
' closes the main form's waiting form, so it must run before the navigation buttons have rows to
' work on. Each navigation click takes a command name from the sender's text and adds, saves,
' deletes or reloads rows. Saves always run EndEdit, then the adapter's Update, then Fill, so
' pending edits reach the database and the grid then shows the stored rows.
Imports C1.Win.C1Ribbon
Imports DevComponents.DotNetBar

Partial Public Class ucVendor
    Inherits System.Windows.Forms.UserControl

    ''radial menu 

    Public Sub Shown()
        Try


            MetroNavigation1.Bind = VendorsBindingSource
            MetroNavigation2.Bind = SalesRepsBindingSource

            MetroNavigation1.PanelShowAll.Visible = True

            C1DockingTab1.ShowTabs = False

            ' The side panel is made 20 pixels taller than the docking tab and is placed 50 pixels
            ' past the control's right edge, so it starts out of view.
            PanelSide.Height = (C1DockingTab1.Height + 20)
            PanelSide.Left = (Me.Width + 50)
            C1DateEdit1.Text = Today.Date
            C1DateEdit2.Text = Today.Date


            VendorsTableAdapter.Fill(POSDataSet.Vendors)
            SalesRepsTableAdapter.Fill(POSDataSet.SalesReps)

            ' This shared property turns off the cross-thread access check for every control in
            ' the process, not only this one.
            Control.CheckForIllegalCrossThreadCalls = False

            mainform.closeWaitingForm()

        Catch ex As Exception 'Program error
            ' Any failure above skips the remaining steps and is shown in a message dialog
            ' instead, once the waiting form is closed.
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")

        End Try

    End Sub

  

    ''' <summary>
    ''' The waiting form closes whether the worker finished normally, was cancelled or failed,
    ''' because the event arguments are not checked.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.mainform.closeWaitingForm()
    End Sub

  
    Private Sub C1Ribbon1_MouseEnter(sender As Object, e As EventArgs) Handles C1Ribbon1.MouseEnter
        ' Setting both properties collapses the radial menu and also hides it once the pointer
        ' reaches the ribbon.
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
    End Sub

    ''' <summary>
    ''' The form's Result is preset to True, so the function returns True unless frmError sets
    ''' Result to False before its modal dialog closes; the form is disposed on both paths.
    ''' </summary>
    Private Function ErrorMsg(ByVal msg As String, ByVal header As String) As Boolean
        Dim f As New frmError
        f.Result = True
        f.message = msg
        f.Header = header
        f.ShowDialog()
        If f.Result = False Then
            f.Dispose()
            f = Nothing
            Return False
        Else
            f.Dispose()
            f = Nothing
            Return True
        End If

    End Function

    Private Sub RadialMenuEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialMenuEdit.Click
        ' The edit command reuses the customer edit handler with the same sender and arguments.
        cmdEditCustomer_Click(sender, e)

    End Sub
    Private Sub MetroNavigation1_UC_Button1Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MetroNavigation1.UC_Button1Click
        Try
            Dim sParts() As String
            Dim dirname As String

            ' The command is the text after the first dot: "Nav.NavAdd" gives "NavAdd", and any
            ' further dots are ignored. Text without a dot makes sParts(1) throw, which the Catch
            ' below shows as an error.
            sParts = sender.ToString.Split(".")

            dirname = sParts(1)

            If dirname = "NavAdd" Then
                VendorsBindingSource.AddNew()
                txtName.Focus()
            End If

            If dirname = "NavUpdate" Then

                ' EndEdit commits the current row's pending edits into the DataTable, so Update
                ' can see them.
                VendorsBindingSource.EndEdit()
                VendorsTableAdapter.Update(POSDataSet.Vendors)
                dialogs.ShowToast("Record Updated", Me, eToastPosition.MiddleCenter)
                VendorsTableAdapter.Fill(POSDataSet.Vendors)
                ' After a save, the vendor ribbon tab and docking tab are brought to the front.
                RibbonTabVendor.Selected = True
                C1DockingTabVendor.Select()
                C1DockingTabVendor.Show()
            End If


            If dirname = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this Vendor?", "Delete Vendor") Then
                    ' RemoveCurrent marks the row as deleted in the DataTable, and the following
                    ' Update sends that delete to the database.
                    VendorsBindingSource.RemoveCurrent()

                    VendorsBindingSource.EndEdit()
                    VendorsTableAdapter.Update(POSDataSet.Vendors)
                    dialogs.ShowToast("Record Updated", Me, eToastPosition.MiddleCenter)
                    VendorsBindingSource.CancelEdit()
                    VendorsTableAdapter.Fill(POSDataSet.Vendors)
                End If
            End If


            If dirname = "NavShowAll" Then
                VendorsTableAdapter.Fill(POSDataSet.Vendors)
            End If

            If dirname = "NavSearch" Then

            End If


        Catch ex As Exception 'Program error
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the vendor handler for sales reps, but adding a row does not move focus to any
    ''' field.
    ''' </summary>
    Private Sub MetroNavigation2_UC_Button1Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MetroNavigation2.UC_Button1Click
        Try
            Dim sParts() As String
            Dim dirname As String

            sParts = sender.ToString.Split(".")

            dirname = sParts(1)

            If dirname = "NavAdd" Then
                SalesRepsBindingSource.AddNew()

            End If

            If dirname = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete this Rep?", "Delete Rep") Then
                    SalesRepsBindingSource.RemoveCurrent()

                    SalesRepsBindingSource.EndEdit()
                    SalesRepsTableAdapter.Update(POSDataSet.SalesReps)
                    dialogs.ShowToast("Record Updated", Me, eToastPosition.MiddleCenter)
                    SalesRepsBindingSource.CancelEdit()
                    SalesRepsTableAdapter.Fill(POSDataSet.SalesReps)
                End If

            End If


            If dirname = "NavUpdate" Then
                SalesRepsBindingSource.EndEdit()
                SalesRepsTableAdapter.Update(POSDataSet.SalesReps)
                dialogs.ShowToast("Record Updated", Me, eToastPosition.MiddleCenter)
                SalesRepsBindingSource.CancelEdit()
                SalesRepsTableAdapter.Fill(POSDataSet.SalesReps)
            End If


            If dirname = "NavShowAll" Then
                SalesRepsTableAdapter.Fill(POSDataSet.SalesReps)
            End If

            If dirname = "NavSearch" Then

            End If


        Catch ex As Exception 'Program error
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    ''' <summary>
    ''' Returns the view to the vendor docking tab.
    ''' </summary>
    Private Sub cmReturn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmReturn1.Click
        C1DockingTabVendor.Select()
        C1DockingTabVendor.Show()
    End Sub

    Private Delegate Sub printreport()
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)
End Class
