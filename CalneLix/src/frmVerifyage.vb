' Age-check dialog. An on-screen keypad types into the date box through SendKeys, and Enter or the
' verify button parses the typed birth date; alternatively a scan dialog supplies the date of
' birth. Either path stores whole years in CustomerAge, sets AgeVerified when the birth date is on
' or before now minus AgeToVerify years, and closes the form. Callers set AgeToVerify before
' showing the form and read AgeVerified and CustomerAge afterwards; ResetAgeVerified clears the
' flag between uses.
Imports System.Windows.Forms
Imports System.Globalization

Public Class frmVerifyage

    ''' <summary>
    ''' Minimum age in years. Zero makes MinDate equal to now, so any past birth date passes.
    ''' </summary>
    Public AgeToVerify As Integer
    Public AgeVerified As Boolean
    ''' <summary>
    ''' String holding the computed years. Integer values assigned to it, including the initial 0,
    ''' are converted to text.
    ''' </summary>
    Public CustomerAge As String = 0
    Dim dialogs As New ErrorMsg

    Public Sub ResetAgeVerified()
        AgeVerified = False
    End Sub

    Private Sub txtDate_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Stops the Enter key from also reaching the text box once verification runs.
            e.SuppressKeyPress = True
            cmdVerify_Click(sender, e)
        End If
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        ' Keypad keystrokes go to whichever control has focus, so the date box must hold focus for
        ' digits to land there.
        SendKeys.Send("3")
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        SendKeys.Send("6")
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        SendKeys.Send("9")
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        SendKeys.Send("2")
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        SendKeys.Send("5")
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        SendKeys.Send("8")
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        SendKeys.Send("0")
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles cmdClear.Click
        SendKeys.Send("{BACKSPACE}")
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        SendKeys.Send("1")
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        SendKeys.Send("4")
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        SendKeys.Send("7")
    End Sub

    Private Sub btn00_Click(sender As Object, e As EventArgs) Handles btn00.Click
        ' Sent as two separate zero keystrokes.
        SendKeys.Send("00")
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        AgeVerified = False
        Me.Close()
    End Sub

    Private Sub cmdContinue_Click(sender As Object, e As EventArgs) Handles cmdContinue.Click
        ' Skips the date check and records a fixed age of 99.
        CustomerAge = "99"
        AgeVerified = True
        Me.Close()
    End Sub

    Private Sub cmdScanID_Click(sender As Object, e As EventArgs) Handles cmdScanID.Click
        Dim CustomerDOB As String
        Dim UserAge As Date
        Dim MinDate As Date

        With New frmScanIDAge
            .ShowDialog()
            CustomerDOB = .CustomerDOB
            .Dispose()
        End With

        ' Latest birth date that still passes. With AgeToVerify 18, a person born exactly 18 years
        ' ago today passes.
        MinDate = System.DateTime.Now.AddYears(-AgeToVerify)

        ' The scanned text is parsed with the current culture, unlike the typed date in
        ' cmdVerify_Click.
        If DateTime.TryParse(CustomerDOB, UserAge) = True Then
            Dim span As TimeSpan = DateTime.Now.Subtract(CDate(CustomerDOB))
            ' Whole years completed since the birth date, counting back from today.
            Dim years As Integer = DateTime.Today.Year - UserAge.Year
            ' If the birthday has not yet come this year, the year difference is one too high; for
            ' example, 30 becomes 29.
            If UserAge.Date > DateTime.Today.AddYears(-years) Then years -= 1
            CustomerAge = years

            ' UserAge has no time part, while MinDate carries the current time, so a birthday
            ' falling on today still passes.
            If DateTime.Compare(UserAge, MinDate) <= 0 Then
                AgeVerified = True
                Me.Close()
            Else
                AgeVerified = False
                MsgBox("Under age")
                Me.Close()
            End If
        Else
            ' A scan with no parseable date leaves the form open so the user can retry.
            dialogs.ShowError("Enter a valid date in MM/DD/YYYY format", "Format")
        End If

    End Sub

    Private Sub cmdVerify_Click(sender As Object, e As EventArgs) Handles cmdVerify.Click
        Dim UserAge As Date
        Dim MinDate As Date

        ' Parsed with the invariant culture, so the MM/DD order holds whatever the machine culture.
        If DateTime.TryParse(txtDate.Text, CultureInfo.InvariantCulture, DateTimeStyles.None, UserAge) = True Then
            MinDate = System.DateTime.Now.AddYears(-AgeToVerify)
            Dim span As TimeSpan = DateTime.Now.Subtract(UserAge)
            Dim years As Integer = DateTime.Today.Year - UserAge.Year
            If UserAge.Date > DateTime.Today.AddYears(-years) Then years -= 1
            CustomerAge = years

            If DateTime.Compare(UserAge, MinDate) <= 0 Then
                AgeVerified = True
                Me.Close()
            Else
                AgeVerified = False
                ' Shows the computed age, then closes the form with the flag left False.
                dialogs.ShowError("Under Age " & CustomerAge, "Age Restriction")
                Me.Close()
            End If

        Else
            dialogs.ShowError("Enter a valid date in MM/DD/YYYY format", "Format")
        End If
    End Sub

End Class
