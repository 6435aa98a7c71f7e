' Runs a dialog for entering a price by keystrokes, with an optional required comment, and returns
' OK or Cancel through DialogResult. The caller sets Comment before showing it. On load, the touch
' keyboard gets a numeric layout and, if the setting is on, floats beside the form. KeyDown on the
' amount box collects digits into a buffer and rewrites the box as a two-decimal amount, while
' KeyPress blocks direct typing. Enter either moves to the comment box or submits through
' cmdUpdate_Click.
Imports DevComponents.DotNetBar.Keyboard

Public Class frmManualPrice
    ''' <summary>
    ''' When True, the form is 325 pixels high, Enter in the amount box moves to the comment box,
    ''' and submitting requires a non-empty comment.
    ''' </summary>
    Public Comment As Boolean = False
    Private Sub frmManualPrice_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        txtAmount.Focus()
    End Sub

    Private Function CreateNumericKeyboard() As Keyboard
        Dim keyBoard As New Keyboard()

        ' Create numeric data entry layout
        Dim number As New LinearKeyboardLayout()
        number.AddLine()
        number.AddKey("7")
        number.AddKey("8")
        number.AddKey("9")
        number.AddKey("<", "{BackSpace}", "", 10, 21)
        number.AddLine()
        number.AddKey("4")
        number.AddKey("5")
        number.AddKey("6")
        number.AddLine()
        number.AddKey("1")
        number.AddKey("2")
        number.AddKey("3")
        number.AddKey("Enter", "{ENTER}", "", 10, 21)
        number.AddLine()
        number.AddKey("0", Nothing, "", 32)

        ' Create Numeric Navigation layout like on physical 101-key keyboard
        Dim nav As New LinearKeyboardLayout()
        nav.AddKey("NumLock", Nothing, "", 10, 10, KeyStyle.Normal, 0)
        nav.AddLine()
        nav.AddKey("Home", "{HOME}")
        nav.AddKey("Up", "{UP}")
        nav.AddKey("PgUp", "{PGUP}")
        nav.AddKey("+", "{ADD}", "", 10, 21)
        nav.AddLine()
        nav.AddKey("Left", "{LEFT}")
        nav.AddKey("")
        nav.AddKey("Right", "{RIGHT}")
        nav.AddLine()
        nav.AddKey("End", "{END}")
        nav.AddKey("Down", "{DOWN}")
        nav.AddKey("PgDn", "{PGDN}")
        nav.AddKey("Enter", "{ENTER}", "", 10, 21)
        nav.AddLine()
        nav.AddKey("Ins", "{INSERT}", "", 21)
        nav.AddKey(".")

        ' Add the two layouts together
        keyBoard.Layouts.Add(number)
        keyBoard.Layouts.Add(nav)

        Return keyBoard
    End Function

    Private Sub frmManualPrice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set numeric keyboard
        touchKeyboard1.KeyboardControl.Keyboard = CreateNumericKeyboard()
        ' Repaints the control so the replaced keyboard is drawn.
        touchKeyboard1.KeyboardControl.Invalidate()

        ' Hide Top Bar
        touchKeyboard1.KeyboardControl.IsTopBarVisible = False
        ' Floats the keyboard 453 pixels right of the form's left edge, at its top. A form at
        ' (100, 50) puts it at (553, 50). The string positions convert back to integers for the
        ' Point.
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            Dim frmlocation As Point = Me.Location
            Dim xPosition As String = frmlocation.X + 453
            Dim yPosition As String = frmlocation.Y
            touchKeyboard1.SetShowTouchKeyboard(txtAmount, TouchKeyboardStyle.Floating)
            touchKeyboard1.FloatingLocation = New Point(xPosition, yPosition)
        End If
        If Me.Comment = True Then
            Me.Height = 325
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns OK and closes unless a comment is required and empty. In that case it warns and
    ''' keeps the form open.
    ''' </summary>
    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdSelect.Click
        If Me.Comment = True Then
            If txtComment.Text = String.Empty Then
                MessageBox.Show("You must enter who this paid out is for")
                Exit Sub
            End If
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub txtAmount_Click(sender As Object, e As EventArgs)
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
        End If
    End Sub

    Private Sub txtAmount_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmdUpdate_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Holds the digits typed so far, with no decimal point. It persists across keystrokes for the
    ''' life of the form.
    ''' </summary>
    Private str As String = ""
    Private Sub txtAmount_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyDown
        Try
            ' Enter then falls through to the key filter below. Its code, 13, is outside the
            ' accepted ranges, so the sub exits there.
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                If Me.Comment = True Then
                    txtComment.Focus()
                Else
                    cmdUpdate_Click(sender, e)
                End If

            End If
            Dim e_keyValue As Integer = e.KeyValue
            ' Accepts top-row digits (48–57), keypad digits (96–105), Backspace (8) and Delete
            ' (46). Any other key exits without changing the buffer.
            If IsNumeric(e_keyValue) = True And (e_keyValue >= 48 And e_keyValue <= 57 Or (e_keyValue >= 96 And e_keyValue <= 105) Or (e_keyValue = 8 Or e_keyValue = 46)) Then
                e.Handled = True
            Else
                e.Handled = False
                Exit Sub
            End If
            ' Backspace and Delete both remove only the last digit.
            If ((e_keyValue = 8) Or (e_keyValue = 46)) And (str.Length > 0) Then str = str.Substring(0, str.Length - 1)
            If e_keyValue <> 8 And e_keyValue <> 46 Then
                ' Maps keypad codes onto character codes: keypad 1 (97) becomes 49, which is "1".
                If ((e_keyValue >= 96) And (e_keyValue <= 105)) Then e_keyValue = e_keyValue - 48
                str = str & Convert.ToChar(e_keyValue)
            End If
            ' The last two digits are always cents: "5" shows 0.05, "52" shows 0.52, "523" shows
            ' 5.23.
            If (str.Length = 0) Then txtAmount.Text = "" : Exit Sub
            If (str.Length = 1) Then txtAmount.Text = "0.0" & str : Exit Sub
            If (str.Length = 2) Then txtAmount.Text = "0." & str : Exit Sub
            If (str.Length > 2) Then
                ' Drops one leading zero once there are four digits. Typing 0, 5, 2, 3 gives
                ' "0523", which becomes "523" and shows 5.23.
                If ((str.Length >= 4) And (str.Substring(0, 1) = "0")) Then str = str.Substring(1)
                txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
            End If
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub txtAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAmount.KeyPress
        Try
            ' Swallows every character so the box shows only the text KeyDown writes.
            e.Handled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodInfo.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub txtComment_KeyDown(sender As Object, e As KeyEventArgs) Handles txtComment.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter in the comment box submits, running the same comment check.
            cmdUpdate_Click(sender, e)
        End If

    End Sub

    Private Sub frmManualPrice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtAmount.Focus()
    End Sub
    Private Sub txtAmount_DoubleClick(sender As Object, e As EventArgs) Handles txtAmount.DoubleClick
        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            On Error Resume Next
            ' Takes the first three characters of the system folder path, the drive root such as
            ' "C:\", to locate the tablet input program. On Error Resume Next ignores any failure
            ' to start it.
            Process.Start(Mid(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
        End If
    End Sub
End Class
