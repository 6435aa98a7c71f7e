' A discount dialog that builds a number from digit entry, always shown with two implied decimal
' places. Digits can come from the on-screen keypad buttons through Append or from the keyboard
' through txtDiscount_KeyDown. Both paths add raw digits to the private str field and rebuild
' txtDiscount.Text from it, so the text box only displays the value. Continue or Enter parses the
' displayed text into Amount and sets Percent from btnPercent, while UserControl11 sets Cancel
' instead. Callers set Header, IsPrice or IsQty before the form loads, and read the public fields
' after it closes.
Imports MetroFramework


Public Class frmDiscount

    ''' <summary>
    ''' Holds the raw digits with no decimal point; the last two are the fractional part, so "1234"
    ''' is shown as "12.34".
    ''' </summary>
    Private str As String = ""
    Public Percent As Boolean = False
    Public Amount As Double = 0
    Public IsQty As Boolean = False
    Public IsPrice As Boolean = False
    Public Header As String = String.Empty
    ''' <summary>
    ''' Only UserControl11 sets this; closing the form any other way leaves it False.
    ''' </summary>
    Public Cancel As Boolean = False

    Private Sub btnUpdate_ClickButtonArea(ByVal Sender As Object, ByVal e As EventArgs) Handles cmdContinue.Click
        If btnPercent.Checked Then
            Percent = True
            ' The TryParse result is ignored, so blank or unparsable text leaves Amount at 0.
            ' "12.34" parses as 12.34 under the invariant culture.
            Double.TryParse(txtDiscount.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, Amount)
        Else
            Percent = False
            Double.TryParse(txtDiscount.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, Amount)
        End If
        Me.Close()
    End Sub

    Private Sub frmDiscount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtDiscount.Focus()
        Me.txtDiscount.Focus()
        Me.txtDiscount.Focus()
        If Header <> String.Empty Then
            Me.lblHeaderCustomer.Text = Header
        End If
        If IsPrice Or IsQty Then
            Me.GroupBox1.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Keypad entry point: Value is either digits to append or "-1", which removes the last digit.
    ''' </summary>
    Public Sub Append(ByVal Value As String)
        Try


            ' Removing a digit: "1234" becomes "123" and shows "1.23"; "123" becomes "12" and
            ' shows "0.12"; "12" becomes "1" and shows "0.01"; anything shorter resets to "0" and
            ' "0.00".
            If Value.Equals("-1") Then
                If str.Length > 3 Then
                    str = str.Substring(0, str.Length - 1)
                    txtDiscount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
                ElseIf str.Length = 3 Then
                    str = str.Substring(0, str.Length - 1)
                    txtDiscount.Text = "0." & str
                ElseIf str.Length = 2 Then
                    str = str.Substring(0, str.Length - 1)
                    txtDiscount.Text = "0.0" & str
                Else
                    str = "0"
                    txtDiscount.Text = "0.00"
                End If
            Else
                ' "00" adds two digits at once, so str "5" becomes "500" and shows "5.00".
                str &= Value
                If str.Length = 0 Then
                    txtDiscount.Text = ""
                ElseIf str.Length = 1 Then
                    txtDiscount.Text = "0.0" & str
                ElseIf str.Length = 2 Then
                    txtDiscount.Text = "0." & str
                ElseIf str.Length > 2 Then
                    ' This drops one leading zero left by a reset. From str "0", typing 1, 2 and 3
                    ' gives "01" (0.01), then "012" (0.12), then "0123", which is trimmed to "123"
                    ' (1.23).
                    If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                        str = str.Substring(1)
                    End If
                    txtDiscount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
                End If
            End If




        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtDiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDiscount.KeyDown
        Try


            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                ' Enter goes to the same handler as Continue, so it parses and closes.
                ' SuppressKeyPress keeps the key from reaching the box.
                btnUpdate_ClickButtonArea(sender, e)
                Exit Sub
            End If
            Dim Key As Integer = e.KeyValue
            ' Only top-row digits, numpad digits, Backspace and Delete are accepted. Any other key
            ' exits here without changing str.
            If IsNumeric(Key) And (Key >= Keys.D0 And Key <= Keys.D9 Or Key >= Keys.NumPad0 And Key <= Keys.NumPad9 Or Key = Keys.Back Or Key = Keys.Delete) Then
                e.Handled = True
            Else
                e.Handled = False
                Exit Sub
            End If

            ' On an empty str, Backspace or Delete changes nothing and the display stays blank.
            If (Key = Keys.Back Or Key = Keys.Delete) And str.Length > 0 Then
                str = str.Substring(0, str.Length - 1)
            ElseIf Not (Key = Keys.Back Or Key = Keys.Delete) Then
                If Key >= Keys.NumPad0 And Key <= Keys.NumPad9 Then
                    ' NumPad0 is key code 96 and D0 is 48, so subtracting 48 maps a numpad key to
                    ' its digit character: NumPad7 (103) becomes 55, which is '7'.
                    Key -= 48
                End If
                ' Top-row digit key codes equal the character codes of the digits, so they convert
                ' directly.
                str &= Convert.ToChar(Key)
            End If

            If str.Length = 0 Then
                txtDiscount.Text = ""
            ElseIf str.Length = 1 Then
                txtDiscount.Text = "0.0" & str
            ElseIf str.Length = 2 Then
                txtDiscount.Text = "0." & str
            ElseIf str.Length > 2 Then
                If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                    str = str.Substring(1)
                End If
                txtDiscount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
            End If



        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtDiscount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscount.KeyPress
        Try


            ' Every character is marked handled, so the box never inserts typed text itself. Only
            ' the code above changes its contents.
            e.Handled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        ' The integer converts implicitly to its one-digit string before Append appends it.
        Append(0)
    End Sub

    Private Sub btn00_Click(sender As Object, e As EventArgs) Handles btn00.Click
        Append("00")
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        Append(3)
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        Append(6)
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        Append(9)
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        Append(2)
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        Append(5)
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        Append(8)
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Append(1)
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        Append(4)
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        Append(7)
    End Sub

    Private Sub cmdClear_Click(sender As Object, e As EventArgs) Handles cmdClear.Click
        ' Append treats "-1" as removing the last digit, not as a value.
        Append("-1")
    End Sub

    Private Sub UserControl11_Click(sender As Object, e As EventArgs) Handles UserControl11.Click
        ' Amount and Percent are left unchanged, so the caller must check Cancel first.
        Me.Cancel = True
        Me.Close()
    End Sub
End Class
