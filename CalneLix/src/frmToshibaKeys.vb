''' <summary>
''' Lets the user restyle and reassign 24 on-screen keys, which it loads from and saves back through
''' tallebex.dbConnection. Clicking a key records its id in btnID and shows the editor group, where
''' btnSample previews the font and colours picked in the dialogs, and the item lookup fills the UPC
''' and description. cmdSave sends the sample's settings under the recorded id and then calls
''' loadbuttons again, so every key is restyled from the stored settings. Pick a key before saving,
''' because btnID is the only link between the key clicked and the row updated.
''' </summary>
Public Class frmToshibaKeys

    ''' <summary>
    ''' Set only by the key handlers below, in the form "cmdTouch_N", and read by cmdSave_Click as
    ''' the key to update; it is not cleared after a save.
    ''' </summary>
    Public btnID As String = String.Empty

    ''' <summary>
    ''' Each of the 24 handlers follows this pattern. It maps control cmdToshiba_N to the id
    ''' "cmdTouch_N" and reveals the editor, so a maintainer adding a key must add a handler and a
    ''' loadbuttons entry with the same number.
    ''' </summary>
    Private Sub cmdToshiba_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_1.Click
        btnID = "cmdTouch_1"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_2.Click
        btnID = "cmdTouch_2"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_3.Click
        btnID = "cmdTouch_3"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_4.Click
        btnID = "cmdTouch_4"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_5.Click
        btnID = "cmdTouch_5"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_6.Click
        btnID = "cmdTouch_6"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_7.Click
        btnID = "cmdTouch_7"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_8.Click
        btnID = "cmdTouch_8"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_9.Click
        btnID = "cmdTouch_9"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_10.Click
        btnID = "cmdTouch_10"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_11.Click
        btnID = "cmdTouch_11"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_12.Click
        btnID = "cmdTouch_12"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_13.Click
        btnID = "cmdTouch_13"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_14.Click
        btnID = "cmdTouch_14"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_15.Click
        btnID = "cmdTouch_15"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_16.Click
        btnID = "cmdTouch_16"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_17.Click
        btnID = "cmdTouch_17"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_18.Click
        btnID = "cmdTouch_18"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_19.Click
        btnID = "cmdTouch_19"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_20.Click
        btnID = "cmdTouch_20"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_21.Click
        btnID = "cmdTouch_21"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_22.Click
        btnID = "cmdTouch_22"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_23.Click
        btnID = "cmdTouch_23"
        GroupControl1.Visible = True
    End Sub
    Private Sub cmdToshiba_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToshiba_24.Click
        btnID = "cmdTouch_24"
        GroupControl1.Visible = True
    End Sub

    ''' <summary>
    ''' Restyles the keys from GetToshibaKeyboardSettings by position: row 0 styles cmdToshiba_1,
    ''' row 23 styles cmdToshiba_24. The row order the query returns therefore decides which key
    ''' gets which settings.
    ''' </summary>
    Private Sub loadbuttons()
        ' With Resume Next, a failing statement such as a null cell or a bad font name is skipped,
        ' and the loop continues with the key's earlier property values left in place.
        On Error Resume Next

        Dim btnList As ArrayList
        Dim btn As Button
        Dim bFont As Font
        btnList = New ArrayList
        ' The order of these Add calls is the order in which rows are applied, so keep it in step
        ' with the numbering.
        btnList.Add(cmdToshiba_1)
        btnList.Add(cmdToshiba_2)
        btnList.Add(cmdToshiba_3)
        btnList.Add(cmdToshiba_4)
        btnList.Add(cmdToshiba_5)
        btnList.Add(cmdToshiba_6)
        btnList.Add(cmdToshiba_7)
        btnList.Add(cmdToshiba_8)
        btnList.Add(cmdToshiba_9)
        btnList.Add(cmdToshiba_10)
        btnList.Add(cmdToshiba_11)
        btnList.Add(cmdToshiba_12)
        btnList.Add(cmdToshiba_13)
        btnList.Add(cmdToshiba_14)
        btnList.Add(cmdToshiba_15)
        btnList.Add(cmdToshiba_16)
        btnList.Add(cmdToshiba_17)
        btnList.Add(cmdToshiba_18)
        btnList.Add(cmdToshiba_19)
        btnList.Add(cmdToshiba_20)
        btnList.Add(cmdToshiba_21)
        btnList.Add(cmdToshiba_22)
        btnList.Add(cmdToshiba_23)
        btnList.Add(cmdToshiba_24)

        Dim dt As DataTable = tallebex.dbConnection.GetToshibaKeyboardSettings()
        ' With zero rows the loop body never runs and the keys keep their designer appearance.
        For i As Integer = 0 To dt.Rows.Count - 1
            btn = btnList(i)
            If btn Is Nothing = False Then
                btn.Text = dt.Rows(i).Item("Text")
                ' Only the first true flag is used, checked as Bold, then Italic, then Strikeout,
                ' then Underline. A row with both Bold and Underline set shows bold text only.
                If Convert.ToBoolean(dt.Rows(i).Item("Bold")) = True Then
                    bFont = New Font(dt.Rows(i).Item("Font").ToString, CType(dt.Rows(i).Item("Size"), Single), FontStyle.Bold)
                ElseIf Convert.ToBoolean(dt.Rows(i).Item("Italic")) = True Then
                    bFont = New Font(dt.Rows(i).Item("Font").ToString, CType(dt.Rows(i).Item("Size"), Single), FontStyle.Italic)
                ElseIf Convert.ToBoolean(dt.Rows(i).Item("Strikeout")) = True Then
                    bFont = New Font(dt.Rows(i).Item("Font").ToString, CType(dt.Rows(i).Item("Size"), Single), FontStyle.Strikeout)
                ElseIf Convert.ToBoolean(dt.Rows(i).Item("Underline")) = True Then
                    bFont = New Font(dt.Rows(i).Item("Font").ToString, CType(dt.Rows(i).Item("Size"), Single), FontStyle.Underline)
                Else
                    bFont = New Font(dt.Rows(i).Item("Font").ToString, CType(dt.Rows(i).Item("Size"), Single), FontStyle.Regular)
                End If
                btn.Font = bFont
                ' Colours are stored as signed ARGB integers. Opaque red saved through ToArgb is
                ' -65536, and FromArgb(-65536) gives it back.
                btn.ForeColor = Color.FromArgb(CType(dt.Rows(i).Item("TextColor"), Integer))
                btn.BackColor = Color.FromArgb(CType(dt.Rows(i).Item("ButtonColor"), Integer))
            End If
        Next


        btnList = Nothing
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Try
            'Save The Button Setting
            Dim _enabled As Integer = 1
            ' The stored value is the reverse of the checkbox: ticking Hide saves 0 and leaving it
            ' clear saves 1.
            If chkHide.Checked = True Then
                _enabled = 0
            End If

            ' Each style flag is turned into 1 or 0 for storage. Unlike loadbuttons, all four are
            ' sent, so a bold underlined sample saves 1 for both.
            Dim _bold As Integer = 0
            If Me.btnSample.Font.Bold = True Then
                _bold = 1
            End If

            Dim _Italic As Integer = 0
            If Me.btnSample.Font.Italic = True Then
                _Italic = 1
            End If

            Dim _Strikeout As Integer = 0
            If Me.btnSample.Font.Strikeout = True Then
                _Strikeout = 1
            End If
            Dim _Underline As Integer = 0
            If Me.btnSample.Font.Underline = True Then
                _Underline = 1
            End If

            ' Size and both colours go out as strings, for example a 12-point font as "12" and a
            ' white background as "-1". The UPC and description come from the text boxes, not from
            ' the sample.
            tallebex.dbConnection.UpdateToshibaKey(btnID, _enabled, Me.txtDescription.Text, Me.btnSample.Font.Name, _bold, _Italic, _Strikeout, _Underline, Me.btnSample.Font.Size.ToString, Me.btnSample.ForeColor.ToArgb.ToString, btnSample.BackColor.ToArgb.ToString, Me.txtUPC.Text)

            'Reload Everything
            loadbuttons()

        Catch ex As Exception
            ' If the update throws, the reload above is skipped and the keys keep their previous
            ' look.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        ' The dialog's result is not checked, so closing it with Cancel still assigns
        ' ColorDialog1.Color. That is the last colour chosen in this shared dialog.
        ColorDialog1.ShowDialog()
        btnSample.BackColor = ColorDialog1.Color
        btnSample.Refresh()
    End Sub

    Private Sub btntxtColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntxtColor.Click
        ' This dialog is shared with the background picker, so it opens on whichever colour was
        ' picked last in either handler.
        ColorDialog1.ShowDialog()
        btnSample.ForeColor = ColorDialog1.Color
        btnSample.Refresh()
    End Sub

    Private Sub cmdtxtSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdtxtSize.Click
        ' The chosen Font object is assigned directly, and cmdSave_Click later reads its Name,
        ' Size and style flags from btnSample.
        FontDialog1.ShowDialog()
        btnSample.Font = FontDialog1.Font
        btnSample.Refresh()
    End Sub


    Private Sub frmToshibaKeys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The keys are styled before the dock is shown, so the user never sees them in their
        ' designer defaults.
        Me.loadbuttons()
        DockToshiba1.Visible = True
    End Sub

    Private Sub txtDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        ' The sample's caption tracks the description box, including text set by the item lookup.
        btnSample.Text = txtDescription.Text
    End Sub

    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        Me.Close()
    End Sub

    Private Sub cmdItemLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdItemLookup.Click
        ' The list is shown modally, and UPCCode and ItemDescription are read after it closes but
        ' before Dispose.
        Dim uItem As New frmInventoryList
        uItem.ShowDialog()
        txtUPC.Text = uItem.UPCCode
        ' Setting the description fires TextChanged, which copies the new text onto btnSample.
        txtDescription.Text = uItem.ItemDescription
        uItem.Dispose()
    End Sub
End Class
