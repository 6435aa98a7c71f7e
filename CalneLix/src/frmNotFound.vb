''' <summary>
''' Tells the user a scanned UPC was not found and lets the caller read the choice afterward.
''' addanyway becomes True only through the override button, while the add button opens the
''' inventory item screen prefilled with the UPC.
''' </summary>
Public Class frmNotFound
    Public UPCCode As String
    Public addanyway As Boolean = False

    Private Sub cmdEcit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEcit.Click
        Me.Close()
    End Sub

    Private Sub cmdadditem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadditem.Click
        Dim y As New frmInventoryInput
        ' A new row is added first so the defaults and UPC that follow have a record to fill.
        y.InventoryBindingSource.AddNew()
        y.setdefaults()
        ' The item screen puts UPC in the code box as it is shown.
        y.UPC = UPCCode
        y.txtUPCCode.Focus()
        ' Once the new item is saved, the item screen closes and the register sells it.
        AddHandler y.MetroNavigation1.UC_Button1Click, Sub(btn, ev)
                                                           ' Closes the item screen only when the pressed
                                                           ' button's name ends in .NavUpdate and a lookup of
                                                           ' the trimmed code now finds the item; otherwise the
                                                           ' screen stays open.
                                                           If btn.ToString.EndsWith(".NavUpdate") AndAlso tallebex.dbConnection.GetInventoryItemDetails(y.txtUPCCode.Text.Trim).Rows.Count > 0 Then y.Close()
                                                       End Sub
        y.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here.
        y.Dispose()
        ' addanyway stays False on this path, whether or not an item was saved.
        Me.Close()
    End Sub

    Private Sub frmNotFound_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblUPC.Text = UPCCode
    End Sub

    Private Sub cmdoverride_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdoverride.Click
        addanyway = True
        Me.Close()
    End Sub

    Private Sub frmNotFound_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cmdEcit.Focus()
    End Sub
End Class
