' Lets the user style twenty touch-screen buttons and link each one to an inventory item, saving
' the settings through tallebex.dbConnection. On load, loadbuttons reads the saved rows and
' applies text, font, style and colours to cmdTouch_1 through cmdTouch_20 in order. Clicking one
' of those buttons records its name in btnID and shows the editing panel. There, the colour, font,
' lookup and description handlers shape btnSample as a preview. cmdSave reads that preview and the
' UPC, writes them under btnID, and reloads every button so the change shows at once.
Imports System.Data.SqlServerCe
Imports System.Data
Imports C1.Win.C1Input
Public Class frmKeyboardSetup
    ''' <summary>
    ''' Holds the name of the touch button being edited. Each cmdTouch_N click handler sets it, and
    ''' cmdSave passes it to UpdateKeyboardButton as the key of the row to update. It stays empty
    ''' until a button is clicked, and keeps its value after Cancel or Save.
    ''' </summary>
    Public btnID As String = String.Empty

    ''' <summary>
    ''' Only hides the editing panel. btnID, the sample and the text boxes keep their values, so the
    ''' next button opened starts from them.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        GroupControl1.Visible = False
    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        ' The colour is applied only when the dialog returns OK. This dialog is shared with the
        ' text colour button, so it opens on the last colour picked by either.
        If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            btnSample.BackColor = ColorDialog1.Color
            btnSample.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Sets the sample's text colour. cmdSave stores this colour as its ARGB integer written as
    ''' text.
    ''' </summary>
    Private Sub btntxtColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntxtColor.Click
        If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            btnSample.ForeColor = ColorDialog1.Color
            btnSample.Refresh()
        End If
    End Sub

    Private Sub cmdtxtSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdtxtSize.Click
        ' As with the colour dialogs, the font is applied only when the dialog returns OK.
        If FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            btnSample.Font = FontDialog1.Font
        End If

        btnSample.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the lookup list modally and copies its UPCCode and ItemDescription however it was
    ''' closed. Writing txtDescription fires its TextChanged handler, which also puts the
    ''' description on the sample button.
    ''' </summary>
    Private Sub cmdItemLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdItemLookup.Click
        Dim frml As New frmInventoryList

        frml.ShowDialog()
        txtUPC.Text = frml.UPCCode
        txtDescription.Text = frml.ItemDescription
        frml.Dispose()

    End Sub

    ''' <summary>
    ''' Keeps the sample's caption in step with the description, so the preview shows the same text
    ''' that cmdSave stores for the button.
    ''' </summary>
    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        btnSample.Text = txtDescription.Text
    End Sub

    Private Sub frmKeyboardSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadbuttons()
    End Sub
    ''' <summary>
    ''' Matches rows to buttons by position: row 0 styles cmdTouch_1, row 1 styles cmdTouch_2, and
    ''' so on. The order in which GetKeyboardSettings returns rows therefore decides which button
    ''' each setting lands on. An empty table leaves every button with its designer values.
    ''' </summary>
    Private Sub loadbuttons()
        ' With Resume Next, a failing statement is skipped and execution goes on with the next
        ' one. One bad column leaves just that property unchanged while the rest of the row still
        ' applies.
        On Error Resume Next
        Dim newarraylist As New ArrayList

        newarraylist.Add(cmdTouch_1)
        newarraylist.Add(cmdTouch_2)
        newarraylist.Add(cmdTouch_3)
        newarraylist.Add(cmdTouch_4)
        newarraylist.Add(cmdTouch_5)
        newarraylist.Add(cmdTouch_6)
        newarraylist.Add(cmdTouch_7)
        newarraylist.Add(cmdTouch_8)
        newarraylist.Add(cmdTouch_9)
        newarraylist.Add(cmdTouch_10)
        newarraylist.Add(cmdTouch_11)
        newarraylist.Add(cmdTouch_12)
        newarraylist.Add(cmdTouch_13)
        newarraylist.Add(cmdTouch_14)
        newarraylist.Add(cmdTouch_15)
        newarraylist.Add(cmdTouch_16)
        newarraylist.Add(cmdTouch_17)
        newarraylist.Add(cmdTouch_18)
        newarraylist.Add(cmdTouch_19)
        newarraylist.Add(cmdTouch_20)

        Dim dtkeyboardsetting As DataTable = tallebex.dbConnection.GetKeyboardSettings
        For i As Integer = 0 To dtkeyboardsetting.Rows.Count - 1
            Dim btn As Button = newarraylist(i)
            If Not btn Is Nothing Then
                btn.Text = dtkeyboardsetting.Rows(i)("Text")
                Dim fontstyle As System.Drawing.Font = Nothing
                ' All saved styles are combined, so a row saved as bold and italic loads as both.
                Dim style As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                If Convert.ToBoolean(dtkeyboardsetting.Rows(i)("Bold")) Then style = style Or System.Drawing.FontStyle.Bold
                If Convert.ToBoolean(dtkeyboardsetting.Rows(i)("Italic")) Then style = style Or System.Drawing.FontStyle.Italic
                If Convert.ToBoolean(dtkeyboardsetting.Rows(i)("Strikeout")) Then style = style Or System.Drawing.FontStyle.Strikeout
                If Convert.ToBoolean(dtkeyboardsetting.Rows(i)("Underline")) Then style = style Or System.Drawing.FontStyle.Underline
                fontstyle = New System.Drawing.Font(dtkeyboardsetting.Rows(i)("Font").ToString(), CType(dtkeyboardsetting.Rows(i)("Size"), Single), style)
                ' If the Font constructor on the line above fails, Resume Next skips its
                ' assignment and fontstyle stays Nothing. This check then keeps the button's
                ' current font.
                If Not fontstyle Is Nothing Then btn.Font = fontstyle
                ' Colours come back as the integer strings cmdSave wrote from ToArgb. For example,
                ' opaque white is saved as "-1", and CInt then FromArgb turn -1 back into white.
                btn.ForeColor = Drawing.Color.FromArgb(CInt(dtkeyboardsetting.Rows(i)("TextColor")))
                btn.BackColor = Drawing.Color.FromArgb(CInt(dtkeyboardsetting.Rows(i)("ButtonColor")))
            End If
        Next
        newarraylist = Nothing
    End Sub

    ''' <summary>
    ''' Each cmdTouch_N handler only records which button is being edited and opens the panel. It
    ''' does not load that button's saved settings into the sample, so the preview keeps whatever
    ''' font, colours and text it last had.
    ''' </summary>
    Private Sub cmdTouch_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_20.Click
        btnID = "cmdTouch_20"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_19.Click
        btnID = "cmdTouch_19"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_18.Click
        btnID = "cmdTouch_18"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_17.Click
        btnID = "cmdTouch_17"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_16.Click
        btnID = "cmdTouch_16"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_15.Click
        btnID = "cmdTouch_15"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_14.Click
        btnID = "cmdTouch_14"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_13.Click
        btnID = "cmdTouch_13"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_12.Click
        btnID = "cmdTouch_12"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_11.Click
        btnID = "cmdTouch_11"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_10.Click
        btnID = "cmdTouch_10"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_9.Click
        btnID = "cmdTouch_9"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_8.Click
        btnID = "cmdTouch_8"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_7.Click
        btnID = "cmdTouch_7"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_6.Click
        btnID = "cmdTouch_6"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_5.Click
        btnID = "cmdTouch_5"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_4.Click
        btnID = "cmdTouch_4"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_3.Click
        btnID = "cmdTouch_3"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_2.Click
        btnID = "cmdTouch_2"
        GroupControl1.Visible = True

    End Sub

    Private Sub cmdTouch_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_1.Click
        btnID = "cmdTouch_1"
        GroupControl1.Visible = True

    End Sub

    ''' <summary>
    ''' The visible flag is 1 unless chkHide is checked. The four style flags are 1 or 0, read from
    ''' the sample's current font.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim visible As Integer
            visible = 1
            If chkHide.Checked = True Then
                visible = 0
            End If
            Dim bold As Integer
            bold = 0
            Dim italic As Integer
            italic = 0
            Dim strike As Integer
            strike = 0
            Dim under As Integer
            under = 0

            ' All four style flags are saved, and loadbuttons applies them together.
            If btnSample.Font.Bold = True Then
                bold = 1
            End If

            If btnSample.Font.Italic = True Then
                italic = 1
            End If
            If btnSample.Font.Strikeout = True Then
                strike = 1
            End If
            If btnSample.Font.Underline = True Then
                under = 1
            End If


            ' Font size and both colours are passed as strings, the colours as ToArgb integers.
            ' After the update, loadbuttons reruns so the saved look shows on the touch button.
            ' Any exception from the update or the reload is shown as its message, and the panel
            ' stays open.
            tallebex.dbConnection.UpdateKeyboardButton(btnID, visible, txtDescription.Text, btnSample.Font.Name, bold, italic, strike, under, btnSample.Font.Size.ToString, btnSample.ForeColor.ToArgb.ToString, btnSample.BackColor.ToArgb.ToString, txtUPC.Text)
            loadbuttons()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub cmdTouch_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_22.Click

    End Sub

    Private Sub cmdTouch_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_21.Click

    End Sub

    Private Sub cmdTouch_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_23.Click

    End Sub

    Private Sub cmdTouch_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouch_24.Click

    End Sub
End Class
