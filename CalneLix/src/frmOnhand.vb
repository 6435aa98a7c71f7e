''' <summary>
''' Shows two caller-set messages and reports through Cancel whether to proceed; callers set
''' Message, Message2 and UpcCode before showing it, and the add-to-list button also records UpcCode
''' in an order list.
''' </summary>
Public Class frmOnhand
    Public Message As String
    Public Message2 As String
    Public UpcCode As String
    ''' <summary>
    ''' Only cancel sets this true; closing the window otherwise keeps its prior value.
    ''' </summary>
    Public Cancel As Boolean
  
    Private Sub cmdContinue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        Cancel = False
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    Private Sub cmdAddtoList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddtoList.Click
        ' Stamped with the last register user ID and the current time.
        tallebex.dbConnection.AddOrderListEntry(UpcCode, My.Settings.RegisterSetup_LastUserID, Date.Now)
        Cancel = False
        Me.Close()

    End Sub

    Private Sub frmOnhand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copied once at load, so later changes to Message do not show.
        Label1.Text = Message
        Label2.Text = Message2
    End Sub
End Class
