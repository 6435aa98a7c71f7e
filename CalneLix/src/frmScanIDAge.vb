' Turns a card swipe typed into txtID into a month/day/year date-of-birth string in the public,
' untyped CustomerDOB, then closes. A keypress in text that begins with "%" starts Timer1, and its
' tick runs extractdate. cmdSelect instead sets CustomerDOB to 0 and closes.
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Public Class frmScanIDAge
    Private swipe As String
    Public CustomerDOB

    Private dialogs As New ErrorMsg
    Dim Found As Boolean = False

    Private Sub extractdate(ByVal IDString As String)
        Dim SwipedData As String
        Dim IDNo As String
        Dim YearString As String
        Dim MonthString As String
        Dim DayString As String
        Try
            ' If there is no "=", IndexOf gives -1 and reading starts at 0; fewer than 12
            ' characters left makes Substring throw into the Catch.
            SwipedData = IDString.Substring(IDString.IndexOf("=") + 1, 12)
            IDNo = SwipedData.Substring(2)
            YearString = IDNo.Substring(2, 4)
            MonthString = IDNo.Substring(6, 2)
            DayString = IDNo.Substring(8, 2)
            ' IDNo is the expiry month, then the birth date as CCYYMMDD: "0119870908" gives
            ' "09/08/1987".
            CustomerDOB = MonthString & "/" & DayString & "/" & YearString
            Me.Close()
        Catch ex As Exception
            ' On failure the form stays open and CustomerDOB is unchanged; the box is emptied so the
            ' next swipe is read alone.
            dialogs.ShowError(ex.Message, "Software Error")
            txtID.Text = String.Empty
            Exit Sub
        End Try
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first means one tick gives one parse; a later "%" keypress restarts it.
        Timer1.Stop()
        Call extractdate(txtID.Text)
    End Sub

    Private Sub C1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        ' 0 marks no date read, unlike the date string.
        CustomerDOB = 0
        Me.Close()
    End Sub

    Private Sub txtID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtID.KeyPress
        ' KeyPress runs before the key reaches the box, so the leading "%" alone doesn't start the
        ' timer.
        If txtID.Text.StartsWith("%") Then
            Timer1.Start()
        End If
    End Sub

    Private Sub frmScanIDAge_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtID.Focus()
    End Sub
End Class
