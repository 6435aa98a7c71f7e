' Builds and edits the tile grids of a touch-screen menu setup control. SubMenu_Draw lays out a
' panel of twenty empty tiles, and LoadButtonFromDB then styles those tiles in row order with
' captions, fonts, colours and images read from the database. Right-click menus store a source id
' and a target id in shared fields, and the copy, paste and clear handlers use them to call the
' database and redraw. Two timers slide a side panel in and out; it holds an editor where a sample
' tile previews changes before MetroButton1_Click saves them through an update call chosen by
' ButtonType. The UPC box also works as a product search: it fills a grid, and the picked row is
' copied back into the editor.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports DevComponents.DotNetBar.TabStrip
Imports DevComponents.DotNetBar.Metro
Partial Public Class ucMenuSetup
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Clearing both lists and Panel7 first means the panel and group created here sit at index 0,
    ''' which is where the tile loop and LoadButtonFromDB look for them.
    ''' </summary>
    Private Sub SubMenu_Draw(ByVal MenuId As Integer, ByVal Header As String)
        Try
            mtroPanel_Sub.Clear()
            mtroGroup1_Sub.Clear()
            Panel7.Controls.Clear()
            Dim pnl As New MetroTilePanel()
            pnl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
            pnl.ContainerControlProcessDialogKey = True
            pnl.DragDropSupport = True
            pnl.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
            pnl.TabIndex = 0
            pnl.Text = "MetroTilePanel1"
            ' MenuId goes into the control names only; the tiles themselves are generic until the
            ' database pass styles them.
            pnl.Name = "MetroPanel" & MenuId
            pnl.Size = Panel7.Size
            pnl.Visible = True
            pnl.BackgroundStyle.Class = "MetroTileGroupTitle"
            Panel7.Controls.Add(pnl)
            mtroPanel_Sub.Add(pnl)
            Dim itemcont As New ItemContainer()
            itemcont.Name = "MetroGroup" & MenuId
            itemcont.TitleText = Header
            itemcont.TitleVisible = True
            Dim fontName As String = "MS Sans Serif"
            Dim fontSize As Single = 27
            Dim titleStyle As System.Drawing.FontStyle = FontStyle.Bold
            ' The size is in pixels, not points, so the group title is 27 pixels high whatever the
            ' screen DPI.
            Dim ft As New Font(fontName, fontSize, titleStyle, GraphicsUnit.Pixel)
            itemcont.TitleStyle.Font = ft
            itemcont.TitleStyle.TextColor = Color.LightSlateGray
            mtroGroup1_Sub.Add(itemcont)
            itemcont.MultiLine = True
            pnl.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {itemcont})
            Panel7.Controls.Add(pnl)
            Panel7.Refresh()
            Dim tileCountinRow As Integer = 5
            Dim tileRowCount As Integer = 5
            ' The width is shared by five tiles after a 30-pixel margin, and Fix truncates it. For
            ' example, a Panel7 width of 533 gives (533 - 30) / 5 = 100.6, so each tile is 100
            ' pixels wide.
            Dim w As Double = (Panel7.Width - 30) / tileRowCount
            Dim h As Double = 90
            ' Exactly twenty tiles are made each time. With five per row, the multiline container
            ' wraps them into four rows.
            For index = 0 To 19
                Dim tile As New MetroTileItem()
                tile.TileSize = New System.Drawing.Size(Convert.ToInt32(Fix(w)), Convert.ToInt32(Fix(h)))

                tile.Visible = True
                ' The loop index becomes the tile name; LoadButtonFromDB replaces it with IDNum on
                ' tiles that get a database row.
                tile.Name = index
                tile.TileStyle.Border = eStyleBorderType.Solid
                tile.TileStyle.BorderBottom = eStyleBorderType.Solid
                tile.TileStyle.BorderLeft = eStyleBorderType.Solid
                tile.TileStyle.BorderRight = eStyleBorderType.Solid
                tile.TileStyle.BorderTop = eStyleBorderType.Solid
                tile.TileStyle.BorderWidth = 0
                tile.TileStyle.BorderColor = Color.Red
                tile.TileStyle.BorderColor2 = Color.Red

                ' The clear at the top makes mtroGroup1_Sub(0) the container built in this call.
                mtroGroup1_Sub(0).SubItems.Add(tile)
                Panel1.Refresh()
                mtroPanel_Sub(0).Refresh()
                Panel7.Refresh()
            Next
            ' The tiles must exist before this call, because LoadButtonFromDB addresses them by
            ' row position rather than creating them.
            LoadButtonFromDB(MenuId, Header)
            C1DockingTabSubMewnuSetup.Show()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Styles the existing tiles of mtroGroup1_Sub(0): row n of the table styles SubItems(n), so
    ''' the row order from GetSubMenu1Buttons sets each button's place. The rows are fetched with
    ''' the subid field; MenuId and Header are not read. If there are more rows than tiles, the
    ''' indexing throws, the loop stops there, and the message goes to MsgBox.
    ''' </summary>
    Private Sub LoadButtonFromDB(ByVal MenuId As Integer, ByVal Header As String)
        Try
            Dim dsButtons As System.Data.DataSet = tallebex.dbConnection.GetSubMenu1Buttons(subid)
            ' A DataSet with no tables leaves every tile as SubMenu_Draw left it.
            If dsButtons.Tables.Count > 0 Then
                Dim dtButtons As System.Data.DataTable = dsButtons.Tables(0)
                For index As Integer = 0 To dtButtons.Rows.Count - 1
                    Dim btn As MetroTileItem = (CType(mtroGroup1_Sub(0).SubItems(index + 1 - 1), MetroTileItem))
                    ' A DBNull description falls back to the ButtonId text. An empty but non-null
                    ' description is still used and shows as a blank caption.
                    If Not Convert.IsDBNull(dtButtons.Rows(index)("Description")) Then
                        btn.TitleText = dtButtons.Rows(index)("Description").ToString
                        btn.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
                    Else
                        btn.TitleText = dtButtons.Rows(index)("ButtonId").ToString
                        btn.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
                    End If
                    btn.Name = dtButtons.Rows(index)("IDNum").ToString
                    ' Get Font Properties
                    Dim fontFam As String = "MS Sans Serif"
                    ' A DataRow field that holds null returns DBNull, not Nothing, so these IsNot
                    ' Nothing tests pass for any existing column. Only FontSize, TextColor, Image
                    ' and BackgroundColor also test for DBNull.
                    If dtButtons.Rows(index)("Font") IsNot Nothing Then
                        fontFam = dtButtons.Rows(index)("Font").ToString
                    End If
                    Dim fontSize As Single = 8
                    ' If FontSize is DBNull, the default of 8 stays; And evaluates both sides, and
                    ' the value is read only once both tests pass.
                    If dtButtons.Rows(index)("FontSize") IsNot Nothing And Convert.IsDBNull(dtButtons.Rows(index)("FontSize")) = False Then
                        fontSize = Convert.ToSingle(dtButtons.Rows(index)("FontSize"))
                    End If
                    Dim style As System.Drawing.FontStyle = FontStyle.Regular
                    If dtButtons.Rows(index)("FontBold") IsNot Nothing Then
                        ' Style flags are stored as the text "1". Each set flag is ORed in, so
                        ' FontBold "1" with FontItalic "1" gives Bold Or Italic, and any other
                        ' value leaves that bit clear.
                        If dtButtons.Rows(index)("FontBold").ToString = "1" Then
                            style = style Or FontStyle.Bold
                        End If
                    End If
                    If dtButtons.Rows(index)("FontItalic") IsNot Nothing Then
                        If dtButtons.Rows(index)("FontItalic").ToString = "1" Then
                            style = style Or FontStyle.Italic
                        End If
                    End If
                    If dtButtons.Rows(index)("FontUnderLine") IsNot Nothing Then
                        If dtButtons.Rows(index)("FontUnderLine").ToString = "1" Then
                            style = style Or FontStyle.Underline
                        End If
                    End If
                    ' The ForeOver column controls strikeout; MetroButton1_Click writes the
                    ' Strikeout state into the same position.
                    If dtButtons.Rows(index)("ForeOver") IsNot Nothing Then
                        If dtButtons.Rows(index)("ForeOver").ToString = "1" Then
                            style = style Or FontStyle.Strikeout
                        End If
                    End If
                    Dim ft As New Font(fontFam, fontSize, style, GraphicsUnit.Pixel)
                    Dim textColor As Integer = Color.Black.ToArgb
                    ' Colours are stored as ARGB integers. A stored 0, which is transparent black,
                    ' is replaced with opaque black (-16777216) so the caption stays visible.
                    If dtButtons.Rows(index)("TextColor") IsNot Nothing And Convert.IsDBNull(dtButtons.Rows(index)("TextColor")) = False Then
                        textColor = Convert.ToInt32(dtButtons.Rows(index)("TextColor"))
                        If textColor = 0 Then
                            textColor = Color.Black.ToArgb
                        End If
                    End If
                    btn.TitleTextFont = ft
                    btn.TitleTextColor = Color.FromArgb(textColor)
                    ' The decoded bitmap is copied into a new Bitmap so the tile does not depend
                    ' on the MemoryStream. GDI+ needs a stream-backed bitmap's stream to stay
                    ' open, and here the source is disposed and the stream closed right after the
                    ' copy.
                    If Convert.IsDBNull(dtButtons.Rows(index)("Image")) = False Then
                        If dtButtons.Rows(index)("Image") IsNot Nothing Then
                            Dim bytes As Byte() = CType(dtButtons.Rows(index)("Image"), Byte())
                            Dim ms As New MemoryStream(bytes)
                            Dim src As New Bitmap(ms)
                            Dim btmap As New Bitmap(src)
                            src.Dispose()
                            btn.TileStyle.BackgroundImage = btmap
                            ms.Close()
                        End If
                    End If
                    ' Setting BackColor and BackColor2 to the same ARGB value gives a flat fill.
                    ' Blank text resets the tile to the default colour, and DBNull leaves the
                    ' current colours unchanged.
                    If Convert.IsDBNull(dtButtons.Rows(index)("BackgroundColor")) = False Then
                        If dtButtons.Rows(index)("BackgroundColor").ToString.Trim <> String.Empty Then
                            btn.TileStyle.BackColor = Color.FromArgb(CType(dtButtons.Rows(index)("BackgroundColor"), Integer))
                            btn.TileStyle.BackColor2 = Color.FromArgb(CType(dtButtons.Rows(index)("BackgroundColor"), Integer))
                        Else
                            btn.TileColor = eMetroTileColor.Default
                        End If
                    End If
                    ' Removing the handlers before adding them keeps one Click and one
                    ' CheckedChanged handler per tile, even when this method runs repeatedly on
                    ' the same tiles, as it does after a submenu save.
                    RemoveHandler btn.Click, AddressOf MenuButton1_Click
                    RemoveHandler btn.CheckedChanged, AddressOf MenuButton1_MouseDown
                    AddHandler btn.Click, AddressOf MenuButton1_Click
                    AddHandler btn.CheckedChanged, AddressOf MenuButton1_MouseDown
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Promotes the id recorded on right-click to the copy source and enables Paste. The temporary
    ''' id goes back to -1, so a second Copy does nothing until another right-click.
    ''' </summary>
    Private Sub CopyDetailsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyDetailsToolStripMenuItem.Click
        If tempCopiedButtonId <> -1 Then
            CopiedButtonId = tempCopiedButtonId
            PasteDetailsToolStripMenuItem.Enabled = True
            tempCopiedButtonId = -1
        End If

    End Sub

    ''' <summary>
    ''' The paste target comes from the same right-click, and -1 means no target.
    ''' PageButtonRightClick chooses between the page-button copy and the menu-button copy, and only
    ''' the menu-button branch reloads the page. Either way, the target is reset so each paste needs
    ''' a fresh right-click.
    ''' </summary>
    Private Sub PasteDetailsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasteDetailsToolStripMenuItem.Click
        If ButtonIdToPasterOn <> -1 Then
            Dim TerminalNumber As String = My.Settings.RegisterSetupTerminalNumber
            If PageButtonRightClick = True Then
                tallebex.dbConnection.CopyPageButtonDetails(TerminalNumber, Me.CopiedButtonId, ButtonIdToPasterOn)
                ButtonIdToPasterOn = -1
            Else
                tallebex.dbConnection.CopyButtonDetails(TerminalNumber, Me.CopiedButtonId, ButtonIdToPasterOn)
                LoadMenuButtons(SelectedPageNum)
                ButtonIdToPasterOn = -1
            End If

        End If
    End Sub

    ''' <summary>
    ''' The right-clicked id is cleared for this terminal and the page is reloaded. Unlike Copy,
    ''' this leaves tempCopiedButtonId set.
    ''' </summary>
    Private Sub ClearButtonToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClearButtonToolStripMenuItem.Click
        Dim TerminalNumber As String = My.Settings.RegisterSetupTerminalNumber
        If tempCopiedButtonId <> -1 Then
            CopiedButtonId = tempCopiedButtonId
            tallebex.dbConnection.ClearPageButtonDetails(TerminalNumber, CopiedButtonId)
            LoadMenuButtons(SelectedPageNum)
        End If

    End Sub
    ''' <summary>
    ''' The right-clicked button's Name must be integer text; otherwise Convert.ToInt32 throws. That
    ''' id becomes both the candidate copy source and the paste target, so one right-click prepares
    ''' Copy, Paste and Clear.
    ''' </summary>
    Private Sub menuButtonSubSettings_MouseDown(sender As Object, e As MouseEventArgs) Handles menuButtonSubSettings.MouseDown

        Dim btn As C1.Win.C1Input.C1Button = TryCast(Me.menuButtonSubSettings.SourceControl, C1.Win.C1Input.C1Button)
        If e.Button = MouseButtons.Right AndAlso btn IsNot Nothing Then
            btn.ContextMenuStrip = Me.menuButtonSubSettings
            btn.ContextMenuStrip.Show(btn, New Point(0, 0))
            tempCopiedButtonId = Convert.ToInt32(btn.Name.Trim)
            ButtonIdToPasterOn = Convert.ToInt32(btn.Name.Trim)
        End If
    End Sub

    Private Sub cmdReturn_Click(sender As System.Object, e As System.EventArgs) Handles cmdReturn.Click
        C1DockingTabGridSetup.Show()

    End Sub

    ''' <summary>
    ''' Slides PanelSide in from the right by 40 pixels per tick until its left edge reaches Width -
    ''' PanelSide.Width. For example, with a control 1000 wide and a panel 300 wide, a start at 1050
    ''' steps down to 730 and then 690; the next tick snaps it to 700 and stops the timer.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInForm.Tick
        PanelSide.BringToFront()
        Dim toPoint As Integer = Me.Width - PanelSide.Width

        ' The step of 40 rarely divides the distance evenly, so the panel overshoots, and this
        ' check snaps it back to the exact stop point.
        If PanelSide.Left <= toPoint Then
            PanelSide.Left = toPoint
            TimerSignInForm.Stop()
        End If

        If PanelSide.Left > toPoint Then
            PanelSide.Left -= 40
        End If


    End Sub

    ''' <summary>
    ''' The reverse slide: moves right by 40 per tick until the left edge reaches the control's
    ''' width, then parks the panel 50 pixels past it so none of it shows, and stops.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim toPoint As Integer = Me.Width

        If PanelSide.Left >= toPoint Then
            PanelSide.Left = toPoint + 50
            TimerSignInFormClose.Stop()
        End If

        If PanelSide.Left < toPoint Then
            PanelSide.Left += 40
        End If

    End Sub

    Private Sub cmdImage_Click(sender As System.Object, e As System.EventArgs) Handles cmdImage.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ImagePath = OpenFileDialog1.FileName()

            ' The file is read into a copy so it is not held open; ImagePath and img are both
            ' passed on save.
            Dim oldImg As Image = img
            ' Using disposes the file-backed image as soon as it has been copied, so the file is
            ' released while img keeps the copy.
            Using fileImg As Image = Image.FromFile(ImagePath)
                img = New Bitmap(fileImg)
            End Using
            btnSample.TileStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.Stretch
            btnSample.TileStyle.BackgroundImage = img
            ' The old image is disposed only after btnSample points to the new one, so the sample
            ' tile never paints a disposed bitmap.
            If oldImg IsNot Nothing Then oldImg.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Setting both background colours to the same value gives the sample tile a flat fill instead
    ''' of a gradient.
    ''' </summary>
    Private Sub ColorPickerButton1_SelectedColorChanged(sender As Object, e As System.EventArgs) Handles ColorPickerButton1.SelectedColorChanged
        btnSample.TileStyle.BackColor = ColorPickerButton1.SelectedColor
        btnSample.TileStyle.BackColor2 = ColorPickerButton1.SelectedColor
        btnSample.Refresh()

    End Sub

    Private Sub ColorPickerButton2_SelectedColorChanged(sender As Object, e As System.EventArgs) Handles ColorPickerButton2.SelectedColorChanged
        btnSample.TitleTextColor = ColorPickerButton2.SelectedColor
        btnSample.Refresh()
    End Sub

    ''' <summary>
    ''' Saves the sample tile's settings. Font flags are saved as the text "0" or "1" and colours as
    ''' ARGB integer text, matching what LoadButtonFromDB reads back. If ButtonType matches no
    ''' branch, nothing is written, but the page is still reloaded and the panel closed.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton1.Click
        Try
            ' The waiting form is closed on both the success path and the error path, so it is
            ' never left open.
            mainform.ShowWaitingForm()
            Dim bold As String = "0"
            Dim underline As String = "0"
            Dim Italic As String = "0"
            Dim strike As String = "0"

            If btnSample.TitleTextFont.Bold = True Then
                bold = "1"
            End If
            If btnSample.TitleTextFont.Italic = True Then
                Italic = "1"
            End If
            If btnSample.TitleTextFont.Underline = True Then
                underline = "1"
            End If
            If btnSample.TitleTextFont.Strikeout = True Then
                strike = "1"
            End If
            Dim qty As Integer = 1
            Dim mod1 As String = String.Empty
            Dim mod2 As String = String.Empty
            Dim mod3 As String = String.Empty
            Dim selColor As Color
            selColor = btnSample.TileStyle.BackColor
            ' Opaque red, for example, is saved as "-65536".
            Dim colInt = selColor.ToArgb()
            Dim TerminalNumber As String = My.Settings.RegisterSetupTerminalNumber
            If ButtonType = "TouchScreen" Then
                ' Only the touch-screen update receives the ChkSub flag and the four sub text
                ' boxes. The font size appears twice in the argument list.
                tallebex.dbConnection.UpdateMenuButtonDetails(TerminalNumber, ButtonID, Me.txtUPC.Text.Trim(), Me.txtDescription.Text.Trim(), colInt.ToString, btnSample.TitleTextColor.ToArgb.ToString, btnSample.TitleTextFont.Size.ToString, ImagePath, "", "", "", "", btnSample.TitleTextFont.Name.Trim(), bold, Italic, btnSample.TitleTextFont.Size.ToString, underline, strike, qty, mod1, mod2, mod3, img, ChkSub.Checked, txtSub1.Text.Trim, txtSub2.Text.Trim, txtSub3.Text.Trim, txtSub4.Text.Trim)
            ElseIf ButtonType = "SubMenu1" Then
                ' The submenu update is keyed by subid, which is converted to Integer. The loop
                ' then calls LoadButtonFromDB twenty times; each call reads the rows for subid,
                ' and the remove-then-add of handlers keeps one handler per tile.
                tallebex.dbConnection.UpdateSubMenu1ButtonDetails(CType(subid, Integer), 1, ButtonID, Me.txtUPC.Text.Trim(), Me.txtDescription.Text.Trim(), colInt.ToString, btnSample.TitleTextColor.ToArgb.ToString, btnSample.TitleTextFont.Size.ToString, ImagePath, "", "", "", "", btnSample.TitleTextFont.Name.Trim(), bold, Italic, btnSample.TitleTextFont.Size.ToString, underline, strike, qty, mod1, mod2, mod3, img)
                For g As Integer = 1 To 20
                    LoadButtonFromDB(g, "comeback")
                Next
            ElseIf ButtonType = "PageButtonEdit" Then
                ' Page buttons are saved with an empty UPC and without the img object. The page's
                ' buttons are then redrawn from PagebtnID.
                tallebex.dbConnection.UpdatePageuButtonDetails(TerminalNumber, ButtonID, String.Empty, Me.txtDescription.Text.Trim(), colInt.ToString, btnSample.TitleTextColor.ToArgb.ToString, btnSample.TitleTextFont.Size.ToString, ImagePath, "", "", "", "", btnSample.TitleTextFont.Name.Trim(), bold, Italic, btnSample.TitleTextFont.Size.ToString, underline, strike, qty, mod1, mod2, mod3)
                LoadPageButtons(PagebtnID, PagebtnID, cb1)
                ItemContainer1.Refresh()
            ElseIf ButtonType = "TableSetup" Then
                tallebex.dbConnection.UpdateTableDetails(TerminalNumber, ButtonID, Me.txtUPC.Text.Trim(), Me.txtDescription.Text.Trim(), colInt.ToString, btnSample.TitleTextColor.ToArgb.ToString, btnSample.TitleTextFont.Size.ToString, ImagePath, "", "", "", "", btnSample.TitleTextFont.Name.Trim, bold, Italic, btnSample.TitleTextFont.Size.ToString, underline, strike, qty, mod1, mod2, mod3, img)
            ElseIf ButtonType = "TablePageButtonEdit" Then
                tallebex.dbConnection.UpdateTableButtonDetails(TerminalNumber, ButtonID, String.Empty, Me.txtDescription.Text.Trim(), colInt.ToString, btnSample.TitleTextColor.ToArgb.ToString, btnSample.TitleTextFont.Size.ToString, ImagePath, "", "", "", "", btnSample.TitleTextFont.Name.Trim(), bold, Italic, btnSample.TitleTextFont.Size.ToString, underline, strike, qty, mod1, mod2, mod3)
            End If
            ' This reload of the current page runs whatever the ButtonType was.
            Me.LoadMenuButtons(SelectedPageNum)
            mainform.closeWaitingForm()
            TimerSignInFormClose.Start()
        Catch ex As Exception
            mainform.closeWaitingForm()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdText_Click(sender As System.Object, e As System.EventArgs) Handles cmdText.Click
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            btnSample.TitleTextFont = FontDialog1.Font
            btnSample.Refresh()
        End If
    End Sub

    Private Sub cmdSignInBack_Click(sender As System.Object, e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Copies the selected grid row's UPC and description into the editor. The description change
    ''' also retitles the sample tile through txtDescription_TextChanged.
    ''' </summary>
    Public Sub Additem_FromSearch()
        txtUPC.Text = C1FlexGrid1(Me.C1FlexGrid1.Row, "UPCCOde").ToString
        txtDescription.Text = C1FlexGrid1(Me.C1FlexGrid1.Row, "Description").ToString
        C1FlexGrid1.Visible = False
    End Sub

    Private Sub txtUPC_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtUPC.TextChanged
        Try
            ' Searches only for two or more characters that don't parse as a whole number; "ABC"
            ' searches, while "12345" and a 12-digit UPC do not.
            If txtUPC.Text.Length > 1 Then
                Dim intNum As Long
                ' Text that parses as a whole number is treated as a UPC being typed, so no search
                ' runs.
                If Int64.TryParse(Me.txtUPC.Text.Trim, intNum) = False Then
                    Dim dtItems As DataTable = tallebex.dbConnection.GetProducts(Me.txtUPC.Text.Trim, "1")

                    ' An empty result leaves the previous grid rows and their visibility
                    ' unchanged.
                    If dtItems.Rows.Count > 0 Then
                        ' Rows are removed down to the fixed header row 0; clearing the content
                        ' then also blanks the header captions, so they are set again below.
                        While C1FlexGrid1.Rows.Count > 1
                            C1FlexGrid1.Rows.Remove(1)
                        End While
                        C1FlexGrid1.Clear(ClearFlags.Content)
                        For t As Integer = 0 To dtItems.Rows.Count - 1
                            ' Each product adds a row at the end, and Rows.Count - 1 addresses
                            ' that new row for the five cell writes.
                            Me.C1FlexGrid1.Rows.Add()
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "UPCCode") = dtItems.Rows(t)("UPCCode").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Description") = dtItems.Rows(t)("ItemDescription").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Price") = dtItems.Rows(t)("SelectedPrice").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "OnHand") = dtItems.Rows(t)("OnHand").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Department") = dtItems.Rows(t)("DepartmentId").ToString
                        Next
                        C1FlexGrid1.Visible = True
                        C1FlexGrid1.Cols(1).Caption = "UPCCode"
                        C1FlexGrid1.Cols(2).Caption = "Description"
                        C1FlexGrid1.Cols(3).Caption = "Price"
                        C1FlexGrid1.Cols(4).Caption = "OnHand"
                        C1FlexGrid1.Cols(5).Caption = "Department"
                    End If
                End If
            Else
                ' One character or an empty box hides the results grid.
                C1FlexGrid1.Visible = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtDescription_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDescription.TextChanged
        btnSample.TitleText = txtDescription.Text
        btnSample.TitleTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

    Private Sub cmdUpdateSubMenu_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateSubMenu.Click
        ' EndEdit commits the pending edit to the data set before Update writes it. Fill then
        ' reloads the table from the database.
        Me.SubMenuBindingSource.EndEdit()
        Me.SubMenuTableAdapter.Update(Me.POSDataSet.SubMenu)
        Me.SubMenuTableAdapter.Fill(Me.POSDataSet.SubMenu)
    End Sub

    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        C1DockingTabMenu.Show()
    End Sub

    Private Sub ButtonX1_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        C1DockingTabSubMain.Show()
    End Sub

    ''' <summary>
    ''' The submenu version of Copy: it promotes the right-clicked id, enables the submenu Paste and
    ''' resets the temporary id.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        If tempCopiedButtonId <> -1 Then
            CopiedButtonId = tempCopiedButtonId
            ToolStripMenuItem2.Enabled = True
            tempCopiedButtonId = -1
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If ButtonIdToPasterOn <> -1 Then
            Dim TerminalNumber As String = My.Settings.RegisterSetupTerminalNumber
            ' The copy is keyed by subid, not the terminal number, and the tiles are redrawn from
            ' the database afterwards.
            tallebex.dbConnection.CopyButtonDetailsSubMenu(subid, Me.CopiedButtonId, ButtonIdToPasterOn)
            LoadButtonFromDB(subid, "ComeBack")
            ButtonIdToPasterOn = -1
        End If
    End Sub

    Private Sub ClearToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        If tempCopiedButtonId <> -1 Then
            ' Clears the right-clicked submenu button, then redraws the tiles. The temporary id
            ' stays set.
            tallebex.dbConnection.ClearSubButtonDetails(subid, tempCopiedButtonId)
            LoadButtonFromDB(subid, "Comeback")
        End If
    End Sub

    Private Sub C1FlexGrid1_DoubleClick(sender As Object, e As System.EventArgs) Handles C1FlexGrid1.DoubleClick
        Additem_FromSearch()
    End Sub

    Private Sub C1FlexGrid1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Additem_FromSearch()
        End If
    End Sub

    Private Sub cmboTileColor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmboTileColor.SelectedIndexChanged

        Dim clr As Color
        ' Val returns 0 for text that is not numeric, so only a positive selected value changes
        ' the colour.
        If Val(cmboTileColor.SelectedValue.ToString) > 0 Then


            btnSample.TileStyle.BackColor = clr
            btnSample.TileStyle.BackColor2 = clr
            ' The selected value is numeric text converted to the tile-colour enum. That enum
            ' value's name is then passed to Color.FromName, so the back colours follow the chosen
            ' tile colour.
            btnSample.TileColor = CType(cmboTileColor.SelectedValue.ToString, eMetroTileColor)
            btnSample.TileStyle.BackColor = Color.FromName(btnSample.TileColor.ToString())
            btnSample.TileStyle.BackColor2 = Color.FromName(btnSample.TileColor.ToString())
            btnSample.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the copied id both as text in PageBtnCopiedID and as an integer. It enables the page
    ''' Paste and resets PageButtonEditId to -1, but leaves tempCopiedButtonId set.
    ''' </summary>
    Private Sub pageCopyDetails_Click(sender As Object, e As EventArgs) Handles pageCopyDetails.Click
        If tempCopiedButtonId <> -1 Then
            Me.PageBtnCopiedID = CStr(tempCopiedButtonId)
            CopiedButtonId = tempCopiedButtonId
            pagePasteDetails.Enabled = True
            PageButtonEditId = -1
        End If
    End Sub

 
End Class
