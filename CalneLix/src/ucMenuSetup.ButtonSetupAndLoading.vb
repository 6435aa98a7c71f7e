' Loads menu and page button records from the database into DotNetBar Metro tiles and into an
' editor preview, and routes tile clicks and check changes to page switching, context menus and
' the editor. LoadMenuButtons fills one page's grid of tiles and LoadPageButtons fills one page
' tile; both wire the tiles to handlers that write shared fields such as SelectedPageNum,
' tempCopiedButtonId, ButtonIdToPasterOn and ButtonID. A tile's Name and Tag carry the record
' identity that the handlers later parse, so loading must run before the handlers can do anything
' useful. ButtonSetup repeats the same font, color, image and background rules to build the
' btnSample preview. The sub menu buttons fill the SubMenu grid and pass the chosen row to
' SubMenu_Draw.
Imports Microsoft.PointOfService
Imports System.Collections.Generic
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro.Design
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar.Controls
Imports C1.Win.C1Command
Partial Public Class ucMenuSetup
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs on a menu tile's CheckedChanged, which LoadMenuButtons wires up. It pops the settings
    ''' menu at the cursor and records which button was hit. A name holding "p" is split on "-" with
    ''' empty parts dropped, so a name such as "3-p-12" gives page "3" and button 12, and the middle
    ''' part is ignored. Any other name must be a plain integer, such as the IDNum that
    ''' LoadMenuButtons writes, or Convert.ToInt32 throws.
    ''' </summary>
    Public Sub Metro_MouseDown(ByVal sender As Object, ByVal e As EventArgs)
        Dim mousePos As System.Drawing.Point
        mousePos = System.Windows.Forms.Control.MousePosition
        Dim item As Metro.MetroTileItem = DirectCast(sender, Metro.MetroTileItem)

        menuButtonSettings.Show(mousePos)
        If item.Name.Contains("p") Then
            Dim str As String = item.Name
            Dim strArr As String() = Nothing
            Dim charSeparators As String() = New String(0) {}
            charSeparators(0) = "-"
            strArr = str.Split(charSeparators, StringSplitOptions.RemoveEmptyEntries)
            ' The copy source and the paste target both get the same id, and PageButtonRightClick
            ' records which kind of tile the ids belong to.
            SelectedPageNum = strArr(0)
            tempCopiedButtonId = Convert.ToInt32(strArr(2))
            ButtonIdToPasterOn = Convert.ToInt32(strArr(2))
            PageButtonRightClick = True
        Else
            tempCopiedButtonId = Convert.ToInt32(item.Name.Trim)
            ButtonIdToPasterOn = Convert.ToInt32(item.Name.Trim)
            PageButtonRightClick = False
        End If


        ' Clears the check so the tile is not left shown as selected after the click.
        item.Checked = False
    End Sub
    ''' <summary>
    ''' Fills the editor from a single record: from the button table when IsPage is False, and from
    ''' the page button table when True. Only row 0 is read, so an empty result makes Rows(0) throw.
    ''' There is no Try here, so the error reaches the caller; for page buttons that is the message
    ''' box in Metro_PageButton. ButtonId1 is passed ByRef but is not changed here.
    ''' </summary>
    Private Sub ButtonSetup(ByRef ButtonId1 As Integer, ByVal IsPage As Boolean)
        Dim dt As DataTable
        If Not IsPage Then
            dt = tallebex.dbConnection.GetButtonSetup(ButtonId1)
        Else
            dt = tallebex.dbConnection.GetPageButtonSetup(ButtonId1)
        End If
        ' With no Description, the preview title falls back to the ButtonId column and the
        ' description box is cleared.
        If Not Convert.IsDBNull(dt.Rows(0)("Description")) Then
            Me.btnSample.TitleText = dt.Rows(0)("Description").ToString
            Me.txtDescription.Text = dt.Rows(0)("Description").ToString
            Me.btnSample.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
        Else
            Me.txtDescription.Text = String.Empty
            Me.btnSample.TitleText = dt.Rows(0)("ButtonId").ToString
            Me.btnSample.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
        End If
        If dt.Rows(0)("PLU") IsNot Nothing Then
            Me.txtUPC.Text = dt.Rows(0)("PLU").ToString
        End If
        'text and background
        Dim calculated_ColorText As Integer
        ' These defaults hold when the columns give nothing: an 8 "MS Sans Serif" font. The size
        ' is in pixels, not points, because the Font below is built with GraphicsUnit.Pixel.
        Dim fontName As String = "MS Sans Serif"
        If dt.Rows(0)("Font") IsNot Nothing Then
            fontName = dt.Rows(0)("Font").ToString
        End If
        Dim fontSize As Single = 8
        If dt.Rows(0)("FontSize") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(0)("FontSize")) Then
            fontSize = Convert.ToSingle(dt.Rows(0)("FontSize"))
        End If
        'Setup the font style
        Dim calcul As FontStyle = FontStyle.Regular
        ' Each flag column equal to "1" ORs one more style into calcul. For example, FontBold "1"
        ' and FontUnderLine "1" with the others "0" give Bold Or Underline. ForeOver maps to
        ' Strikeout.
        If dt.Rows(0)("FontBold") IsNot Nothing Then
            If dt.Rows(0)("FontBold").ToString = "1" Then calcul = calcul Or FontStyle.Bold
        End If
        If dt.Rows(0)("FontItalic") IsNot Nothing Then
            If dt.Rows(0)("FontItalic").ToString = "1" Then calcul = calcul Or FontStyle.Italic
        End If
        If dt.Rows(0)("FontUnderLine") IsNot Nothing Then
            If dt.Rows(0)("FontUnderLine").ToString = "1" Then calcul = calcul Or FontStyle.Underline
        End If
        If dt.Rows(0)("ForeOver") IsNot Nothing Then
            If dt.Rows(0)("ForeOver").ToString = "1" Then calcul = calcul Or FontStyle.Strikeout
        End If
        Dim newFont As New Font(fontName, fontSize, calcul, Drawing.GraphicsUnit.Pixel)
        'set the text color
        calculated_ColorText = -16777216
        ' Color.FromArgb reads a packed ARGB integer, so -16777216 is opaque black, and a stored 0
        ' would be fully transparent; that is why 0 is also turned into black. A blank or DBNull
        ' TextColor keeps the black default.
        If dt.Rows(0)("TextColor") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(0)("TextColor")) Then
            If dt.Rows(0)("TextColor").ToString.Trim <> String.Empty Then
                calculated_ColorText = Convert.ToInt32(dt.Rows(0)("TextColor"))
            End If
            If calculated_ColorText = 0 Then
                calculated_ColorText = -16777216 'if no color was specified, make it black
            End If
        End If
        'Apply the text font settings
        Me.btnSample.TitleTextFont = newFont
        ' The same color goes to the title, to the text color picker and, near the end, to the
        ' price text.
        Me.btnSample.TitleTextColor = Drawing.Color.FromArgb(calculated_ColorText)
        Me.ColorPickerButton2.SelectedColor = Drawing.Color.FromArgb(calculated_ColorText)
        ' Frames are cleared first, so an image left from a button edited earlier does not stay in
        ' the preview when this record has none.
        Me.btnSample.Frames.Clear()
        If Not Convert.IsDBNull(dt.Rows(0)("Image")) AndAlso Not dt.Rows(0)("Image") Is Nothing Then
            Dim buffer As Byte() = CType(dt.Rows(0)("Image"), Byte())
            Dim mem As New System.IO.MemoryStream(buffer)
            Dim bmp As Bitmap
            ' GDI+ needs the stream a Bitmap was built from to stay open for the bitmap's whole
            ' life. Copying into a new Bitmap detaches the image, so the source bitmap can be
            ' disposed and the MemoryStream closed below.
            Using srcBmp As New Bitmap(mem)
                bmp = New Bitmap(srcBmp)
            End Using
            Dim frame1 As New MetroTileFrame()
            frame1.TileStyle.BackgroundImage = bmp
            frame1.TileStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.Center
            mem.Close()
            Me.btnSample.AutoRotateFramesInterval = 4500
            Me.btnSample.Frames.Add(frame1)
        End If
        ' DBNull.ToString gives an empty string, so a null or blank BackgroundColor falls back to
        ' the default tile color. Otherwise the value is cast to an ARGB integer and used for both
        ' gradient ends, which gives a flat color.
        If dt.Rows(0)("BackgroundColor").ToString.Trim() <> String.Empty Then
            Me.btnSample.TileStyle.BackColor = Drawing.Color.FromArgb(CType(dt.Rows(0)("BackgroundColor"), Integer))
            Me.btnSample.TileStyle.BackColor2 = Drawing.Color.FromArgb(CType(dt.Rows(0)("BackgroundColor"), Integer))
            Me.ColorPickerButton1.SelectedColor = Drawing.Color.FromArgb(CType(dt.Rows(0)("BackgroundColor"), Integer))
        Else
            Me.btnSample.TileColor = eMetroTileColor.Default
        End If
        'retrieve the submenus if applicable
        If Not Convert.IsDBNull(dt.Rows(0)("UseSubMenu")) And dt.Rows(0)("UseSubMenu").ToString = "True" Then
            ' Reached only when UseSubMenu reads as the text "True", which is what a Boolean True
            ' column gives from ToString. Any other value takes the Else branch, which clears the
            ' check box and sets all four page fields to 0.
            If dt.Rows(0)("SubMenuPage1") IsNot Nothing Then
                ChkSub.Checked = True
                txtSub1.Value = dt.Rows(0)("SubMenuPage1").ToString
            End If
            If dt.Rows(0)("SubMenuPage2") IsNot Nothing Then txtSub2.Value = dt.Rows(0)("SubMenuPage2").ToString
            If dt.Rows(0)("SubMenuPage3") IsNot Nothing Then txtSub3.Value = dt.Rows(0)("SubMenuPage3").ToString
            If dt.Rows(0)("SubMenuPage4") IsNot Nothing Then txtSub4.Value = dt.Rows(0)("SubMenuPage4").ToString
        Else
            ChkSub.Checked = False
            txtSub1.Value = 0
            txtSub2.Value = 0
            txtSub3.Value = 0
            txtSub4.Value = 0
        End If
        ' The preview always shows a zero price in the bottom-right corner, using the same Far/Far
        ' placement that LoadMenuButtons uses for real prices.
        Me.btnSample.Text = "$" & "0.00"
        Me.btnSample.TileStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.btnSample.TileStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.btnSample.TileStyle.TextColor = Drawing.Color.FromArgb(calculated_ColorText)
        C1DockingTab2.ShowTabs = False
        PanelSide.Parent = C1DockingTabMenu
        ' ButtonID records which record the editor now holds, and it is set only after all the
        ' controls are filled.
        ButtonID = Convert.ToInt32(ButtonId1)
        TimerSignInForm.Start()
        txtUPC.Focus()
    End Sub
    ''' <summary>
    ''' Right-click path for sub menu tiles. The tile's Name must be a plain integer, and it becomes
    ''' both the copy source and the paste target before menuButtonSubSettings appears at the
    ''' cursor.
    ''' </summary>
    Public Sub MenuButton1_MouseDown(ByVal sender As Object, ByVal e As EventArgs)
        Dim mousePos As System.Drawing.Point
        mousePos = System.Windows.Forms.Control.MousePosition
        Dim item As Metro.MetroTileItem = DirectCast(sender, Metro.MetroTileItem)
        tempCopiedButtonId = Convert.ToInt32(item.Name.Trim)
        ButtonIdToPasterOn = Convert.ToInt32(item.Name.Trim)

        menuButtonSubSettings.Show(mousePos)
        item.Checked = False
    End Sub
    ''' <summary>
    ''' A page tile's Name is its page index, and ShowPanel then makes that page the only one
    ''' visible. A non-numeric name makes CInt throw, and its message is shown instead.
    ''' </summary>
    Public Sub PageButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim cb As Metro.MetroTileItem = DirectCast(sender, Metro.MetroTileItem)
            SelectedPageNum = cb.Name
            ShowPanel(CInt(SelectedPageNum))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a page tile's CheckedChanged and opens the tile in the editor. The tile's Tag, which
    ''' LoadPageButtons sets to the page button id, is read back as the record key. The tile itself
    ''' is kept in cb1, ButtonType marks the edit as a page button edit, and the submenu group is
    ''' hidden.
    ''' </summary>
    Public Sub Metro_PageButton(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim cb As Metro.MetroTileItem = DirectCast(sender, Metro.MetroTileItem)
            cb1 = cb
            PagebtnID = cb.Tag.Trim
            ButtonSetup(cb.Tag.Trim, True)
            cb.Checked = False
            ButtonType = "PageButtonEdit"
            GroupSubeMenu.Visible = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Styles one page tile from its page button record, looked up for the terminal number held in
    ''' the settings. Only the first row of the first table is read. If the dataset has no tables,
    ''' the tile is left as it was.
    ''' </summary>
    Private Sub LoadPageButtons(ByVal ControlId As Integer, ByVal PageButtonId As String, ByVal cb As Metro.MetroTileItem)
        Try
            Dim P401Terminal As String = My.Settings.RegisterSetupTerminalNumber
            Dim ds As DataSet = tallebex.dbConnection.GetPageButtonDetails(P401Terminal, Convert.ToInt32(PageButtonId))
            If ds.Tables.Count > 0 Then
                Dim dt As DataTable = ds.Tables(0)
                Dim i As Integer = 0
                ' Tag holds the page button id so that Metro_PageButton can find the record again.
                cb.Tag = PageButtonId
                If Not Convert.IsDBNull(dt.Rows(i)("Description")) Then
                    cb.TitleText = dt.Rows(i)("Description").ToString
                    cb.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
                Else
                    cb.TitleText = dt.Rows(i)("ButtonId").ToString
                    cb.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
                End If
                Dim calculatedColor As Integer
                Dim fontName As String = "MS Sans Serif"
                If dt.Rows(i)("Font") IsNot Nothing Then
                    fontName = dt.Rows(i)("Font").ToString
                End If
                Dim fontSize As Single = 8
                If dt.Rows(i)("FontSize") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(i)("FontSize")) Then
                    fontSize = Convert.ToSingle(dt.Rows(i)("FontSize"))
                End If
                'Setup the font style
                Dim calcul As FontStyle = FontStyle.Regular
                If dt.Rows(i)("FontBold") IsNot Nothing Then
                    If dt.Rows(i)("FontBold").ToString = "1" Then calcul = calcul Or FontStyle.Bold
                End If
                If dt.Rows(i)("FontItalic") IsNot Nothing Then
                    If dt.Rows(i)("FontItalic").ToString = "1" Then calcul = calcul Or FontStyle.Italic
                End If
                If dt.Rows(i)("FontUnderLine") IsNot Nothing Then
                    If dt.Rows(i)("FontUnderLine").ToString = "1" Then calcul = calcul Or FontStyle.Underline
                End If
                If dt.Rows(i)("ForeOver") IsNot Nothing Then
                    If dt.Rows(i)("ForeOver").ToString = "1" Then calcul = calcul Or FontStyle.Strikeout
                End If
                Dim newFont As New Font(fontName, fontSize, calcul, Drawing.GraphicsUnit.Pixel)
                'set the text color
                calculatedColor = -16777216
                If dt.Rows(i)("TextColor") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(i)("TextColor")) Then
                    If dt.Rows(i)("TextColor").ToString.Trim <> String.Empty Then
                        calculatedColor = Convert.ToInt32(dt.Rows(i)("TextColor"))
                    End If
                    If calculatedColor = 0 Then
                        calculatedColor = -16777216 'if no color was specified, make it black
                    End If

                End If
                'Apply the text font setting
                cb.TitleTextFont = newFont
                cb.TitleTextColor = Drawing.Color.FromArgb(calculatedColor)

                ' Page tiles take their picture from an image file named by the Graphic column,
                ' under a ButtonImages folder in the application's startup path. Menu tiles and
                ' the preview instead build theirs from image bytes stored in the record.
                If dt.Rows(i)("Graphic") IsNot Nothing AndAlso dt.Rows(i)("Graphic").ToString.Trim <> String.Empty Then
                    cb.TileStyle.BackgroundImage = Drawing.Image.FromFile(Application.StartupPath + "\\ButtonImages\\" + dt.Rows(i)("Graphic").ToString)
                    cb.TileStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopLeft
                End If
                If dt.Rows(i)("BackgroundColor").ToString.Trim <> String.Empty Then
                    cb.TileStyle.BackColor = Drawing.Color.FromArgb(CType(dt.Rows(i)("BackgroundColor"), Integer))
                    cb.TileStyle.BackColor2 = Drawing.Color.FromArgb(CType(dt.Rows(i)("BackgroundColor"), Integer))
                End If
                ' Handlers are removed before they are added. RemoveHandler does nothing for a
                ' delegate that is not attached, so both the first load and every reload end with
                ' exactly one subscription each.
                RemoveHandler cb.Click, AddressOf PageButton_Click
                RemoveHandler cb.CheckedChanged, AddressOf Metro_PageButton
                AddHandler cb.Click, AddressOf PageButton_Click
                AddHandler cb.CheckedChanged, AddressOf Metro_PageButton
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Fills every tile of one menu page, giving tile i the values from row i of the page query,
    ''' for MenuRows * MenuCols tiles. With 4 rows and 5 columns, that is tiles and rows 0 to 19.
    ''' The query must return at least that many rows in tile order. Otherwise Rows(i) throws, the
    ''' catch shows the message, earlier tiles keep their new values and later tiles stay as they
    ''' were.
    ''' </summary>
    Private Sub LoadMenuButtons(ByVal PageNumber As String)
        Try
            Dim P401Terminal As String = My.Settings.RegisterSetupTerminalNumber
            Dim dt As DataTable = tallebex.dbConnection.GetMenuPageButtons(P401Terminal, Convert.ToInt32(PageNumber))

            For i As Integer = 0 To MenuRows * MenuCols - 1
                ' The page number selects the Metro group in mtroGroup1, and each of its first
                ' MenuRows * MenuCols sub items must be a MetroTileItem for the cast to succeed.
                Dim cb As Metro.MetroTileItem = CType(mtroGroup1(CInt(PageNumber)).SubItems(i), Metro.MetroTileItem)
                ' The background image and frames are wiped first because tiles are reused between
                ' loads and would otherwise keep the previous record's picture.
                cb.TileStyle.BackgroundImage = Nothing
                cb.Frames.Clear()
                If Not Convert.IsDBNull(dt.Rows(i)("Description")) Then
                    cb.TitleText = dt.Rows(i)("Description").ToString
                    cb.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
                Else
                    cb.TitleText = dt.Rows(i)("ButtonId").ToString
                    cb.TitleTextAlignment = Drawing.ContentAlignment.MiddleCenter
                End If
                ' Name carries the IDNum, which Metro_MouseDown and MenuButton1_MouseDown later
                ' convert back to an integer.
                cb.Name = dt.Rows(i)("IDNum").ToString
                If Not Convert.IsDBNull(dt.Rows(i)("UseSubMenu")) And dt.Rows(i)("UseSubMenu").ToString = "True" Then
                    ' Tag becomes a string array of the submenu pages when UseSubMenu reads
                    ' "True", and an empty string otherwise, so anything reading Tag must handle
                    ' both types.
                    Dim submenu As New List(Of String)
                    If dt.Rows(i)("SubMenuPage1") IsNot Nothing Then submenu.Add(dt.Rows(i)("SubMenuPage1").ToString)
                    If dt.Rows(i)("SubMenuPage2") IsNot Nothing Then submenu.Add(dt.Rows(i)("SubMenuPage2").ToString)
                    If dt.Rows(i)("SubMenuPage3") IsNot Nothing Then submenu.Add(dt.Rows(i)("SubMenuPage3").ToString)
                    If dt.Rows(i)("SubMenuPage4") IsNot Nothing Then submenu.Add(dt.Rows(i)("SubMenuPage4").ToString)
                    cb.Tag = submenu.ToArray
                Else
                    cb.Tag = String.Empty
                End If

                Dim calculatedColor As Integer

                Dim fontName As String = "MS Sans Serif"
                If dt.Rows(i)("Font") IsNot Nothing Then
                    fontName = dt.Rows(i)("Font").ToString
                End If
                Dim fontSize As Single = 8
                If dt.Rows(i)("FontSize") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(i)("FontSize")) Then
                    fontSize = Convert.ToSingle(dt.Rows(i)("FontSize"))
                End If
                'Setup the font style
                Dim calcul As FontStyle = FontStyle.Regular
                If dt.Rows(i)("FontBold") IsNot Nothing Then
                    If dt.Rows(i)("FontBold").ToString = "1" Then calcul = calcul Or FontStyle.Bold
                End If
                If dt.Rows(i)("FontItalic") IsNot Nothing Then
                    If dt.Rows(i)("FontItalic").ToString = "1" Then calcul = calcul Or FontStyle.Italic
                End If
                If dt.Rows(i)("FontUnderLine") IsNot Nothing Then
                    If dt.Rows(i)("FontUnderLine").ToString = "1" Then calcul = calcul Or FontStyle.Underline
                End If
                If dt.Rows(i)("ForeOver") IsNot Nothing Then
                    If dt.Rows(i)("ForeOver").ToString = "1" Then calcul = calcul Or FontStyle.Strikeout
                End If
                Dim newFont As New Font(fontName, fontSize, calcul, Drawing.GraphicsUnit.Pixel)
                'set the text color
                calculatedColor = -16777216
                If dt.Rows(i)("TextColor") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(i)("TextColor")) Then
                    If dt.Rows(i)("TextColor").ToString.Trim <> String.Empty Then
                        calculatedColor = Convert.ToInt32(dt.Rows(i)("TextColor"))
                    End If
                    If calculatedColor = 0 Then
                        calculatedColor = -16777216 'if no color was specified, make it black
                    End If
                End If
                'Apply the text font setting
                cb.TitleTextFont = newFont
                cb.TitleTextColor = Drawing.Color.FromArgb(calculatedColor)
                'Add the image if it is there
                If Not Convert.IsDBNull(dt.Rows(i)("Image")) AndAlso Not dt.Rows(i)("Image") Is Nothing Then
                    Dim buffer As Byte() = CType(dt.Rows(i)("Image"), Byte())
                    Dim mem As New System.IO.MemoryStream(buffer)
                    Dim bmp As Bitmap
                    Using srcBmp As New Bitmap(mem)
                        bmp = New Bitmap(srcBmp)
                    End Using
                    Dim frame1 As New MetroTileFrame()
                    frame1.TileStyle.BackgroundImage = bmp
                    frame1.TileStyle.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.Center
                    mem.Close()
                    cb.AutoRotateFramesInterval = 4500
                    cb.Frames.Add(frame1)
                End If
                If dt.Rows(i)("BackgroundColor").ToString.Trim <> String.Empty Then
                    cb.TileStyle.BackColor = Drawing.Color.FromArgb(CType(dt.Rows(i)("BackgroundColor"), Integer))
                    cb.TileStyle.BackColor2 = Drawing.Color.FromArgb(CType(dt.Rows(i)("BackgroundColor"), Integer))
                Else
                    cb.TileColor = eMetroTileColor.Default
                End If

                ' A positive price is formatted with "#.00", so 12.5 shows "$12.50" and 0.5 shows
                ' "$.50". A zero, negative, blank or null price shows no text at all.
                Dim prices As Double = 0
                If dt.Rows(i)("Price") IsNot Nothing And Not Convert.IsDBNull(dt.Rows(i)("Price")) Then
                    If dt.Rows(i)("Price").ToString.Trim <> String.Empty Then
                        prices = Convert.ToDouble(dt.Rows(i)("Price"))
                    End If
                Else
                    prices = 0
                End If
                If prices > 0 Then
                    cb.Text = "$" & Format((prices), "#.00")
                    cb.TileStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
                    cb.TileStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
                    cb.TileStyle.TextColor = Drawing.Color.FromArgb(calculatedColor)
                Else
                    cb.Text = ""
                End If

                ' Any earlier subscription is removed first, so loading a page again leaves one
                ' subscription per tile.
                RemoveHandler cb.CheckedChanged, AddressOf Metro_MouseDown
                RemoveHandler cb.Click, AddressOf MenuButton_Click
                AddHandler cb.CheckedChanged, AddressOf Metro_MouseDown
                AddHandler cb.Click, AddressOf MenuButton_Click
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a bare C1Button with the system visual style and its own back color turned off. Each
    ''' call returns a new control, which the caller must place.
    ''' </summary>
    Public Function GetButton() As C1.Win.C1Input.C1Button
        Dim cb As New C1.Win.C1Input.C1Button
        cb.UseVisualStyleBackColor = False
        cb.VisualStyle = C1.Win.C1Input.VisualStyle.System
        Return cb
    End Function
    ''' <summary>
    ''' Makes the panel, Metro group and Metro panel at Index visible, and hides those at every
    ''' other index. The loop runs over panelList, so mtroGroup1 and mtroPanel need at least as many
    ''' entries. An Index outside that range hides every page.
    ''' </summary>
    Public Sub ShowPanel(Index As Integer)
        For i As Integer = 0 To panelList.Count - 1
            If i = Index Then
                panelList(i).Visible = True
                mtroGroup1(i).Visible = True
                mtroPanel(i).Visible = True
            Else
                panelList(i).Visible = False
                mtroGroup1(i).Visible = False
                mtroPanel(i).Visible = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Refills the SubMenu table from the database before showing the tab, so the grid lists the
    ''' current sub menus.
    ''' </summary>
    Private Sub cmdSubSetup_Click(sender As Object, e As EventArgs) Handles cmdSubSetup.Click
        Me.SubMenuTableAdapter.Fill(Me.POSDataSet.SubMenu)
        C1DockingTabSubMain.Show()
    End Sub
    ''' <summary>
    ''' Reads the grid's current row through its bookmark and passes its SubId and Description to
    ''' SubMenu_Draw; subid is also kept in the field. The waiting form stays up while the sub menu
    ''' is drawn and the control is refreshed.
    ''' </summary>
    Private Sub cmdSelectSubMenu_Click(sender As Object, e As EventArgs) Handles cmdSelectSubMenu.Click
        mainform.ShowWaitingForm()
        subid = Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "SubId").ToString
        Dim desc As String = Me.C1TrueDBGrid1(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "Description").ToString
        SubMenu_Draw(subid, desc)
        Me.Refresh()
        C1DockingTabSubMewnuSetup.Show()
        mainform.closeWaitingForm()

    End Sub

End Class
