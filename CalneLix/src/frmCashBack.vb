' Lets the user key in a cash-back amount on an on-screen keypad and hands it to the credit card
' form. Each digit button calls Append, which adds to a raw digit string and redisplays it with
' the last two digits as cents. The clear button removes the last digit. Continue converts the
' displayed text to a Double, stores it on creditform and closes the form.
Imports System.Windows.Forms
Public Class frmCashBack

    ''' <summary>
    ''' The caller must set this before Continue is clicked, because cmdContinue_Click writes the
    ''' amount through it.
    ''' </summary>
    Public creditform As frmCreditCardMercury

    'Container for the number keypad
    Private str As String = ""

    'Form load
    Private Sub frmCashBack_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtAmount.Focus()
    End Sub

    'Append a number
    Sub Append(ByVal Value As String)

        Try

            ' "-1" is the clear button's marker, since no keypad button sends it as a digit.
            If Value.Equals("-1") Then
                'Delete a character
                If str.Length > 3 Then
                    'Value greater than a dollar
                    str = str.Substring(0, str.Length - 1)
                    ' For example "1234" becomes "123" and shows "1.23".
                    txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
                ElseIf str.Length = 3 Then
                    'Value less than a dollar
                    str = str.Substring(0, str.Length - 1)
                    txtAmount.Text = "0." & str
                ElseIf str.Length = 2 Then
                    'Value less than ten cents
                    str = str.Substring(0, str.Length - 1)
                    txtAmount.Text = "0.0" & str
                Else
                    'Nothing
                    str = "0"
                    ' With one digit or none left, str resets to "0" so the next digit shows as
                    ' "0.0x".
                    txtAmount.Text = "0.00"
                End If
            Else
                'Append a character
                str = str & Value
                If str.Length = 0 Then
                    'Nothing
                    txtAmount.Text = ""
                ElseIf str.Length = 1 Then
                    'Less than ten cents
                    txtAmount.Text = "0.0" & str
                ElseIf str.Length = 2 Then
                    'Less than a dollar
                    txtAmount.Text = "0." & str
                ElseIf str.Length > 2 Then
                    'Greater than a dollar
                    If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                        ' A leading zero is dropped once a fourth digit arrives: "057" plus "8"
                        ' gives "0578", which is trimmed to "578" and shows "5.78".
                        str = str.Substring(1)
                    End If
                    txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
                End If
            End If

        Catch ex As Exception
            ' The caption is the name of the current method, so the message shows where the error
            ' came from.
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btn00_Click(sender As System.Object, e As System.EventArgs) Handles btn00.Click
        ' Adds two zeros at once, so the amount is multiplied by 100.
        Append("00")
    End Sub

    Private Sub cmdClear_Click(sender As System.Object, e As System.EventArgs) Handles cmdClear.Click
        Append("-1")
    End Sub

    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs) Handles btn3.Click
        ' The Integer argument is converted to a String to match Append's parameter.
        Append(3)
    End Sub

    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs) Handles btn2.Click
        Append(2)
    End Sub

    Private Sub btn1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click
        Append(1)
    End Sub

    Private Sub btn0_Click(sender As System.Object, e As System.EventArgs) Handles btn0.Click
        Append(0)
    End Sub

    Private Sub btn9_Click(sender As System.Object, e As System.EventArgs) Handles btn9.Click
        Append(9)
    End Sub

    Private Sub btn8_Click(sender As System.Object, e As System.EventArgs) Handles btn8.Click
        Append(8)
    End Sub

    Private Sub btn7_Click(sender As System.Object, e As System.EventArgs) Handles btn7.Click
        Append(7)
    End Sub

    Private Sub btn6_Click(sender As System.Object, e As System.EventArgs) Handles btn6.Click
        Append(6)
    End Sub

    Private Sub btn5_Click(sender As System.Object, e As System.EventArgs) Handles btn5.Click
        Append(5)
    End Sub

    Private Sub btn4_Click(sender As System.Object, e As System.EventArgs) Handles btn4.Click
        Append(4)
    End Sub

    Private Sub cmdContinue_Click(sender As System.Object, e As System.EventArgs) Handles cmdSelect.Click
        ' The text already has its decimal point, so the value is in dollars, for example "5.78"
        ' gives 5.78.
        creditform.cashback = CDbl(txtAmount.Text)
        Me.Close()
    End Sub
End Class
