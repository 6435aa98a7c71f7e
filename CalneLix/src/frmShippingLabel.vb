Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

''' <summary>
''' Prints a shipping label with the ship-to address of the invoice's customer.
''' </summary>
Public Class frmShippingLabel
    ''' <summary>
    ''' Set by the caller before the form is shown; the load handler looks up the customer by this
    ''' ID.
    ''' </summary>
    Public CustID As Integer
    Public InvoiceID As String
    Dim dialogs As New ErrorMsg

    Private Sub frmShippingLabel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim strSQL As String = "SELECT CompanyName, NameShip, AttentionShip, StreetShip, CityShip, StateShip, ZipCodeShip FROM Customers WHERE CustomerID = @CustID"
            Dim ds As DataSet = SqlHelper.ExecuteDataset(tallebex.dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@CustID", CustID))
            ' When no customer matches, the label box is left empty, but the invoice line below is
            ' still filled in.
            If ds.Tables(0).Rows.Count = 0 Then
                txtLabel.Text = String.Empty
            Else
                Dim r As DataRow = ds.Tables(0).Rows(0)
                ' A null column converts to an empty string, so a missing ship-to name also falls
                ' back to the company name.
                Dim name As String = If(r("NameShip").ToString <> String.Empty, r("NameShip").ToString, r("CompanyName").ToString)
                txtLabel.Text = name & vbCrLf
                If r("AttentionShip").ToString <> String.Empty Then txtLabel.Text &= "Attn: " & r("AttentionShip").ToString & vbCrLf
                ' A row with street "12 Main St", city "Dover", state "DE" and zip "19901" gives
                ' the final line "Dover, DE 19901".
                txtLabel.Text &= r("StreetShip").ToString & vbCrLf & r("CityShip").ToString & ", " & r("StateShip").ToString & " " & r("ZipCodeShip").ToString
            End If
            lblInvoice.Text = "Invoice #: " & InvoiceID
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            ' Print raises PrintPage and returns before the next line runs. If it throws, the form
            ' stays open.
            PrintDocument1.Print()
            Me.Close()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Printer Error")
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim x As Single = e.MarginBounds.Left
        Dim y As Single = e.MarginBounds.Top
        Using small As New Font("Arial", 9), large As New Font("Arial", 16, FontStyle.Bold)
            e.Graphics.DrawString("SHIP TO:", small, Brushes.Black, x, y)
            ' Leaves a blank line of the small font between the heading and the address.
            y += small.GetHeight(e.Graphics) * 2
            e.Graphics.DrawString(txtLabel.Text, large, Brushes.Black, x, y)
            ' Moves down one large-font height for each line of the label box plus one blank line.
            ' Three address lines move it four heights.
            y += large.GetHeight(e.Graphics) * (txtLabel.Lines.Length + 1)
            e.Graphics.DrawString(lblInvoice.Text, small, Brushes.Black, x, y)
        End Using
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
