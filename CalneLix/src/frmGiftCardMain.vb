''' <summary>
''' A menu form for gift card operations. Each button opens a gift card dialog with its transaction
''' type already chosen and then closes the menu. When the PCCharge register setting is off, only
''' the balance and amount buttons act, and balance uses the Mercury dialog instead. Callers read
''' GiftCardAmount and CanceldGiftCard after this form closes, so both fields must be set before
''' Me.Close.
''' </summary>
Public Class frmGiftCardMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Zero means no amount was obtained, and it is set only by the activate and amount buttons.
    ''' </summary>
    Public GiftCardAmount As Double = 0
    Public InvoiceTouch As tallebex.FrmInvoiceTouch
    Public classic As tallebex.frmInvoiceClassic
    ''' <summary>
    ''' Copied from the amount dialog, and the caller checks it together with a zero GiftCardAmount.
    ''' </summary>
    Public CanceldGiftCard As Boolean = False
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub C1Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button6.Click
        Me.Close()
    End Sub

    Private Sub C1Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button2.Click

        If My.Settings.RegisterSetupUsePCCharge = True Then

            Dim frmgiftCardAmount As New frmGiftCardAmount
            frmgiftCardAmount.ShowDialog()

            ' A zero amount skips activation and leaves this menu open. The amount goes to text
            ' and back to Double so txtAmount gets a plain number, such as 25 giving "25".
            If frmgiftCardAmount.GiftAmount <> 0 Then

                Dim giftCard As New frmGiftCard
                giftCard.txtAmount.Text = CStr(Convert.ToDouble(frmgiftCardAmount.GiftAmount.ToString.Replace("$", "")))
                giftCard.cboTrans.Text = "0E  ACTIVATE"
                giftCard.ShowDialog()
                ' Takes the amount the activation dialog reports, not the amount typed earlier.
                GiftCardAmount = giftCard.GiftCardAmount
                giftCard.Dispose()
                Me.Close()
            End If
            frmgiftCardAmount.Dispose()
        End If

    End Sub

    Private Sub C1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button1.Click
        If My.Settings.RegisterSetupUsePCCharge = True Then
            Dim giftCard As New frmGiftCard
            giftCard.cboTrans.Text = "18  BALANCE INQUIRY"
            giftCard.ShowDialog()
            giftCard.Dispose()
            Me.Close()
        Else
            Dim giftCardMerc As New frmGiftCardMercury
            giftCardMerc.transactionType.Text = "Balance"
            giftCardMerc.ShowDialog()
            giftCardMerc.Dispose()
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' This handler runs whatever the PCCharge setting is.
    ''' </summary>
    Private Sub C1Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button5.Click
        Dim frmgiftCardAmount As New frmGiftCardAmount
        frmgiftCardAmount.ShowDialog()
        GiftCardAmount = frmgiftCardAmount.GiftAmount
        CanceldGiftCard = frmgiftCardAmount.CanceledGiftCard
        frmgiftCardAmount.Dispose()
        frmgiftCardAmount = Nothing

        ' The menu stays open only when the amount is zero and the dialog was not cancelled, so
        ' the user can choose again.
        If GiftCardAmount <> 0 Then
            Me.Close()
        ElseIf CanceldGiftCard = True Then
            GiftCardAmount = 0
            Me.Close()
        End If

    End Sub

    Private Sub C1Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button3.Click

        If My.Settings.RegisterSetupUsePCCharge = True Then
            Dim giftCard As New frmGiftCard
            giftCard.cboTrans.Text = "29  VOID"
            giftCard.ShowDialog()
            giftCard.Dispose()
            Me.Close()
        End If

    End Sub

    Private Sub C1Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button4.Click

        If My.Settings.RegisterSetupUsePCCharge = True Then
            Dim giftCard As New frmGiftCard
            giftCard.cboTrans.Text = "0A  DEACTIVATE"
            giftCard.ShowDialog()
            giftCard.Dispose()
            Me.Close()
        End If

    End Sub
End Class
