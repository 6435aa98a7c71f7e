' Dialog for adjusting one item's quantity and price. The caller sets the public fields before
' showing it, Load copies them into the controls, and Update parses the entries back into NewQty,
' QtyChanged, NewPrice and the flags before closing. The three radio buttons choose which price
' box is editable and which formula Update uses. If parsing fails, an error is shown and the form
' stays open.
Imports System.Windows.Forms
Imports System.Data.Sql
Public Class frmAdjustItem
    Public UpcCode As String
    Public ItemDescription As String
    Public CurrentQTY As Int32
    Public OldPrice As Double
    Public NewPrice As Double
    Public NewQty As Double
    Public QtyChanged As Double
    ''' <summary>
    ''' Set to 1 only when the computed price differs from OldPrice. Update never resets it to 0.
    ''' </summary>
    Public PriceAdjusted As Int32 = 0
    Public ChangePrice As Boolean = False
    Public Canceled As Boolean = False
    Dim dialogs As New ErrorMsg
    Private Sub frmAdjustItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter acts like clicking Update, and the key is not passed on to the
            ' focused control.
            e.SuppressKeyPress = True
            cmdUpdate_Click(sender, e)
        End If
    End Sub

    Private Sub frmAdjustItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblUPC.Text = UpcCode
        lblDescription.Text = ItemDescription
        ' The percent and amount boxes start at zero and disabled, so only the fixed-price box can
        ' be edited until a radio button switches the mode.
        txtPercent.Enabled = True
        txtPercent.Text = "0.00"
        txtPercent.Enabled = False
        txtFixed.Enabled = True
        ' OldPrice is implicitly converted to text, so the fixed box starts at the current price.
        txtFixed.Text = OldPrice
        txtPrice.Enabled = True
        txtPrice.Text = "$0.00"
        txtPrice.Enabled = False

        txtQty.Text = CurrentQTY
        txtFixed.Focus()
    End Sub

   
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        txtPrice.Enabled = True
        txtPercent.Enabled = False
        txtFixed.Enabled = False
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        txtPrice.Enabled = False
        txtPercent.Enabled = True
        txtFixed.Enabled = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        txtPrice.Enabled = False
        txtPercent.Enabled = False
        txtFixed.Enabled = True
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Try
            NewQty = Convert.ToDouble(txtQty.Text.Trim)
            ' Negative when stock is reduced. For example, CurrentQTY 10 and an entry of 7 gives
            ' -3.
            QtyChanged = NewQty - CurrentQTY
            If RadioButton1.Checked = True Then
                ' Amount mode adds the entered value to the old price. For example, 4.00 + 0.50
                ' gives 4.50.
                NewPrice = Convert.ToDouble(OldPrice + Convert.ToDouble(txtPrice.Value))
            ElseIf RadioButton2.Checked = True Then
                ' Percent mode strips "%" and adds that share of the old price. The string "100"
                ' is coerced to a number. For example, 4.00 with "10%" gives 4.00*10/100 + 4.00 =
                ' 4.40.
                NewPrice = Convert.ToDouble((OldPrice * Convert.ToDouble(txtPercent.Text.Replace("%", "")) / "100") + OldPrice)
            ElseIf RadioButton3.Checked = True Then
                ' Fixed mode strips "$", so "$3.25" parses as 3.25.
                NewPrice = Convert.ToDouble(txtFixed.Text.Replace("$", "").Trim)
            End If
            If NewPrice <> OldPrice Then PriceAdjusted = 1
            ' ChangePrice is only ever set to True here and is never cleared.
            If btnDB.Checked = True Then ChangePrice = True
            Me.Close()
        Catch ex As Exception
            ' Fields assigned before the failing parse, such as NewQty, keep their new values.
            dialogs.ShowError(ex.Message, "QualaTiaPOS")
        End Try

    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Canceled = True
        Me.Close()
    End Sub

    Private Sub txtPrice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.DoubleClick
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            On Error Resume Next
            ' The first three characters of the system folder (the drive root) are joined to the
            ' shared ink path to start the touch keyboard. Any launch error is ignored.
            System.Diagnostics.Process.Start(Mid$(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
        End If
    End Sub
    Private Sub txtPercent_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPercent.DoubleClick
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            On Error Resume Next
            System.Diagnostics.Process.Start(Mid$(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
        End If
    End Sub
    Private Sub txtFixed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFixed.DoubleClick
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            On Error Resume Next
            System.Diagnostics.Process.Start(Mid$(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
        End If
    End Sub
    Private Sub txtQty_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.DoubleClick
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            On Error Resume Next
            ' Same keyboard launch as the other boxes, gated by the same setting.
            System.Diagnostics.Process.Start(Mid$(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
        End If
    End Sub
End Class
