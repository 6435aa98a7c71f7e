''' <summary>
''' Shows a text message in txtMessage: the Name of the record looked up by MessageID or, when
''' MessageID is empty, the stored message for this register's terminal number. Pressing OK deletes
''' that terminal message only in the second case.
''' </summary>
Public Class frmMessage
    ''' <summary>
    ''' Set only when the terminal message was loaded, so the OK handler knows to delete it.
    ''' </summary>
    Dim message As Boolean = False
    Public MessageID As String
    Dim dialogs As New ErrorMsg

    Private Sub frmMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If MessageID <> String.Empty Then
                Dim dt As DataTable = tallebex.dbConnection.GetMessageDetails(MessageID)

                ' An unknown MessageID leaves the box unchanged and raises no error.
                If dt.Rows.Count > 0 Then
                    txtMessage.Text = dt.Rows(0)("Name").ToString
                End If
            Else
                message = True
                Dim termno As String = My.Settings.RegisterSetupTerminalNumber()
                txtMessage.Text = tallebex.dbConnection.GetTerminalMessage(termno)
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub C1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            If message = True Then
                Dim termno As String = My.Settings.RegisterSetupTerminalNumber()
                tallebex.dbConnection.DeleteTerminalMessage(termno)
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        ' Runs even when the delete fails, so the form closes after any error dialog.
        Me.Close()
    End Sub
    Private Sub frmMessage_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cmdOK.Focus()
    End Sub
End Class
