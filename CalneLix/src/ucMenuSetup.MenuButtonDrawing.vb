' Builds and edits the touch-screen menu layout on DotNetBar tile controls. Shown loads the saved
' grid sizes into text boxes and fills the tile-colour combo. cmdMenuSetup_Click saves those sizes
' and draws the page-selector tiles in Panel2. It then creates one tile panel and group per page
' tile, and DrawMenuButtons fills each with a grid of menu tiles. The lists mtroPanel, mtroGroup1
' and panelList are shared state indexed by page number. The click handlers parse a tile's Name
' back into a button id, and ButtonSetup1 loads that sub-menu button's stored appearance into the
' preview tile btnSample.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro

Partial Public Class ucMenuSetup
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Clicking UserControl11 hands control back to mainform through returntomain; nothing on this
    ''' control is reset first.
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    Public Sub Shown()
        Try
            ' PanelSide is made 20 pixels taller than the menu tab and placed 50 pixels past this
            ' control's right edge, so it starts out of view until ButtonSetup1 reparents it.
            Me.PanelSide.Height = Me.C1DockingTabMenu.Height + 20
            Me.PanelSide.Left = Me.Width + 50

            'Setting of Default values for Menu Setup and Page Setup
            txtMenuRow.Text = My.Settings.TouchServe_Setup_MenuRow
            ' The sizes stay as text here; cmdMenuSetup_Click converts them to integers, so
            ' non-numeric text only fails there.
            txtMenuColumn.Text = My.Settings.TouchServe_Setup_MenuColumn
            txtPageRow.Text = My.Settings.TouchServe_Setup_PageRow
            txtPageColumn.Text = My.Settings.TouchServe_Setup_PageColumn
            C1DockingTab1.ShowTabs = False

            ' GetValues and GetNames both return members ordered by underlying value, so index i
            ' of each array names the same colour; the Array is narrowed to Integer() implicitly.
            Dim TileColorArray As Integer() = [Enum].GetValues(GetType(eMetroTileColor))
            Dim TileColorStringArray As String() = [Enum].GetNames(GetType(eMetroTileColor))

            Dim TileColorDataTable As New DataTable
            TileColorDataTable.Columns.Add("ColorValue")
            TileColorDataTable.Columns.Add("Name")
            Dim TileColorDataRow As DataRow
            Dim i As Integer

            For i = 0 To UBound(TileColorArray)
                TileColorDataRow = TileColorDataTable.NewRow
                TileColorDataRow(0) = TileColorArray(i)
                TileColorDataRow(1) = TileColorStringArray(i)
                TileColorDataTable.Rows.Add(TileColorDataRow)
            Next
            ' Columns added by name alone are string columns, so SelectedValue yields the colour
            ' number as text while the combo displays Name.
            cmboTileColor.DataSource = TileColorDataTable
            cmboTileColor.ValueMember = "ColorValue"
            cmboTileColor.DisplayMember = "Name"

            Call mainform.closeWaitingForm()

        Catch ex As Exception
            dialogs.ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' The Page and Menu grids are rebuilt from scratch on every click; nothing drawn earlier
    ''' survives.
    ''' </summary>
    Private Sub cmdMenuSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenuSetup.Click
        Dim intBtnCounter As Integer
        Dim Panel1 As Panel
        Dim MetroPanel As MetroTilePanel
        Dim MetroGroup As ItemContainer
        Dim intNumberOfButtons As Integer

        Dim strRegister As String

        ' Clearing the lists first makes list position equal page index, because the loop below
        ' adds to mtroPanel, mtroGroup1 and panelList once each per iteration.
        mtroGroup1.Clear()
        mtroPanel.Clear()
        panelList.Clear()
        Me.Panel1.Controls.Clear()
        ItemContainer1.SubItems.Clear()
        MenuRows = 0
        MenuCols = 0
        PageRows = 0
        PageCols = 0
        ' -1 marks no copied button and no paste target.
        tempCopiedButtonId = -1
        CopiedButtonId = -1
        ButtonIdToPasterOn = -1
        SelectedPageNum = "0"
        PageButtonRightClick = False
        PageButtonEditId = String.Empty

        'SAVING OF MENU AND PAGES SETUP
        My.Settings.TouchServe_Setup_MenuRow = txtMenuRow.Text
        My.Settings.TouchServe_Setup_MenuColumn = txtMenuColumn.Text
        My.Settings.TouchServe_Setup_PageRow = txtPageRow.Text
        My.Settings.TouchServe_Setup_PageColumn = txtPageColumn.Text
        ' The settings are saved before parsing, so an invalid entry stays stored even when the
        ' conversion below fails.
        My.Settings.Save()
        dialogs.ShowToast("Touch Serve Settings Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)

        'FOR PAGE BUTTONS
        Call mainform.ShowWaitingForm()

        strRegister = My.Settings.RegisterSetupTerminalNumber

        Try
            ' PageRows and PageCols must be set before DrawPageButtons reads them; MenuRows and
            ' MenuCols only need to be set before the DrawMenuButtons loop.
            PageRows = Convert.ToInt32(My.Settings.TouchServe_Setup_PageRow)
            PageCols = Convert.ToInt32(My.Settings.TouchServe_Setup_PageColumn)
            Call DrawPageButtons()

            MenuRows = Convert.ToInt32(My.Settings.TouchServe_Setup_MenuRow)
            MenuCols = Convert.ToInt32(My.Settings.TouchServe_Setup_MenuColumn)

            ' There is one menu page per page tile: 2 page rows by 3 columns gives 6 pages,
            ' indexed 0 to 5.
            intNumberOfButtons = PageRows * PageCols

            For intBtnCounter = 0 To intNumberOfButtons - 1

                Panel1 = New Panel
                ' In VB + binds tighter than &, so counter 0 gives "Panel1".
                Panel1.Name = "Panel" & intBtnCounter + 1
                Panel1.Size = Me.Panel1.Size
                Panel1.Location = Me.Panel1.Location
                Panel1.Visible = True

                MetroPanel = New MetroTilePanel
                MetroPanel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
                MetroPanel.ContainerControlProcessDialogKey = True
                MetroPanel.DragDropSupport = True
                MetroPanel.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
                MetroPanel.TabIndex = 0
                MetroPanel.Text = "MetroTilePanel1"
                MetroPanel.Name = "MetroPanel" & intBtnCounter + 1
                MetroPanel.Size = Me.Panel1.Size
                MetroPanel.Visible = True
                MetroPanel.BackgroundStyle.Class = "MetroTileGroupTitle"

                Panel1.Controls.Add(MetroPanel)
                mtroPanel.Add(MetroPanel)

                MetroGroup = New DevComponents.DotNetBar.ItemContainer
                MetroGroup.Name = "MetroGroup" & intBtnCounter + 1
                MetroGroup.Text = "Test1"
                mtroGroup1.Add(MetroGroup)
                MetroGroup.MultiLine = True

                MetroPanel.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {MetroGroup})
                ' A WinForms control has one parent, so this Add moves MetroPanel out of the page
                ' panel created above into Me.Panel1.
                Me.Panel1.Controls.Add(MetroPanel)

                panelList.Add(Panel1)
                ' Each page panel takes Me.Panel1's size and location, so all pages stack in the
                ' same spot.
                C1DockingTabMenu.Controls.Add(Panel1)
            Next

            ' Tiles for a page are drawn before LoadMenuButtons is called for that same index.
            For Counter As Integer = 0 To panelList.Count - 1
                DrawMenuButtons(Counter)
                LoadMenuButtons(Counter)
            Next

            C1DockingTabMenu.Show()


            Call mainform.closeWaitingForm()

            ' Index 0 is the first entry in all three page lists.
            ShowPanel(0)
            Me.Panel1.BringToFront()

        Catch ex As Exception
            ' A parse failure on any size, or a drawing failure, lands here and stops the rebuild
            ' at that point.
            dialogs.ShowError(ex.Message(), "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' PageIndex must already exist in mtroGroup1, panelList and mtroPanel, which
    ''' cmdMenuSetup_Click fills first.
    ''' </summary>
    Private Sub DrawMenuButtons(ByVal PageIndex As Integer)
        Try
            Dim ColumnCount As Integer
            Dim MyRow As Integer
            Dim MyColumn As Integer
            Dim MyButtonSize As Double
            Dim MyButtonSize1 As Double
            Dim MyButton As MetroTileItem

            MyRow = MenuRows
            MyColumn = MenuCols

            ' With Panel1 at 810 by 450 and 8 columns by 4 rows, each tile is 100 by 100, keeping
            ' 10 pixels of width and 50 of height free. With zero rows or columns the loops never
            ' run, so the infinite size is never converted.
            MyButtonSize = (Me.Panel1.Width - 10) / MyColumn
            MyButtonSize1 = (Me.Panel1.Height - 50) / MyRow

            ColumnCount = 0
            For Counter As Integer = 0 To MyRow - 1
                For Counter2 As Integer = 0 To MyColumn - 1
                    MyButton = New MetroTileItem
                    ' Truncate drops the fraction, turning 102.5 into 102, so the grid can end a
                    ' few pixels short of the panel.
                    MyButton.TileSize = New Size(Convert.ToInt32(Math.Truncate(MyButtonSize)), Convert.ToInt32(Math.Truncate(MyButtonSize1)))
                    MyButton.ItemAtLocation(MyButtonSize * Counter2, MyButtonSize1 * ColumnCount)
                    MyButton.Visible = True
                    ' The Name joins the row and column digits as text: row 1, column 2 gives "12"
                    ' and row 0, column 3 gives "03", which MenuButton_Click parses back as 12 and
                    ' 3.
                    MyButton.Name = Counter & Counter2
                    MyButton.TileStyle.Border = DevComponents.DotNetBar.eStyleBorderType.Solid
                    MyButton.TileStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
                    MyButton.TileStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
                    MyButton.TileStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
                    MyButton.TileStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
                    MyButton.TileStyle.BorderWidth = 0
                    MyButton.TileStyle.BorderColor = Color.Red
                    MyButton.TileStyle.BorderColor2 = Color.Red
                    mtroGroup1.Item(PageIndex).SubItems.Add(MyButton)
                    panelList(PageIndex).Refresh()
                    mtroPanel.Item(PageIndex).Refresh()
                    Me.Panel1.Refresh()
                Next
                ColumnCount = ColumnCount + 1
            Next

            panelList(PageIndex).Refresh()
            Me.Refresh()

        Catch ex As Exception
            ' Errors here go to a plain MessageBox rather than dialogs.ShowError.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills ItemContainer1 in Panel2 with a PageRows by PageCols grid of page tiles, with ids
    ''' counting from 0 left to right and then down.
    ''' </summary>
    Public Sub DrawPageButtons()
        Dim RowCount As Integer
        Dim NextButtonId As Integer
        Dim MyRow As Integer
        Dim MyColumn As Integer
        Dim MyButtonSize As Double
        Dim MyButtonSize1 As Double
        Dim NewButton As MetroTileItem

        MyRow = PageRows
        MyColumn = PageCols

        ' The margin is only 5 pixels: a Panel2 305 pixels wide with 3 columns gives 100-pixel
        ' tiles.
        MyButtonSize = (Me.Panel2.Width - 5) / MyColumn
        MyButtonSize1 = (Me.Panel2.Height - 5) / MyRow

        RowCount = 0
        NextButtonId = 0
        For Counter As Integer = 0 To MyRow - 1
            For Counter2 As Integer = 0 To MyColumn - 1

                NewButton = New MetroTileItem
                NewButton.ItemAtLocation(MyButtonSize * Counter2, MyButtonSize1 * RowCount)
                NewButton.Visible = True
                NewButton.TileSize = New Size(Convert.ToInt32(Math.Truncate(MyButtonSize)), Convert.ToInt32(Math.Truncate(MyButtonSize1)))
                ' In a 2 by 3 grid, row 1, column 0 becomes id 3, stored in Name as text.
                NewButton.Name = NextButtonId
                NewButton.TileStyle.Border = DevComponents.DotNetBar.eStyleBorderType.Solid
                NewButton.TileStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
                NewButton.TileStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
                NewButton.TileStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
                NewButton.TileStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
                NewButton.TileStyle.BorderWidth = 0
                NewButton.TileStyle.BorderColor = Color.Red
                NewButton.TileStyle.BorderColor2 = Color.Red
                ItemContainer1.SubItems.Add(NewButton)
                ' LoadPageButtons receives the id and the id plus 100 (tile 3 passes 3 and 103),
                ' together with the tile itself.
                LoadPageButtons(NextButtonId, NextButtonId + 100, NewButton)
                ItemContainer1.Refresh()
                NextButtonId = NextButtonId + 1
            Next
            RowCount = RowCount + 1
        Next

        Panel2.Refresh()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The sender must be a MetroTileItem, since DirectCast throws otherwise, and its Name must
    ''' parse as an integer, as names set by DrawMenuButtons do.
    ''' </summary>
    Public Sub MenuButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim MenuItemProperty As MetroTileItem
        MenuItemProperty = DirectCast(sender, MetroTileItem)
        ' ButtonType records which kind of button is being edited: "TouchScreen" here, "SubMenu1"
        ' in MenuButton1_Click.
        ButtonType = "TouchScreen"
        ButtonSetup(CInt(MenuItemProperty.Name.Trim), False)
        GroupSubeMenu.Visible = True
    End Sub

    Public Sub MenuButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim MenuItemProperty As MetroTileItem

        MenuItemProperty = DirectCast(sender, MetroTileItem)
        ButtonType = "SubMenu1"
        ' The sub-menu key comes from the class-level subid, not from the tile.
        ButtonSetup1(Convert.ToInt32(MenuItemProperty.Name.Trim), subid)
        GroupSubeMenu.Visible = True
    End Sub

    ''' <summary>
    ''' Loads one sub-menu button's stored details into the edit controls and the preview tile
    ''' btnSample, using only the first returned row.
    ''' </summary>
    Private Sub ButtonSetup1(ByRef ButtonId1 As Integer, ByVal subid As String)
        Dim strDescription As String
        Dim objButtonDetails As DataTable

        objButtonDetails = tallebex.dbConnection.GetSubMenu1ButtonDetails(subid, ButtonId1)

        ' Rows(0) throws when the query returns no row. Nothing in this method catches that.
        If Not Convert.IsDBNull(objButtonDetails.Rows(0)("Description")) Then
            ' A description becomes the centred title and fills the text box; without one the box
            ' is cleared and Text shows ButtonId until the assignment further down replaces it.
            strDescription = objButtonDetails.Rows(0)("Description").ToString()
            btnSample.TitleText = strDescription
            btnSample.TitleTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
            txtDescription.Text = objButtonDetails.Rows(0)("Description").ToString()
        Else
            txtDescription.Text = String.Empty
            btnSample.Text = objButtonDetails.Rows(0)("ButtonId").ToString()
        End If


        ' A null PLU arrives as DBNull, whose ToString is empty, so txtUPC is cleared.
        If Not objButtonDetails.Rows(0)("PLU") Is Nothing Then
            strDescription = objButtonDetails.Rows(0)("PLU").ToString()
            txtUPC.Text = objButtonDetails.Rows(0)("PLU").ToString()
        End If

        'Button Appearance
        Dim childFontName As String = "MS Sans Serif"
        Dim childFontSize As Single = 8
        Dim childTextColor As Int32
        Dim NewFont As Font
        Dim NewFontStyle As FontStyle

        If Not objButtonDetails.Rows(0)("Font") Is Nothing Then
            childFontName = objButtonDetails.Rows(0)("Font").ToString()
        End If

        childFontSize = 8
        ' Size defaults to 8 when null and is read as pixels, because the font below uses
        ' GraphicsUnit.Pixel.
        If Not objButtonDetails.Rows(0)("FontSize") Is Nothing And Not IsDBNull(objButtonDetails.Rows(0)("FontSize")) Then
            childFontSize = Convert.ToSingle(objButtonDetails.Rows(0)("FontSize"))
        End If

        NewFontStyle = FontStyle.Regular
        If objButtonDetails.Rows(0)("FontBold") IsNot Nothing Then
            ' Each flag counts only when its text is exactly "1"; anything else, including null,
            ' leaves the style off. Flags combine with Or, so bold plus italic gives Bold Or
            ' Italic.
            If objButtonDetails.Rows(0)("FontBold").ToString() = "1" Then
                NewFontStyle = NewFontStyle Or FontStyle.Bold
            End If
        End If

        If objButtonDetails.Rows(0)("FontItalic") IsNot Nothing Then
            If objButtonDetails.Rows(0)("FontItalic").ToString() = "1" Then
                NewFontStyle = NewFontStyle Or FontStyle.Italic
            End If
        End If

        If objButtonDetails.Rows(0)("FontUnderLine") IsNot Nothing Then
            If objButtonDetails.Rows(0)("FontUnderLine").ToString() = "1" Then
                NewFontStyle = NewFontStyle Or FontStyle.Underline
            End If
        End If

        ' The ForeOver column drives Strikeout.
        If objButtonDetails.Rows(0)("ForeOver") IsNot Nothing Then
            If objButtonDetails.Rows(0)("ForeOver").ToString() = "1" Then
                NewFontStyle = NewFontStyle Or FontStyle.Strikeout
            End If
        End If

        NewFont = New Font(childFontName, childFontSize, NewFontStyle, GraphicsUnit.Pixel)

        ' This literal is opaque black as an ARGB integer, with alpha 255 and RGB 0.
        childTextColor = &HFF000000

        If Not objButtonDetails.Rows(0)("TextColor") Is Nothing And Not IsDBNull(objButtonDetails.Rows(0)("TextColor")) Then

            ' Blank text keeps the default, and a stored 0 (fully transparent black) is replaced
            ' with opaque black so the text stays visible.
            If Not objButtonDetails.Rows(0)("TextColor").ToString().Trim() = String.Empty Then
                childTextColor = Convert.ToInt32(objButtonDetails.Rows(0)("TextColor"))
            End If

            If childTextColor = 0 Then
                childTextColor = &HFF000000
            End If
        End If

        btnSample.TitleTextFont = NewFont
        ' The same colour goes to the picker, the title and, further down, the tile text.
        ColorPickerButton2.SelectedColor = Color.FromArgb(childTextColor)
        btnSample.TitleTextColor = Color.FromArgb(childTextColor)


        If objButtonDetails.Rows(0)("Graphic") IsNot Nothing Then
            If Not objButtonDetails.Rows(0)("Graphic").ToString.Trim = String.Empty Then
                ' VB strings have no escapes, so "\\" is two backslashes, which Windows path
                ' parsing accepts. A missing file makes FromFile throw, and nothing here catches
                ' it.
                btnSample.TileStyle.BackgroundImage = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath _
                & "\\ButtonImages\\" & objButtonDetails.Rows(0)("Graphic").ToString())
            End If
        End If

        ' BackgroundColor holds an ARGB integer converted implicitly by FromArgb; blank or null
        ' falls back to the default tile colour and leaves ColorPickerButton1 unchanged.
        If Not objButtonDetails.Rows(0)("BackgroundColor").ToString.Trim = String.Empty Then
            btnSample.TileStyle.BackColor = Color.FromArgb(objButtonDetails.Rows(0)("BackgroundColor"))
            btnSample.TileStyle.BackColor2 = Color.FromArgb(objButtonDetails.Rows(0)("BackgroundColor"))
            ColorPickerButton1.SelectedColor = Color.FromArgb(objButtonDetails.Rows(0)("BackgroundColor"))
        Else
            btnSample.TileColor = eMetroTileColor.[Default]
        End If

        ' This overwrites any Text set above; the two Far alignments place the price text in the
        ' bottom-right corner.
        btnSample.Text = "$0.00"
        btnSample.TileStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        btnSample.TileStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        btnSample.TileStyle.TextColor = Color.FromArgb(childTextColor)

        C1DockingTab2.ShowTabs = False

        ' Reparenting moves PanelSide into the sub-menu setup tab.
        PanelSide.Parent = C1DockingTabSubMewnuSetup

        ButtonID = Convert.ToInt32(ButtonId1)

        ' The timer starts and focus moves to the UPC box only after every field is filled.
        TimerSignInForm.Start()
        txtUPC.Focus()
    End Sub

End Class
