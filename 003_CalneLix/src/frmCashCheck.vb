Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

''' <summary>
''' Takes the details of a check tendered at the register and files it in Checks for the invoice.
''' Cancel refuses the check: the tender screen drops it.
''' </summary>
Public Class frmCashCheck
    Inherits System.Windows.Forms.Form

    Public amount As Double
    ''' <summary>The tender screen: its cancelcheck tells whether the check was refused.</summary>
    Public tender As Object
    Public orderid As String

    Private ReadOnly txtCheckNumber As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly txtName As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly txtRouting As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly txtAccount As New TextBox With {.Dock = DockStyle.Top}
    Private WithEvents cmdOK As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
    Private WithEvents cmdCancel As New Button With {.Text = "Cancel", .Dock = DockStyle.Bottom}

    Public Sub New()
        Me.Text = "Check"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(320, 230)
        For Each field As KeyValuePair(Of String, TextBox) In New Dictionary(Of String, TextBox) From {{"Account", txtAccount}, {"Routing", txtRouting}, {"Name", txtName}, {"Check Number", txtCheckNumber}}
            Controls.Add(field.Value)
            Controls.Add(New Label With {.Text = field.Key, .Dock = DockStyle.Top})
        Next
        Controls.Add(cmdOK)
        Controls.Add(cmdCancel)
        Me.AcceptButton = cmdOK
        Me.CancelButton = cmdCancel
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim strSQL As String = "INSERT INTO Checks (CheckDate, CheckNumber, Name, Amount, Routing, Account, Cleared, InvoiceID) VALUES (@CheckDate, @CheckNumber, @Name, @Amount, @Routing, @Account, 0, @InvoiceID)"
        SqlHelper.ExecuteNonQuery(tallebex.dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@CheckDate", DateTime.Now), New SqlParameter("@CheckNumber", txtCheckNumber.Text), New SqlParameter("@Name", txtName.Text), _
            New SqlParameter("@Amount", amount), New SqlParameter("@Routing", txtRouting.Text), New SqlParameter("@Account", txtAccount.Text), New SqlParameter("@InvoiceID", If(orderid, "")))
        tallebex.dbConnection.SqlConn.Close()
        tender.cancelcheck = False
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        tender.cancelcheck = True
        Me.Close()
    End Sub
End Class
