''' <summary>
''' Adding machine: each number entered is listed on the tape and added to the total.
''' </summary>
Public Class ucCalculator
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Running sum of every number added since the last clear; the tape and lblTotal both follow
    ''' it. For example, adding 2.5 and then 3 puts "2.50" and "3.00" on the tape and shows 5.50 as
    ''' the total.
    ''' </summary>
    Dim total As Decimal = 0

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' mainform must be set before this runs: it puts the cursor in the entry box and closes the
    ''' wait form.
    ''' </summary>
    Public Sub Shown()
        Try
            txtNumber.Focus()
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdAdd_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdd.Click
        ' Text that is not a number is wiped without a message, and the total stays as it was.
        If Not IsNumeric(txtNumber.Text) Then
            txtNumber.Text = String.Empty
            Exit Sub
        End If
        Dim number As Decimal = CDec(txtNumber.Text)
        total += number
        lstTape.Items.Add(number.ToString("N2"))
        lblTotal.Text = total.ToString("N2")
        txtNumber.Text = String.Empty
        txtNumber.Focus()
    End Sub

    Private Sub cmdClear_Click(sender As System.Object, e As System.EventArgs) Handles cmdClear.Click
        total = 0
        lstTape.Items.Clear()
        lblTotal.Text = total.ToString("N2")
        txtNumber.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Enter works like the Add button; SuppressKeyPress keeps the key from reaching the text box.
    ''' </summary>
    Private Sub txtNumber_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdAdd.PerformClick()
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
