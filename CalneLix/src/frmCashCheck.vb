Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

''' <summary>
''' Check-file verification at tender: the check's bank routing and account numbers are looked
''' up in the Checks table. Checks on file that have not cleared are listed; Accept records this
''' check in the file, Decline tells the tender form to drop the check (cancelcheck).
''' </summary>
Public Class frmCashCheck
    Public amount As Double
    Public tender As tallebex.frmTender
    Public orderid As String
    Dim dialogs As New ErrorMsg

    Private Sub frmCashCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A check stays declined unless it is looked up and accepted.
        If Not tender Is Nothing Then tender.cancelcheck = True
        lblAmount.Text = "Check amount: " & amount.ToString("C") & "    Invoice #: " & orderid
    End Sub

    Private Sub cmdLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookup.Click
        Try
            Dim strSQL As String = "SELECT CheckDate, CheckNumber, Name, Amount FROM Checks WHERE Routing = @Routing AND Account = @Account AND (Cleared = 0 OR Cleared IS NULL)"
            Dim ds As DataSet = SqlHelper.ExecuteDataset(tallebex.dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@Routing", txtRouting.Text), New SqlParameter("@Account", txtAccount.Text))
            C1TrueDBGrid1.DataSource = ds.Tables(0)
            If ds.Tables(0).Rows.Count = 0 Then
                lblResult.Text = "No uncleared checks on file for this account."
            Else
                lblResult.Text = ds.Tables(0).Rows.Count & " uncleared check(s) on file for this account."
            End If
            cmdAccept.Enabled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccept.Click
        Try
            Dim strSQL As String = "INSERT INTO Checks (CheckDate, CheckNumber, Name, Amount, Routing, Account, Cleared) VALUES (@CheckDate, @CheckNumber, @Name, @Amount, @Routing, @Account, 0)"
            SqlHelper.ExecuteNonQuery(tallebex.dbConnection.SqlConn, CommandType.Text, strSQL, New SqlParameter("@CheckDate", Now), New SqlParameter("@CheckNumber", txtCheckNumber.Text), _
                New SqlParameter("@Name", txtName.Text), New SqlParameter("@Amount", amount), New SqlParameter("@Routing", txtRouting.Text), New SqlParameter("@Account", txtAccount.Text))
            If Not tender Is Nothing Then tender.cancelcheck = False
            Me.Close()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecline.Click
        If Not tender Is Nothing Then tender.cancelcheck = True
        Me.Close()
    End Sub
End Class
