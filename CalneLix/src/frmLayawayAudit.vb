''' <summary>
''' Shows unpaid layaways, and for the order the user double-clicks it loads that order's detail
''' lines and payments. Pressing Delete on a detail line lowers the order's RemainingAmount in the
''' grid and queues the line's product and quantity in deletedItems. The update button then sends
''' the queued quantities to UpdateOnHand and saves the new remaining amount and the detail table.
''' Double-clicking another order discards the queue and any unsaved Layaway edits, so the expected
''' order is double-click, then Delete, then update.
''' </summary>
Public Class frmLayawayAudit

    ''' <summary>
    ''' One pending stock return, holding the detail line's ProductId and Qty to pass to
    ''' UpdateOnHand.
    ''' </summary>
    Private Structure Item
        Dim UpcCode As String
        Dim Qty As Double
    End Structure

    Private deletedItems As New List(Of Item)
    ''' <summary>
    ''' Has no Handles clause; the form's load work is done in frmLayawayAudit_Load_1.
    ''' </summary>
    Private Sub frmLayawayAudit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

  

    Private Sub C1TrueDBGrid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1TrueDBGrid1.Click

    End Sub

    Private Sub C1TrueDBGrid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1TrueDBGrid1.DoubleClick
        Try
            ' Deletions not yet saved by Update are dropped along with their balance changes.
            deletedItems.Clear()
            ' Undoes the RemainingAmount edits made by the Delete handler, so they are dropped
            ' together with the cleared queue.
            Me.POSDataSet1.Layaway.RejectChanges()
            LayawayDetailsTableAdapter.Fill(Me.POSDataSet1.LayawayDetails)
            ' Both filters take the current row's InvoiceID, but details match it on OrderId and
            ' payments on InvoiceID.
            LayawayDetailsBindingSource.Filter = "OrderId='" & C1TrueDBGrid1(C1TrueDBGrid1.Row, "InvoiceID") & "'"
            LayawayPaymentsTableAdapter.Fill(Me.POSDataSet1.LayawayPayments)
            LayawayPaymentsBindingSource.Filter = "InvoiceID='" & C1TrueDBGrid1(C1TrueDBGrid1.Row, "InvoiceID") & "'"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmLayawayAudit_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LayawayTableAdapter.Fill(Me.POSDataSet1.Layaway)
        Me.LayawayBindingSource.Filter = "Paid=False"

    End Sub

    Private Sub cmdupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdate.Click
        Try

            ' If any call throws, the list is not cleared.
            For i As Integer = 0 To deletedItems.Count - 1
                Dim deletedItem As Item
                deletedItem = deletedItems(i)
                tallebex.dbConnection.UpdateOnHand(deletedItem.UpcCode, deletedItem.Qty)
            Next
            deletedItems.Clear()

            ' Read before the refill below, which reloads the table and discards this in-grid
            ' edit.
            Dim remainingAmount As Double = Convert.ToDouble(C1TrueDBGrid1(C1TrueDBGrid1.Row, "RemainingAmount"))
            tallebex.dbConnection.UpdateLayawayRemainingAmount(C1TrueDBGrid1(C1TrueDBGrid1.Row, "InvoiceId"), remainingAmount)

            LayawayTableAdapter.Fill(Me.POSDataSet1.Layaway)
            LayawayBindingSource.Filter = "Paid=False"

            ' Commits any pending grid edit so Update sends the detail changes to the database.
            LayawayDetailsBindingSource.EndEdit()
            LayawayDetailsTableAdapter.Update(Me.POSDataSet1.LayawayDetails)

            ' Payments are only reloaded here, never saved.
            LayawayPaymentsTableAdapter.Fill(Me.POSDataSet1.LayawayPayments)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub C1FlexGrid3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid3.KeyDown
        Try
            If (e.KeyCode = Keys.Delete) Then

                'Remove Amount

                Dim Qty As Double = Convert.ToDouble(C1FlexGrid3(C1FlexGrid3.Row, "Qty"))
                Dim LineTotal As Double
                Dim UnitPrice As Double = Convert.ToDouble(C1FlexGrid3(C1FlexGrid3.Row, "UnitPrice"))
                Dim Tax1 As Double = Convert.ToDouble(C1FlexGrid3(C1FlexGrid3.Row, "TaxRate1"))
                Dim Tax2 As Double = Convert.ToDouble(C1FlexGrid3(C1FlexGrid3.Row, "TaxRate2"))
                Dim Tax3 As Double = Convert.ToDouble(C1FlexGrid3(C1FlexGrid3.Row, "TaxRate3"))
                Dim Tax4 As Double = Convert.ToDouble(C1FlexGrid3(C1FlexGrid3.Row, "TaxRate4"))

                ' Tax columns are added as amounts, not applied as rates: Qty 2, UnitPrice 5,
                ' taxes 0.5 and 0.3 give 10.8.
                LineTotal = Qty * UnitPrice + Tax1 + Tax2 + Tax3 + Tax4

                'Return Product
                Dim deletedItem As New Item
                deletedItem.UpcCode = C1FlexGrid3(C1FlexGrid3.Row, "ProductId")
                deletedItem.Qty = Qty

                ' Changes only the grid value; cmdupdate_Click writes it to the database.
                C1TrueDBGrid1(C1TrueDBGrid1.Row, "RemainingAmount") = Convert.ToDouble(C1TrueDBGrid1(C1TrueDBGrid1.Row, "RemainingAmount")) - LineTotal

                deletedItems.Add(deletedItem)


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
