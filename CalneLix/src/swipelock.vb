' Pattern lock that reads six digits from the cursor's path across a three-by-three grid of cells.
' A timer polls the cursor position relative to the form's outer bounds, and ChangeButton maps
' that position to a cell. Each cell lights up and appends its digit at most once. When six digits
' have been collected, polling stops and the form closes, leaving the sequence in the public XPass
' for the caller. The cursor is hidden while the form is open and shown again when it closes.
Imports System.Math

Public Class swipelock

    Dim Btn1, Btn2, Btn3, Btn4, Btn5, Btn6, Btn7, Btn8, Btn9 As Boolean
    ''' <summary>
    ''' Holds the collected digits. Because each cell counts only once, the digits never repeat.
    ''' </summary>
    Public XPass As String
    Private Sub CalculatePassword(ByVal Number As String)
        XPass = XPass & Number
        textpass.Text = XPass
        ' Count here is the number of characters, which is one per visited cell.
        If XPass.Count = 6 Then
            Timer1.Stop()
            fadeout()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim xx As String

        TextBox3.Text = (MousePosition - Bounds.Location).ToString
        ' The integer offsets are stored as strings. ChangeButton's comparisons depend on VB's
        ' implicit conversion back to numbers.
        xx = (MousePosition - Bounds.Location).X
        Dim yy As String = (MousePosition - Bounds.Location).Y

        ChangeButton(xx, yy)

    End Sub
    ''' <summary>
    ''' Columns span x 26–122, 137–224 and 244–331, and rows span y 100–186, 205–287 and 309–391.
    ''' For example, the offset (150, 250) falls in the middle column and middle row, so it lights
    ''' P5 and appends "5". Gaps between the ranges match no cell.
    ''' </summary>
    Private Sub ChangeButton(ByVal x As String, ByVal y As String)
        If x >= 26 And x <= 122 And (y >= 100 And y <= 186) And Btn1 = False Then
            Btn1 = True
            P1.BackgroundImage = My.Resources.bd1
            CalculatePassword("1")
        End If
        If x >= 137 And x <= 224 And (y >= 100 And y <= 186) And Btn2 = False Then
            Btn2 = True
            P2.BackgroundImage = My.Resources.bd1
            CalculatePassword("2")
        End If
        If x >= 244 And x <= 331 And (y >= 100 And y <= 186) And Btn3 = False Then
            Btn3 = True
            P3.BackgroundImage = My.Resources.bd1
            CalculatePassword("3")
        End If

        If x >= 26 And x <= 122 And (y >= 205 And y <= 287) And Btn4 = False Then
            Btn4 = True
            P4.BackgroundImage = My.Resources.bd1
            CalculatePassword("4")
        End If
        If x >= 137 And x <= 224 And (y >= 205 And y <= 287) And Btn5 = False Then
            Btn5 = True
            P5.BackgroundImage = My.Resources.bd1
            CalculatePassword("5")
        End If
        If x >= 244 And x <= 331 And (y >= 205 And y <= 287) And Btn6 = False Then
            Btn6 = True
            P6.BackgroundImage = My.Resources.bd1
            CalculatePassword("6")
        End If

        If x >= 26 And x <= 122 And (y >= 309 And y <= 391) And Btn7 = False Then
            Btn7 = True
            P7.BackgroundImage = My.Resources.bd1
            CalculatePassword("7")
        End If


        If x >= 137 And x <= 224 And (y >= 309 And y <= 391) And Btn8 = False Then
            Btn8 = True
            P8.BackgroundImage = My.Resources.bd1
            CalculatePassword("8")
        End If
        If x >= 244 And x <= 331 And (y >= 309 And y <= 391) And Btn9 = False Then
            Btn9 = True
            P9.BackgroundImage = My.Resources.bd1
            CalculatePassword("9")
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        ' Places the cursor at offset (50, 30) from the form's corner. That point is above the
        ' first row, so no digit is recorded at the start.
        Cursor.Position = New System.Drawing.Point(Me.Location.X + 50, Me.Location.Y + 30)
        Cursor.Hide()
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        TextBox1.Text = Cursor.Position.ToString
        TextBox3.Text = (MousePosition - Bounds.Location).ToString

    End Sub
    ''' <summary>
    ''' Clears every visited flag and image. Setting XPass to Nothing works because concatenating
    ''' Nothing with a digit yields just the digit.
    ''' </summary>
    Private Sub resetdefaults()
        Btn1 = False
        Btn2 = False
        Btn3 = False
        Btn4 = False
        Btn5 = False
        Btn6 = False
        Btn7 = False
        Btn8 = False
        Btn9 = False

        P1.BackgroundImage = My.Resources.bup5
        P2.BackgroundImage = My.Resources.bup5
        P3.BackgroundImage = My.Resources.bup5
        P4.BackgroundImage = My.Resources.bup5
        P5.BackgroundImage = My.Resources.bup5
        P6.BackgroundImage = My.Resources.bup5
        P7.BackgroundImage = My.Resources.bup5
        P8.BackgroundImage = My.Resources.bup5
        P9.BackgroundImage = My.Resources.bup5
        XPass = Nothing
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        fadeout()
    End Sub

    ''' <summary>
    ''' Shows the cursor again to undo the Hide from Load before the form closes.
    ''' </summary>
    Private Sub fadeout()
        Cursor.Show()
        Me.Close()
    End Sub
End Class
