''' <summary>
''' Collects an end-of-shift cash count and shows whether it covers the amount due. The caller sets
''' ShiftTotal before showing the form, and the Shown handler copies it into the due box. Every edit
''' to a coin, bill or item box calls CalculateTotal, which rebuilds the counted total and colours
''' it against ShiftTotal. The item boxes take no typed characters; their KeyDown handlers keep a
''' digit buffer each and rewrite the text as a two-decimal amount. Closing copies the counts, item
''' amounts and trimmed descriptions into public fields for the caller to read.
''' </summary>
Public Class frmShiftBalance
    ''' <summary>
    ''' Amount the count is compared against. It must be set before the form is shown, because Shown
    ''' and CalculateTotal only read it.
    ''' </summary>
    Public ShiftTotal As Double = 0
    ''' <summary>
    ''' Filled only by cmdClose_Click: each denomination field holds count times face value, e.g. 7
    ''' quarters give 1.75.
    ''' </summary>
    Public PenT As Double
    Public DimeT As Double
    Public nickT As Double
    Public quarT As Double
    Public onesT As Double
    Public fivesT As Double
    Public tenT As Double
    Public twentiesT As Double
    Public fiftiesT As Double
    Public hundredsT As Double
    ''' <summary>
    ''' Item amounts 1 to 4 as parsed at close; totalbillsT is never assigned here.
    ''' </summary>
    Public totalbills1T As Double
    Public totalbills2T As Double
    Public totalbills3T As Double
    Public totalbills4T As Double
    Public totalbillsT As Double
    Public Item1T As String
    Public Item2T As String
    Public Item3T As String
    Public Item4T As String
    Public TotalCollected As Double

    ''' <summary>
    ''' Digit buffers for item boxes 1 to 4, kept across keystrokes. They are not re-read from the
    ''' text box, so the buffer alone decides what each item box shows.
    ''' </summary>
    Dim str1 As String = String.Empty
    Dim str2 As String = String.Empty
    Dim str3 As String = String.Empty
    Dim str4 As String = String.Empty

    ''' <summary>
    ''' Sums every denomination (count times face value) plus the four item amounts, shows the
    ''' result with two decimals and paints it green when it reaches ShiftTotal or red when it falls
    ''' short.
    ''' </summary>
    Private Sub CalculateTotal()
        ' A box that CDbl cannot parse, such as an empty one, raises an error. Execution resumes
        ' at the next line, so that term keeps its starting value of 0 and the rest of the sum
        ' still goes through.
        On Error Resume Next
        Dim Pen, nick, dime, quar, ones, fives, ten, twenties, fifties, hundreds, mistake1, mistake2, mistake3, mistake4, totalbills, TotalMistake As Double
        Dim totalmistake1, totalmistake2, totalmistake3, totalmistake4 As Double
        Dim TotalDue As Double = 0.0
        Pen = CDbl(txtPen.Text) * 0.01
        nick = CDbl(txtNick.Text) * 0.05
        dime = CDbl(txtDime.Text) * 0.1
        quar = CDbl(txtQuar.Text) * 0.25
        ones = CDbl(txt1.Text) * 1
        fives = CDbl(txt5.Text) * 5
        ten = CDbl(txt10.Text) * 10
        twenties = CDbl(txt20.Text) * 20
        fifties = CDbl(txt50.Text) * 50
        hundreds = CDbl(txt100.Text) * 100
        totalmistake1 = CDbl(txtItem1.Text)
        totalmistake2 = CDbl(txtItem2.Text)
        totalmistake3 = CDbl(txtItem3.Text)
        totalmistake4 = CDbl(txtItem4.Text)

        mistake1 = totalmistake1
        mistake2 = totalmistake2
        mistake3 = totalmistake3
        mistake4 = totalmistake4
        TotalMistake = mistake1 + mistake2 + mistake3 + mistake4
        ' For example, 3 fives, 2 ones and one item of 0.50 give 15 + 2 + 0.50, shown as "17.50".
        txtReportTotal.Text = Format(Pen + dime + nick + quar + ones + fives + ten + twenties + fifties + hundreds + TotalMistake, "0.00")

        ' This compares the rounded displayed text, not the raw sum, so an exact match such as
        ' 17.50 against 17.50 counts as covered.
        If CDbl(txtReportTotal.Text) >= ShiftTotal Then
            txtReportTotal.BackColor = Color.LimeGreen
        Else
            txtReportTotal.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Runs after the form appears, so ShiftTotal must already be set by then.
    ''' </summary>
    Private Sub frmShiftBalance_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        txtTotalDue.Text = Format(ShiftTotal, "0.00")
    End Sub

    ''' <summary>
    ''' One handler serves every amount box. The item KeyDown handlers also set text, so their
    ''' keystrokes recalculate through here as well.
    ''' </summary>
    Private Sub txt1_TextChanged(sender As Object, e As System.EventArgs) Handles txt1.TextChanged, txt10.TextChanged, txt100.TextChanged, txt20.TextChanged, txt50.TextChanged, txt5.TextChanged, txtDime.TextChanged, txtItem1.TextChanged, txtItem2.TextChanged, txtItem3.TextChanged, txtItem4.TextChanged, txtNick.TextChanged, txtPen.TextChanged, txtQuar.TextChanged
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Discards every character typed into the item box. Its text changes only through the KeyDown
    ''' handler below.
    ''' </summary>
    Private Sub txtItem1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItem1.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtItem2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItem2.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtItem3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItem3.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtItem4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItem4.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Builds item 1's amount from digit keys, cents first. Typing 1, 2, 3, 4 makes the buffer
    ''' "1234" and the box "12.34".
    ''' </summary>
    Private Sub txtItem1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem1.KeyDown
        Dim key As Integer = e.KeyValue
        ' Accepts top-row digits (48–57), keypad digits (96–105), Backspace (8) and Delete (46).
        ' Any other key leaves the buffer and text unchanged.
        If IsNumeric(key) And (((key >= 48 And key <= 57) Or (key >= 96 And key <= 105)) Or (key = 8 Or key = 46)) Then
            e.Handled = True
        Else
            e.Handled = False
            Exit Sub
        End If
        ' Backspace or Delete drops the last digit. On an empty buffer nothing is removed and the
        ' box shows "0.00".
        If ((key = 8) Or (key = 46)) And str1.Length > 0 Then
            str1 = str1.Substring(0, str1.Length - 1)
        ElseIf Not (((key = 8) Or (key = 46))) Then
            ' Moves keypad codes down to the top-row range, so numpad 7 (103) becomes 55, which
            ' Convert.ToChar turns into "7".
            If (key >= 96 And key <= 105) Then
                key = key - 48
            End If
            str1 = str1 & Convert.ToChar(key)
        End If
        ' Pads short buffers: "5" shows as "0.05" and "56" as "0.56".
        If str1.Length = 0 Then
            txtItem1.Text = "0.00"
        ElseIf str1.Length = 1 Then
            txtItem1.Text = "0.0" & str1
        ElseIf str1.Length = 2 Then
            txtItem1.Text = "0." & str1
        ElseIf str1.Length > 2 Then
            ' At four or more digits, a leading zero is dropped before formatting. For example,
            ' "0123" becomes "123" and shows as "1.23".
            If str1.Length >= 4 And str1.Substring(0, 1) = "0" Then
                str1 = str1.Substring(1)
            End If
            txtItem1.Text = str1.Substring(0, str1.Length - 2) & "." & str1.Substring(str1.Length - 2)
        End If
    End Sub

    ''' <summary>
    ''' Same entry rules as item 1, using its own buffer str2.
    ''' </summary>
    Private Sub txtItem2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem2.KeyDown
        Dim key As Integer = e.KeyValue
        If IsNumeric(key) And (((key >= 48 And key <= 57) Or (key >= 96 And key <= 105)) Or (key = 8 Or key = 46)) Then
            e.Handled = True
        Else
            e.Handled = False
            Exit Sub
        End If
        If ((key = 8) Or (key = 46)) And str2.Length > 0 Then
            str2 = str2.Substring(0, str2.Length - 1)
        ElseIf Not (((key = 8) Or (key = 46))) Then
            If (key >= 96 And key <= 105) Then
                key = key - 48
            End If
            str2 = str2 & Convert.ToChar(key)
        End If
        If str2.Length = 0 Then
            txtItem2.Text = "0.00"
        ElseIf str2.Length = 1 Then
            txtItem2.Text = "0.0" & str2
        ElseIf str2.Length = 2 Then
            txtItem2.Text = "0." & str2
        ElseIf str2.Length > 2 Then
            If str2.Length >= 4 And str2.Substring(0, 1) = "0" Then
                str2 = str2.Substring(1)
            End If
            txtItem2.Text = str2.Substring(0, str2.Length - 2) & "." & str2.Substring(str2.Length - 2)
        End If
    End Sub

    ''' <summary>
    ''' Same entry rules as item 1, using its own buffer str3.
    ''' </summary>
    Private Sub txtItem3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem3.KeyDown
        Dim key As Integer = e.KeyValue
        If IsNumeric(key) And (((key >= 48 And key <= 57) Or (key >= 96 And key <= 105)) Or (key = 8 Or key = 46)) Then
            e.Handled = True
        Else
            e.Handled = False
            Exit Sub
        End If

        If ((key = 8) Or (key = 46)) And str3.Length > 0 Then
            str3 = str3.Substring(0, str3.Length - 1)
        ElseIf Not (((key = 8) Or (key = 46))) Then
            If (key >= 96 And key <= 105) Then
                key = key - 48
            End If
            str3 = str3 & Convert.ToChar(key)
        End If
        If str3.Length = 0 Then
            txtItem3.Text = "0.00"
        ElseIf str3.Length = 1 Then
            txtItem3.Text = "0.0" & str3
        ElseIf str3.Length = 2 Then
            txtItem3.Text = "0." & str3
        ElseIf str3.Length > 2 Then
            If str3.Length >= 4 And str3.Substring(0, 1) = "0" Then
                str3 = str3.Substring(1)
            End If
            txtItem3.Text = str3.Substring(0, str3.Length - 2) & "." & str3.Substring(str3.Length - 2)
        End If
    End Sub

    ''' <summary>
    ''' Same entry rules as item 1, using its own buffer str4.
    ''' </summary>
    Private Sub txtItem4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem4.KeyDown
        Dim key As Integer = e.KeyValue
        If IsNumeric(key) And (((key >= 48 And key <= 57) Or (key >= 96 And key <= 105)) Or (key = 8 Or key = 46)) Then
            e.Handled = True
        Else
            e.Handled = False
            Exit Sub
        End If
        If ((key = 8) Or (key = 46)) And str4.Length > 0 Then
            str4 = str4.Substring(0, str4.Length - 1)
        ElseIf Not (((key = 8) Or (key = 46))) Then
            If (key >= 96 And key <= 105) Then
                key = key - 48
            End If
            str4 = str4 & Convert.ToChar(key)
        End If
        If str4.Length = 0 Then
            txtItem4.Text = "0.00"
        ElseIf str4.Length = 1 Then
            txtItem4.Text = "0.0" & str4
        ElseIf str4.Length = 2 Then
            txtItem4.Text = "0." & str4
        ElseIf str4.Length > 2 Then
            If str4.Length >= 4 And str4.Substring(0, 1) = "0" Then
                str4 = str4.Substring(1)
            End If
            txtItem4.Text = str4.Substring(0, str4.Length - 2) & "." & str4.Substring(str4.Length - 2)
        End If
    End Sub

    ''' <summary>
    ''' Publishes the final count into the public fields, with the same parsing and error rules as
    ''' CalculateTotal. A field whose box fails to parse keeps its previous value.
    ''' </summary>
    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        On Error Resume Next
        PenT = CDbl(txtPen.Text) * 0.01
        nickT = CDbl(txtNick.Text) * 0.05
        DimeT = CDbl(txtDime.Text) * 0.1
        quarT = CDbl(txtQuar.Text) * 0.25
        onesT = CDbl(txt1.Text) * 1
        fivesT = CDbl(txt5.Text) * 5
        tenT = CDbl(txt10.Text) * 10
        twentiesT = CDbl(txt20.Text) * 20
        fiftiesT = CDbl(txt50.Text) * 50
        hundredsT = CDbl(txt100.Text) * 100

        totalbills1T = CDbl(txtItem1.Text)
        totalbills2T = CDbl(txtItem2.Text)
        totalbills3T = CDbl(txtItem3.Text)
        totalbills4T = CDbl(txtItem4.Text)
        Item1T = txtItem1Description.Text.Trim
        Item2T = txtItem2Description.Text.Trim
        Item3T = txtItem3Description.Text.Trim
        Item4T = txtItem4Description.Text.Trim

        ' The fields are already set by this point, so the caller can read them once the form
        ' closes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every amount box switches the on-screen keyboard to layout index 3. Invalidate repaints it
    ''' so the new layout shows.
    ''' </summary>
    Private Sub txtPen_Enter(sender As Object, e As System.EventArgs) Handles txtDime.Enter, txtNick.Enter, txtPen.Enter, txtQuar.Enter, txt1.Enter, txt10.Enter, txt100.Enter, txt20.Enter, txt50.Enter, txt5.Enter, txtItem1.Enter, txtItem2.Enter, txtItem3.Enter, txtItem4.Enter
        KeyboardControl1.Keyboard.CurrentLayoutIndex = 3
        KeyboardControl1.Invalidate()
    End Sub
    ''' <summary>
    ''' The description boxes switch the keyboard back to layout index 0.
    ''' </summary>
    Private Sub txtItem1Description_Enter(sender As Object, e As System.EventArgs) Handles txtItem1Description.Enter, txtItem3Description.Enter, txtItem2Description.Enter, txtItem4Description.Enter
        KeyboardControl1.Keyboard.CurrentLayoutIndex = 0
        KeyboardControl1.Invalidate()
    End Sub


End Class
