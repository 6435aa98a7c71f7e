''' <summary>
''' Edits the Mercury payment setup, split between two stores: the server addresses, timeout and
''' merchant IDs live in the database, while the COM port, device and signature flags, card-type
''' prompts and cash-back limits live in My.Settings. Load fills the controls from the first config
''' row and from settings. Save writes both stores back and then closes the form. Button1
''' initializes the payment device through MPxmlTransaction, picking the routine from the stored
''' device flag.
''' </summary>
Public Class frmMercurySetup
    Private Sub cmdclose_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmMercurySetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Controls are filled only when the config table has a row, so an empty table leaves
            ' every field, settings-backed ones included, blank or unchecked. Any exception, such
            ' as CStr on a DBNull column, is swallowed and stops filling the remaining controls.
            Dim dt As DataTable = tallebex.dbConnection.GetMercuryConfig
            If dt.Rows.Count > 0 Then

                txtServer1.Text = CStr(dt.Rows(0)("Server1"))
                txtServer2.Text = CStr(dt.Rows(0)("Server2"))
                txtServer3.Text = CStr(dt.Rows(0)("Server3"))
                txtServer4.Text = CStr(dt.Rows(0)("Server4"))

                txtTimeOut.Text = CStr(dt.Rows(0)("TimOut"))
                txtMerchantID.Text = CStr(dt.Rows(0)("MerchantID"))
                txtMerchantID2.Text = CStr(dt.Rows(0)("MerchantID2"))
                txtcomport.Text = My.Settings.MercuryPayPinComport
                chkUse6550.Checked = My.Settings.MercurySetupUseI6550
                chkuseSig.Checked = My.Settings.RegisterSetup_UseDigitalSignature
                chkUseSignonAllInv.Checked = My.Settings.RegisterSetup_UseDigitalSignatureAllInvoices

                chkCredit.Checked = My.Settings.Mercuryi6550_PromptCredit
                chkDebit.Checked = My.Settings.Mercuryi6550_PromptDebit
                chkEBTCash.Checked = My.Settings.Mercuryi6550_PromptEBTCash
                chkEBTFood.Checked = My.Settings.Mercuryi6550_PromptEBTFood
                ChkPrePaidGiftCard.Checked = My.Settings.Mercuryi6550_PromptPrepaid

                txtdebitcashback.Text = CStr(My.Settings.Mercuryi6550_PromptDebitMaxCash)
                txtebtcashback.Text = CStr(My.Settings.Mercuryi6550_PromptEBTMaxCash)

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSelect.Click
        Try
            Dim server1, server2, server3, server4, TimeOut, Merchant1, Merchant2 As String

            server1 = txtServer1.Text.Trim
            server2 = txtServer2.Text.Trim
            server3 = txtServer3.Text.Trim
            server4 = txtServer4.Text.Trim
            Merchant1 = txtMerchantID.Text.Trim
            Merchant2 = txtMerchantID2.Text.Trim
            TimeOut = txtTimeOut.Text.Trim


            ' The database is written before the cash-back conversions below, so a bad cash-back
            ' value leaves the server data saved but the settings unsaved.
            tallebex.dbConnection.SaveMercuryInfo(server1, server2, server3, server4, TimeOut, Merchant1, Merchant2)
            My.Settings.MercuryPayPinComport = txtcomport.Text.Trim
            My.Settings.MercurySetupUseI6550 = chkUse6550.Checked
            My.Settings.RegisterSetup_UseDigitalSignature = chkuseSig.Checked
            My.Settings.RegisterSetup_UseDigitalSignatureAllInvoices = chkUseSignonAllInv.Checked
            My.Settings.Mercuryi6550_PromptCredit = chkCredit.Checked
            My.Settings.Mercuryi6550_PromptDebit = chkDebit.Checked
            My.Settings.Mercuryi6550_PromptEBTCash = chkEBTCash.Checked
            My.Settings.Mercuryi6550_PromptEBTFood = chkEBTFood.Checked
            My.Settings.Mercuryi6550_PromptPrepaid = ChkPrePaidGiftCard.Checked
            ' CDec throws on empty or non-numeric text. The catch shows the message and the form
            ' stays open for correction.
            My.Settings.Mercuryi6550_PromptDebitMaxCash = CDec(txtdebitcashback.Text)
            My.Settings.Mercuryi6550_PromptEBTMaxCash = CDec(txtebtcashback.Text)

            ' The values assigned above are only in memory until this call persists them.
            My.Settings.Save()


            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' This persists settings already in memory, not the current control values, and the branch
        ' reads the stored flag rather than chkUse6550.
        My.Settings.Save()
        If My.Settings.MercurySetupUseI6550 Then
            Dim xt As New MPxmlTransaction
            xt.InitI6550Device()
        Else

            Dim vm As New MPxmlTransaction
            vm.IntializeDebitCardPidPad()
        End If

    End Sub
End Class
