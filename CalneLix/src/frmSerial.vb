''' <summary>
''' Lets the user pick or type a serial number for the item whose UPCCode and ItemDescription the
''' caller sets before showing the form, and records the use of that serial in the database. Load
''' offers the serials from GetSerialForKit, and the update button, or Enter in the combo box,
''' stamps the chosen serial with the current time. If that update matches no row, the user is asked
''' whether to add the serial first. After the form closes, the caller reads SerialId, which is
''' Nothing after Cancel or a declined add.
''' </summary>
Public Class frmSerial
    Public SerialId As String = ""
    Public UPCCode As String
    Public ItemDescription As String

    Private Sub frmSerial_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        cmboSerial.Focus()
        cmboSerial.Focus()
    End Sub

    Private Sub frmSerial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SerialTableAdapter.Fill(Me.POSDataSet.Serial)
        SerialBindingSource.Filter = String.Format("UPCCode='{0}'", UPCCode)
        lblItem.Text = UPCCode & "-" & ItemDescription
        Dim dtSerial As DataTable = tallebex.dbConnection.GetSerialForKit(UPCCode)
        If dtSerial.Rows.Count > 0 Then
            ' A data-bound ComboBox does not allow its Items collection to change, so the binding
            ' is removed before the list is filled by hand.
            cmboSerial.DataSource = Nothing
            cmboSerial.Items.Clear()
            For i As Integer = 0 To dtSerial.Rows.Count - 1
                cmboSerial.Items.Add(dtSerial.Rows(i).Item("Serial"))
            Next
            cmboSerial.SelectedIndex = 0
        End If
    End Sub

    Private Sub cmdupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdate.Click
        Try
            ' Once the list has been filled by hand, SelectedValue is Nothing, so the text that
            ' was picked or typed becomes SerialId.
            If cmboSerial.SelectedValue IsNot Nothing Then
                Dim view As DataRowView = CType(cmboSerial.SelectedValue, DataRowView)
                SerialId = view("SerialID").ToString
            Else
                SerialId = cmboSerial.Text
            End If

            ' A result of 0 means no serial row was updated. After an insert, the update is run
            ' again so the new row gets the same stamp.
            If tallebex.dbConnection.UpdateSerialInfo(SerialId, Now) = 0 Then
                'ask to confirm adding
                If MessageBox.Show("Do you want to add this serial?", "Info", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    'insert
                    tallebex.dbConnection.AddSerial(UPCCode, SerialId, Now)
                    'update
                    tallebex.dbConnection.UpdateSerialInfo(SerialId, Now)
                    cmboSerial.Focus()
                    Me.Close()
                Else
                    ' Clearing SerialId tells the caller that nothing was recorded. The form still
                    ' closes below.
                    SerialId = Nothing
                End If
            End If
            cmboSerial.Focus()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            cmboSerial.Focus()
            SerialId = Nothing
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmboSerial_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmboSerial.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' This stops the Enter key from also reaching the combo box, so Enter works only as
            ' the update button.
            e.SuppressKeyPress = True
            cmdupdate_Click(sender, e)
        End If
    End Sub

    Private Sub frmSerial_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cmboSerial.Focus()
        cmboSerial.Focus()
    End Sub
End Class
