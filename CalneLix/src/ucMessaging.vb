''' <summary>
''' Manages terminal messages in this user control. It loads the TerminalMessage and Terminal tables
''' into POSDataSet, saves a message for the terminal picked in the combo box, and deletes the
''' message selected in the grid by its ID. After each database write it refills the tables, so the
''' bound controls show current data. Errors go through the shared ErrorMsg dialogs. mainform must
''' be assigned before Shown runs or the back control is clicked.
''' </summary>
Public Class ucMessaging
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' mainform must be assigned before this runs. The wait form closes after both tables load,
    ''' or before the error is shown when either fails.
    ''' </summary>
    Public Sub Shown()
        Try

            Me.TerminalMessageTableAdapter.Fill(Me.POSDataSet.TerminalMessage)

            Me.TerminalTableAdapter.Fill(Me.POSDataSet.Terminal)

            mainform.closeWaitingForm()

        Catch ex As Exception
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    Private Sub cmdsave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Try

            ' The terminal is read from the first column of the combo box's current row.
            Dim strText As String = Me.cmboTerminal.Columns(0).Text
            Dim strText1 As String = Me.TextBox1.Text
            Dim strText2 As String
            strText2 = strText1
            ' Each apostrophe is doubled, so "don't" becomes "don''t".
            strText2 = strText2.Replace("'", "''")

            Dim stterminal As String

            stterminal = My.Settings.RegisterSetupTerminalNumber

            tallebex.dbConnection.InsertTerminalMessage(strText, strText2)

            ' The update call is given only the terminal value, and it runs after the insert.
            tallebex.dbConnection.UpdateTerminalMessage(strText)

            Me.TerminalMessageTableAdapter.Fill(Me.POSDataSet.TerminalMessage)
            Me.TerminalTableAdapter.Fill(Me.POSDataSet.Terminal)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    Private Sub cmdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreport.Click
        Try
            ' The selected row's bookmark is used to read that row's ID column as text.
            Dim st As String = Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "ID").ToString()
            Call tallebex.dbConnection.DeleteTerminalMessageById(st)
            ' Only the message table is refilled here, while saving refills both tables.
            Me.TerminalMessageTableAdapter.Fill(Me.POSDataSet.TerminalMessage)
            dialogs.ShowToast("Record Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        ' This line depends on mainform having been set by the host screen.
        mainform.returntomain()
    End Sub
End Class
