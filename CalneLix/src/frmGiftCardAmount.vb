Public Class frmGiftCardAmount
    Public GiftAmount As Double = 0
    Public CanceledGiftCard As Boolean = False
    ''' <summary>
    ''' Holds the typed digits with two implied decimal places, so the last two characters are
    ''' always the cents shown in txtamount.
    ''' </summary>
    Private str As String = ""
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' A Value of "-1" removes the last digit; any other value is appended and the display is
    ''' rebuilt from str. The digit buttons pass Integers, which are converted to String on the
    ''' call. Typing 1, 2, 5 gives str "125" and shows "1.25".
    ''' </summary>
    Public Sub Append(ByVal Value As String)
        Try


            If Value.Equals("-1") Then
                ' For example, backspace on "125" takes the length-3 branch: str becomes "12" and
                ' the display shows "0.12". On "12" the length-2 branch leaves "1", shown as
                ' "0.01".
                If (str.Length > 3) Then
                    str = str.Substring(0, str.Length - 1)
                    txtamount.Text = str.Substring(0, ((str.Length - 2))) & "." & str.Substring((str.Length - 2))
                ElseIf (str.Length = 3) Then
                    str = str.Substring(0, str.Length - 1)
                    txtamount.Text = "0" & "." & str
                ElseIf (str.Length = 2) Then
                    str = str.Substring(0, str.Length - 1)
                    txtamount.Text = "0" & ".0" & str
                Else
                    ' Resets to "0" rather than empty, so the next digit 5 makes "05", shown as
                    ' "0.05".
                    str = "0"
                    txtamount.Text = "0.00"
                End If
            Else
                str = str & Value
                If (str.Length = 0) Then
                    txtamount.Text = ""
                ElseIf (str.Length = 1) Then
                    txtamount.Text = "0" & ".0" & str
                ElseIf (str.Length = 2) Then
                    txtamount.Text = "0" & "." & str
                ElseIf (str.Length > 2) Then
                    ' A leading zero is dropped only once str reaches four characters. For
                    ' example, "0" followed by 1 and 2 gives "012", shown as "0.12"; then 5 gives
                    ' "0125", trimmed to "125" and shown as "1.25".
                    If (str.Length >= 4) And (str.Substring(0, 1) = "0") Then
                        str = str.Substring(1)
                    End If
                    txtamount.Text = str.Substring(0, ((str.Length - 2))) & "." & str.Substring((str.Length - 2))
                End If
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' GiftAmount is set only here, from the displayed text; on cancel it stays 0.
        GiftAmount = CDbl(txtamount.Text)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Callers check this flag to tell a cancel apart from a confirmed amount.
        CanceledGiftCard = True
        Me.Close()
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Append(3)
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Append(6)
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Append(9)
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Append(2)
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Append(5)
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Append(8)
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Append(0)
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ' Clear removes one digit at a time through Append, not the whole amount.
        Append("-1")
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Append(1)
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Append(4)
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Append(7)
    End Sub

    Private Sub btn00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn00.Click
        ' Adds two zeros in one step, so str can grow by two characters at once.
        Append("00")
    End Sub

    Private Sub frmGiftCardAmount_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtamount.Focus()
    End Sub
End Class
