Imports System.Xml

Public Class frmBatchSettle
    Dim cardConfig As New frmCreditCardConfig
    Public NoError As String = False

    Dim steps As Integer = 0
    Public logout As Boolean = False
    Private Sub frmBatchSettle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The timer is enabled in the designer, so it is stopped here to keep the bar still until
        ' the close-day process starts.
        Timer_Progress.Stop()
        txtProc.Text = cardConfig.glbCProcessor
        txtMerchant.Text = cardConfig.glbCMerchantNum

        ' With Maximum 300 and Step 10, thirty steps fill the bar. The tick loop runs steps + 1
        ' times, so 31 steps reach 310 and the bar stops at 300.
        ProgressBarControl1.Properties.Maximum = 300
        ProgressBarControl1.Properties.Step = 10

    End Sub

    Public Sub BatchClose()
        Dim a As PSCharge.Batch
        Try
            a = New PSCharge.Batch
            With a
                ' A comm setting of 0 selects file transfer through the PCCharge path. Any other
                ' value uses TCP/IP.
                If cardConfig.glbComm = 0 Then
                    .CommMethod = PSCharge.CommMethod.File_Transfer
                    .Path = My.Settings.PCChargePath
                    ' When PccSysExists is true the batch is not sent. The caller still closes the
                    ' form and sets logout.
                    If .PccSysExists Then
                        ShowError("PCCharge not running", "PCCharge Error")
                        Exit Sub
                    End If
                Else
                    .CommMethod = PSCharge.CommMethod.TCPIP
                    .IPAddress = cardConfig.glbIP
                    .Port = cardConfig.glbPort
                    .EnableSSL = cardConfig.glbSSL
                End If

                'Set parameters
                .User = cardConfig.glbUserID
                .TimeOut = cardConfig.glbSTimeout
                If cboTrans.Text = "" Then
                    ShowError("Please enter a Transaction Type", "PCCharge Error")
                    Exit Sub

                Else

                    ' The action code is the first two characters of the combo text, so "31
                    ' BATCH SETTLEMENT" gives "31". Items must keep this two-digit prefix.
                    .Action = cboTrans.Text.Substring(0, 2)
                End If
                .Processor = txtProc.Text.Trim
                .MerchantNumber = txtMerchant.Text.Trim
                .XMLTrans = True

                .Send() 'send batch transaction
                ' An inquiry only shows the totals in a dialog. Nothing is saved and NoError is
                ' not changed.
                If .Action = 30 Then
                    If .GetErrorCode = 0 Then 'no error
                        Me.ShowError("Result: " & .GetResult & vbCrLf & _
                                     "Number of Batches: " & .GetBatches & vbCrLf & _
                                     "Item Count: " & .GetItemCount & vbCrLf & _
                                     "Balance: " & .GetBalance, "PCCharge Error")
                    Else
                        Me.ShowError("Error Code: " & .GetErrorCode & vbCrLf & _
                                     "Error Description: " & .GetErrorDesc, "PCCharge Error")
                    End If
                ' For a settlement, the results go into the fields. They are stored only for the
                ' accepted results checked below.
                ElseIf .Action = 31 Then
                    If .GetErrorCode = 0 Then 'no error
                        fraResults.Visible = True
                        txtBatchNum.Text = .GetBatchNumber
                        txtItemCount.Text = .GetItemCount
                        txtBalance.Text = .GetBalance
                        txtResult.Text = .GetResult
                        txtStatus.Text = .GetStatus
                        If .GetResult = "Accepted" Or .GetResult = "BATCH RELEASED" Or .GetResult = "Processed" Then
                            tallebex.dbConnection.SaveBatchSettle(.GetStatus, .GetResult, .GetBatchNumber, _
                                                               .GetItemCount, CDbl(.GetBalance))
                            NoError = True
                        End If
                        ' These results count as success, but only the three results in the check
                        ' above are saved. "No Transactions" and the already-released response
                        ' code set NoError without storing a row.
                        If .GetResult = "Accepted" Or _
                            .GetResult = "No Transactions" Or _
                            .GetResult = "BATCH RELEASED" Or _
                            .GetResult = "Processed" Or _
                            .GetRespCode = "BAT ALREADY RELS452" Then NoError = True

                    Else
                        Me.ShowError("Error Code: " & .GetErrorCode & vbCrLf & _
                                     "Error Description: " & .GetErrorDesc, "PCCharge Error")

                    End If
                End If
            End With


        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub


    ''' <summary>
    ''' One tick fills the bar in a single pass and then stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Progress.Tick
        For i As Integer = 0 To steps Step 1
            ProgressBarControl1.PerformStep()
        Next
        Timer_Progress.Stop()

    End Sub

    Private Sub cmdOK_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Try
            If ErrorMsg("Are you sure you want to CloseDay? Please make sure all Stations are logged out.", " QualaTiaPOS Close Day..") Then
                ' PCCharge is tried before MercuryPay. With neither enabled, the form still closes
                ' with logout set and nothing is settled.
                If My.Settings.RegisterSetupUsePCCharge = True Then
                    steps = 30
                    Timer_Progress.Start()
                    BatchClose()
                    ' Logout is set once BatchClose returns, whatever the settlement outcome. The
                    ' caller reads it after the form closes.
                    logout = True
                    Me.Close()

                Else
                    If My.Settings.RegisterSetupUseMercuryPay = True Then
                        steps = 30
                        Timer_Progress.Start()
                        MercuryBatchSum()
                        logout = True
                        Me.Close()
                        Return
                    End If

                    steps = 30
                    Timer_Progress.Start()
                    logout = True
                    Me.Close()
                End If
            Else
                ' On a declined confirmation the form stays open.
                logout = False

            End If

        Catch ex As Exception
            ShowError(ex.Message, "Software Error-Batch Close")

        End Try
    End Sub

    ''' <summary>
    ''' This gets the batch summary, stores it, and closes the batch only on a "Success" status with
    ''' a full summary.
    ''' </summary>
    Public Sub MercuryBatchSum()
        Try
            Dim servernumber As Integer
            Dim mp As New MPxmlTransaction
            servernumber = mp.Item(Gserverlist)
            mp.clear()

            mp.merchant = Gmerchantnumber
            mp.terminalid = Trim("")
            mp.batch_summary()

            Dim doc As New XmlDocument()
            ' With no resolver, external DTDs and entities in the response are not fetched.
            doc.XmlResolver = Nothing
            doc.LoadXml(mp.response)

            Dim nodes As XmlNodeList = doc.SelectNodes("/RStream/CmdResponse")
            Dim node As XmlNode
            If (nodes.Count > 0) Then
                node = nodes.Item(0)

                ' The fields are read by position, so the status must be the third child of
                ' CmdResponse. A change in element order breaks this check.
                If (node.ChildNodes.Item(2).InnerText.Trim.Equals("Success")) Then
                    doc.LoadXml(mp.response)
                    nodes = doc.SelectNodes("/RStream/BatchSummary")
                    node = nodes(0)
                    ' With fewer than 12 fields nothing is saved, the batch is not closed, and no
                    ' message is shown.
                    If node.ChildNodes.Count >= 12 Then

                        Dim cmd As String = node.ChildNodes.Item(0).InnerText
                        Dim Batchno As String = node.ChildNodes.Item(1).InnerText
                        ' The text converts implicitly to numbers. A non-numeric value throws and
                        ' is reported by the catch at the end.
                        Dim BatchItemCount As Integer = node.ChildNodes.Item(2).InnerText

                        Dim NetBatchTotal As Double = node.ChildNodes.Item(3).InnerText

                        Dim CreditCardPurchaseCount As Integer = node.ChildNodes.Item(4).InnerText
                        Dim CreditPurchaseAmount As Double = node.ChildNodes.Item(5).InnerText
                        Dim DebitPurchaseCount As Integer = node.ChildNodes.Item(6).InnerText
                        Dim DebitPurchaseAmount As Double = node.ChildNodes.Item(7).InnerText
                        Dim CreditReturnCount As Integer = node.ChildNodes.Item(8).InnerText
                        Dim CreditReturnAmount As Double = node.ChildNodes.Item(9).InnerText
                        Dim DebitReturnCount As Integer = node.ChildNodes.Item(10).InnerText
                        Dim DebitReturnAmount As Double = node.ChildNodes.Item(11).InnerText
                        tallebex.dbConnection.SaveMercuryBatchSummary(Date.Now, cmd, Batchno, BatchItemCount, NetBatchTotal, _
                                          CreditCardPurchaseCount, CreditPurchaseAmount, DebitPurchaseCount, _
                                          DebitPurchaseAmount, CreditReturnCount, CreditReturnAmount, DebitReturnCount, DebitReturnAmount)
                        ' The close must run after the summary is saved, because MercuryBatchclose
                        ' reads its totals back from the stored batch summary.
                        MercuryBatchclose()
                    End If
                Else
                    Me.ShowError(mp.response, "Response")
                End If
            End If

        Catch ex As Exception
            Me.ShowError(ex.Message, "Software Error - MercBatchSum")
        End Try
    End Sub

    ''' <summary>
    ''' This closes the batch using the first row of the stored Mercury batch summary and saves the
    ''' close result.
    ''' </summary>
    Public Sub MercuryBatchclose()
        Dim mp As New MPxmlTransaction
        Try
            Dim servernumber As Integer
            servernumber = mp.Item(Gserverlist)
            mp.merchant = Gmerchantnumber
            mp.terminalid = Trim("")
            mp.clear()

            Dim dt As DataTable = tallebex.dbConnection.GetMercuryBatchSummary()
            ' Without a stored summary row, batch_close is not called and the response below is
            ' parsed as left in mp.
            If dt.Rows.Count > 0 Then
                mp.batch_close(Gmerchantnumber, dt.Rows(0)("BatchNO"), dt.Rows(0)("BatchItemCount"), dt.Rows(0)("NetBatchTotal"), dt.Rows(0)("CreditCardPurchaseCount"), dt.Rows(0)("CreditPurchaseAmount"), dt.Rows(0)("CreditReturnCount"), dt.Rows(0)("CreditReturnAmount"), dt.Rows(0)("DebitPurchaseCount"), dt.Rows(0)("DebitPurchaseAmount"), dt.Rows(0)("DebitReturnCount"), dt.Rows(0)("DebitReturnAmount"))
            End If
            Dim doc As New XmlDocument()
            doc.XmlResolver = Nothing
            doc.LoadXml(mp.response)

            Dim nodes As XmlNodeList = doc.SelectNodes("/RStream/CmdResponse")
            Dim node As XmlNode
            If (nodes.Count > 0) Then
                node = nodes.Item(0)

                If (node.ChildNodes.Item(2).InnerText.Trim.Equals("Success")) Then
                    doc.LoadXml(mp.response)
                    nodes = doc.SelectNodes("/RStream/BatchClose")
                    node = nodes(0)

                    Dim cmd As String = node.ChildNodes.Item(0).InnerText
                    Dim Batchno As String = node.ChildNodes.Item(1).InnerText
                    Dim BatchItemCount As Integer = node.ChildNodes.Item(2).InnerText
                    Dim NetBatchTotal As Double = node.ChildNodes.Item(3).InnerText
                    Dim CreditCardPurchaseCount As Integer = node.ChildNodes.Item(4).InnerText
                    Dim CreditPurchaseAmount As Double = node.ChildNodes.Item(5).InnerText
                    Dim DebitPurchaseCount As Integer = node.ChildNodes.Item(6).InnerText
                    Dim DebitPurchaseAmount As Double = node.ChildNodes.Item(7).InnerText
                    Dim CreditReturnCount As Integer = node.ChildNodes.Item(8).InnerText
                    Dim CreditReturnAmount As Double = node.ChildNodes.Item(9).InnerText
                    Dim DebitReturnCount As Integer = node.ChildNodes.Item(10).InnerText
                    Dim DebitReturnAmount As Double = node.ChildNodes.Item(11).InnerText
                    tallebex.dbConnection.SaveMercuryBatch(Date.Now, cmd, Batchno, BatchItemCount, NetBatchTotal, _
                                      CreditCardPurchaseCount, CreditPurchaseAmount, DebitPurchaseCount, _
                                      DebitPurchaseAmount, CreditReturnCount, CreditReturnAmount, _
                                      DebitReturnCount, DebitReturnAmount)

                Else
                    Me.ShowError(mp.response, "Response")
                End If
            End If
        Catch ex As Exception
            Me.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This shows a modal message and disposes the dialog once it closes.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        Dim oForm As New frmError
        oForm.message = ErrorMessage
        oForm.Header = header
        oForm.ShowDialog()
        oForm.Dispose()
        oForm = Nothing
    End Sub

    Private Function ErrorMsg(ByVal msg As String, ByVal header As String) As Boolean
        Dim frm As New frmError
        ' Result starts as True, so the dialog returns False only if frmError clears it.
        frm.Result = True
        frm.message = msg
        frm.Header = header
        frm.ShowDialog()
        If Not frm.Result Then
            frm.Dispose()
            frm = Nothing
            Return False
        Else
            frm.Dispose()
            frm = Nothing
            Return True
        End If

    End Function
End Class
