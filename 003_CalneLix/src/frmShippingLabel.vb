Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

''' <summary>
''' Prints the ship-to address of the invoice's customer on the shipping-label printer.
''' </summary>
Public Class frmShippingLabel
    Inherits System.Windows.Forms.Form

    Public CustID As Integer
    Public InvoiceID As String

    Private ReadOnly txtLabel As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .Font = New Font("Arial", 14.0!)}
    Private WithEvents cmdPrint As New Button With {.Text = "Print", .Dock = DockStyle.Bottom}
    Private WithEvents PrintDocument1 As New Printing.PrintDocument

    Public Sub New()
        Me.Text = "Shipping Label"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(380, 240)
        Controls.Add(txtLabel)
        Controls.Add(cmdPrint)
    End Sub

    Private Sub frmShippingLabel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable = SqlHelper.ExecuteDataset(tallebex.dbConnection.SqlConn, CommandType.Text, "SELECT CompanyName, StreetShip, CityShip, StateShip, ZipCodeShip FROM Customers WHERE CustomerID = @CustomerID", New SqlParameter("@CustomerID", CustID)).Tables(0)
        If dt.Rows.Count > 0 Then
            Dim c As DataRow = dt.Rows(0)
            txtLabel.Text = c("CompanyName").ToString & vbCrLf & c("StreetShip").ToString & vbCrLf & c("CityShip").ToString & ", " & c("StateShip").ToString & " " & c("ZipCodeShip").ToString & vbCrLf & vbCrLf & "Invoice # " & InvoiceID
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter19
        PrintDocument1.Print()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawString(txtLabel.Text, txtLabel.Font, Brushes.Black, e.MarginBounds.Location)
    End Sub
End Class
