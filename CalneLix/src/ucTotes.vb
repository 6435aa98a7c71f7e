''' <summary>
''' Lists customers with their tote counts and saves any "totes received" values the user enters.
''' Shown fills the grid and then closes the main screen's waiting form, so mainform must be set
''' before Shown is called. The edit button saves each entered value and then reloads the grid,
''' while the back control returns to the main screen.
''' </summary>
Public Class ucTotes
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub Shown()
        Try
            UpdateGrid()
            mainform.closeWaitingForm()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub UpdateGrid()
        Try
            ' Unbinding and clearing the rows first means each reload replaces the grid's contents
            ' instead of adding to them.
            C1TrueDBGrid1.SetDataBinding()
            C1TrueDBGrid1.Rows.Clear()
            Dim Customers As DataTable = tallebex.dbConnection.GetTotes()
            For i As Integer = 0 To Customers.Rows.Count - 1
                Dim row As DataRow = C1TrueDBGrid1.NewRow()
                ' Values are placed by column position, so the grid's first seven columns must
                ' stay in this order.
                row(0) = Customers.Rows(i).Item("CustomerID")
                row(1) = Customers.Rows(i).Item("CustomerNumber")
                row(2) = Customers.Rows(i).Item("CompanyName")
                row(3) = Customers.Rows(i).Item("Phone")
                row(4) = Customers.Rows(i).Item("StreetShip")
                row(5) = Customers.Rows(i).Item("CityShip")
                row(6) = Customers.Rows(i).Item("Totes")
                C1TrueDBGrid1.Rows.Add(row)
            Next
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    Private Sub cmdedit_Click(sender As System.Object, e As System.EventArgs) Handles cmdedit.Click
        For i As Integer = 0 To C1TrueDBGrid1.RowCount - 1
            ' Rows where TotesReceived is empty are skipped, so only rows the user filled in are
            ' saved.
            If C1TrueDBGrid1.Item(i, "TotesReceived").ToString <> String.Empty Then
                Dim TotesReceived As String = CStr(C1TrueDBGrid1.Item(i, "TotesReceived"))
                Dim CustomerID As String = CStr(C1TrueDBGrid1.Item(i, "CustomerID"))
                tallebex.dbConnection.UpdateCustomerTotes(TotesReceived, CustomerID)
            End If
        Next

        ' Reloading after saving shows the tote counts as they now stand in the database.
        UpdateGrid()
    End Sub
   
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
