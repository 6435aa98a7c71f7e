' Runs the touch-screen register. Load reads the settings, builds the page and menu tiles, opens
' any configured OPOS devices and starts an empty sale. Menu tiles, the item box and the Avery
' scale all lead to AddItem, which saves each line to InvoiceDetails and then mirrors it as a row
' of flexGridInvoice. The grid is the working copy of the sale: UpdateTotals, mix-and-match
' repricing, split checks and the tender hand-off all read its columns. Lines are changed later
' through SetLinePrice or RemoveItem, which update the database row by the id column. invoice_id
' stays 0 until the first line needs an Invoices row; hold, cancel, recall and tender all end in
' NewSale or searchForInvoice.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Themes
Imports C1.Win.C1InputPanel
Imports C1.Win.C1Input
Imports C1.Win.C1Report
Imports System.Threading
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Microsoft.PointOfService
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlClient

Namespace tallebex
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FlexSplit4 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents S1 As System.Windows.Forms.Panel
    Friend WithEvents Switch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents S2 As System.Windows.Forms.Panel
    Friend WithEvents Switch2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents S3 As System.Windows.Forms.Panel
    Friend WithEvents Switch3 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents S4 As System.Windows.Forms.Panel
    Friend WithEvents Switch4 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents cmdCompleteSplit As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdSplitStartOver As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdSplit As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdSplitPrintTickets As MetroFramework.Controls.MetroButton
    Friend WithEvents C1DockingTabOnlineOrder As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents UserControl13 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdWaitOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdProcessOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TimerOnlineOrder As System.Windows.Forms.Timer
    Friend WithEvents TimerDisplayOrder As System.Windows.Forms.Timer
    Friend WithEvents TileOnlineOrder As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem

    '******************Variables for menu drive integration
    Private RequestURL As String
    Private ConfirmOrderURL As String
    Dim objApiCall As MenuDriveAPICall.CallAPI
    Dim ResponseXML As String
    Dim XE As System.Xml.Linq.XElement
    '************************************

    Public mainform As MainScreen

    ''' <summary>
    ''' The user control last shown by ShowModal. returntomain slides it out, disposes it and sets
    ''' this back to Nothing.
    ''' </summary>
    Dim openPanel As UserControl
    ''' <summary>
    ''' Created as the first step of Load, before anything that can throw, because the Catch blocks
    ''' of Load and of the handlers report through it.
    ''' </summary>
    Private dialogs As ErrorMsg
    ''' <summary>
    ''' Invoices key of the open sale, 0 while nothing has been rung. AddItem and AddTextLine create
    ''' the row through NewInvoice on the first line, searchForInvoice sets it to the recalled
    ''' number, and NewSale puts it back to 0.
    ''' </summary>
    Public invoice_id As Integer
    ''' <summary>
    ''' Overwritten on each call to AddItem, so it describes only the item of the most recent
    ''' ring-up.
    ''' </summary>
    Public invoice_item As InvoiceItem
    Public tagItems As Hashtable
    ''' <summary>
    ''' Codes of the lines added by AddItem and searchForInvoice, in the order they were added;
    ''' Reset_invoice empties it.
    ''' </summary>
    Public tagItemsList As ArrayList

    ''' <summary>
    ''' Money taken off by line discounts in this sale, (old price - new price) * quantity for each
    ''' discount. It is passed to the tender twice and zeroed by NewSale.
    ''' </summary>
    Public dTotalDiscount As Double
    Public Resale As String

    Public strSwipe As String
    Public ExpirationDate As String
    ''' <summary>
    ''' OrderDate of the recalled invoice, given to the tender as text. A recalled row with a null
    ''' OrderDate leaves it unchanged.
    ''' </summary>
    Public recalledinvoiceDate As Date

    ''' <summary>
    ''' Copied from the tender screen after it closes; True makes OpenTender start a new sale.
    ''' </summary>
    Public ResetAfterTender As Boolean

    ''' <summary>
    ''' Order type of the sale: "Here", "To Go", "Drive Thru" or "Phone" from SetOrderType, or the
    ''' stored OrderStatus of a recalled invoice. HoldInvoice writes it and OpenTender hands it on.
    ''' </summary>
    Public InvoiceOrderStatus As String
    ''' <summary>
    ''' Invoice-level note saved by cmdSaveNote when the note is not an item note. HoldInvoice
    ''' writes it to Invoices.Comments.
    ''' </summary>
    Public InvoiceComments As String

    ''' <summary>
    ''' Set to the text "True" by cmdLogOut_ItemClick before the form closes; cmdExit_ItemClick
    ''' alone does not set it.
    ''' </summary>
    Public logoutok As String

    ''' <summary>
    ''' Value put on gift cards during this sale, summed over each gift card dialog that was not
    ''' cancelled. UpdateTotals adds it to the subtotal with no tax, and Reset_invoice zeroes it.
    ''' </summary>
    Public giftcardamount As Double

    ''' <summary>
    ''' These three come from the recalled Invoices row in searchForInvoice and are zeroed by
    ''' Reset_invoice.
    ''' </summary>
    Public RecalledHouseAccountAmount As Double
    Public RecalledInvoiceTotal As Double
    Public RecalledInvoiceQty As Double

    Public CustomerAge As String

    Public TableName As String
    Public FutureTime As DateTime

    ''' <summary>
    ''' Price level used to look items up and stored with each saved line. It is "Price" for a
    ''' walk-in and becomes the customer's PriceLevel when a customer with a non-empty level is
    ''' loaded.
    ''' </summary>
    Public CustomerPriceLevel As String

    ''' <summary>
    ''' The receipt printer that OpenPrinter opens when UseOPOS is set. The tender screen is handed
    ''' this form as formTouch.
    ''' </summary>
    Public m_Printer As PosPrinter
    Public m_strStep As String
    Public m_btnStateByCover As Boolean
    Public m_btnStateByPaper As Boolean
    Public m_bConverSensor As Boolean

    Public m_Printer2 As PosPrinter
    Public m_strStep2 As String
    Public m_btnStateByCover2 As Boolean
    Public m_btnStateByPaper2 As Boolean
    Public m_bConverSensor2 As Boolean


    ''' <summary>
    ''' Sub menu ids of the button or item opened last, with blank and zero ids dropped. DrawSubMenu
    ''' indexes into it, and the arrow handlers keep the index inside its bounds.
    ''' </summary>
    Dim ListSub_Main As List(Of String)
    Dim subMenu_First As String
    Dim subMenu_Last As String
    ''' <summary>
    ''' Index in ListSub_Main of the sub menu now on screen; the up and down arrows step from it.
    ''' </summary>
    Dim subMenu_LastInteger As Integer
    Dim submenu2button As Boolean
    Dim arrReferenceIds As List(Of Object)
    Dim arrTemps As List(Of Object)
    Dim qtyHash As Hashtable
    Dim mtroHi As DevComponents.DotNetBar.Metro.MetroTilePanel
    Dim ProcessRunning As Boolean
    ''' <summary>
    ''' True while the sale on screen was loaded by searchForInvoice. CancelInvoice then leaves its
    ''' rows in place, and cmdRecall and cmdExit do not hold it first.
    ''' </summary>
    Dim RecalledisTrue As Boolean

    Public skipcancelinvoice As Boolean

    ''' <summary>
    ''' Rows and columns of the page buttons and of each page's menu grid, read by LoadMenu. The
    ''' number of pages is PageRows * PageCols.
    ''' </summary>
    Public MenuRows As Integer
    Public MenuCols As Integer
    Public PageRows As Integer
    Public PageCols As Integer
    ''' <summary>
    ''' One slot per page, Nothing until ShowPanel first asks for that page and LoadMenuPage builds
    ''' it. mtroPanel and mtroGroup1 use the same index.
    ''' </summary>
    Private panelList As List(Of Panel)
    Private mtroPanel As List(Of DevComponents.DotNetBar.Metro.MetroTilePanel)
    Private mtroGroup1 As List(Of DevComponents.DotNetBar.ItemContainer)
    Private SelectedPageNum As String

    'declare Sub menu variables **
    Private mtroPanel_Sub As List(Of DevComponents.DotNetBar.Metro.MetroTilePanel)
    ''' <summary>
    ''' Together with mtroPanel_Sub, holds only the sub menu panel that DrawSubMenu built last. Both
    ''' are cleared before the next one is built.
    ''' </summary>
    Private mtroGroup1_Sub As List(Of DevComponents.DotNetBar.ItemContainer)
    Dim mtroSub As DevComponents.DotNetBar.Metro.MetroTilePanel
    ''' <summary>
    ''' Button text of the guest seat last started, such as "Guest# 2".
    ''' </summary>
    Private GuestCategory As String


    ' Variable Avery Scale
    Private posExplorer As PosExplorer
    ''' <summary>
    ''' Created in Load from the PosExplorer device named CashDrawer when UseBematech is set.
    ''' </summary>
    Public myCashDrawer As Microsoft.PointOfService.CashDrawer
    Private explorer As PosExplorer
    ''' <summary>
    ''' Hand-off between the serial DataReceived handler, which .NET runs on a worker thread, and
    ''' TimerAveryScale on the UI thread. The handler stores the weight and sets this flag, and the
    ''' timer consumes both.
    ''' </summary>
    Dim GotScaleWeight As Boolean
    ''' <summary>
    ''' Code of the scale item that is waiting for its weight; set by AddItem just before the
    ''' request is sent.
    ''' </summary>
    Dim GotScaleWeightUPCNumber As String
    Dim pWeightDataAvery As Double
    ''' <summary>
    ''' Non-zero only while TimerAveryScale calls AddItem again with a weight, so that this second
    ''' pass does not ask the scale again.
    ''' </summary>
    Public scaleqty As Double
    Public TareQty As Double

    Public skipalll As Boolean
    ''' <summary>
    ''' Decides what cmdSaveNote does with the note text: True adds it as a line under the items
    ''' (RadialNote), False stores it as the invoice comment (cmdNote).
    ''' </summary>
    Public ItemNote As Boolean

    Dim MainRow As C1.Win.C1FlexGrid.Row
    Dim InvList As List(Of Integer)

    Private OnlineOrderID As String

End Class
End Namespace

Namespace tallebex
Partial Public Class FrmInvoiceTouch

#Region "Load and menu"

    Private Sub FrmInvoiceTouch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every collection is created before LoadMenu and NewSale run, because both index into
            ' or clear them.
            dialogs = New ErrorMsg
            tagItems = New Hashtable
            tagItemsList = New ArrayList
            qtyHash = New Hashtable
            arrReferenceIds = New List(Of Object)
            arrTemps = New List(Of Object)
            InvList = New List(Of Integer)
            ListSub_Main = New List(Of String)
            panelList = New List(Of Panel)
            mtroPanel = New List(Of MetroTilePanel)
            mtroGroup1 = New List(Of ItemContainer)
            mtroPanel_Sub = New List(Of MetroTilePanel)
            mtroGroup1_Sub = New List(Of ItemContainer)
            ' Tabs are switched in code through SelectedTab, so their headers are hidden.
            C1DockingTab1.ShowTabs = False
            C1DockingTab2.ShowTabs = False
            C1DockingTab3.ShowTabs = False
            lblUserName.Text = My.Settings.RegisterSetup_LastUserName
            ' Settings' Use Search for Invoice opens the invoice number box.
            txtSearchInvoice.Enabled = My.Settings.RegisterSetup_UseSearchForInvoice
            ' The order type tiles show only the types the touch setup turns on.
            Panel8.Visible = My.Settings.ShowOrderType
            cmdHere.Visible = My.Settings.TouchServer_Show_DineIn
            cmdToGo.Visible = My.Settings.TouchServer_Show_TakeOut
            cmdDriveThru.Visible = My.Settings.TouchServer_Show_DriveThru
            CmdPhone.Visible = My.Settings.TouchServer_Show_PhoneOrder
            ' The pre-modifier entries take the names of the PreModifier table, in order.
            Dim mods() As RadialMenuItem = {RadialMod1, RadialMod2, RadialMod3, RadialMod4, RadialMod5, RadialMod6}
            Dim dtMods As DataTable = dbConnection.GetPreMod()
            For i As Integer = 0 To mods.Length - 1
                ' Shows one entry per PreModifier row, up to six. With four rows, RadialMod1 to
                ' RadialMod4 get the first four names and RadialMod5 and RadialMod6 are hidden;
                ' with no table all six are hidden.
                mods(i).Visible = dtMods IsNot Nothing AndAlso i < dtMods.Rows.Count
                If mods(i).Visible Then mods(i).Text = dtMods.Rows(i)("Name").ToString
            Next
            ' OpenPrinter catches and reports its own errors, so a printer that cannot be opened
            ' does not stop the rest of Load.
            If My.Settings.UseOPOS Then OpenPrinter()
            If My.Settings.UseBematech Then
                explorer = New Microsoft.PointOfService.PosExplorer
                ' Any exception here goes to the Catch below, and the menu, clock and new-sale
                ' steps that follow are then skipped.
                myCashDrawer = CType(explorer.CreateInstance(explorer.GetDevice("CashDrawer", "CashDrawer")), Microsoft.PointOfService.CashDrawer)
            End If
            ' The menu is built before NewSale, because Reset_invoice and UpdateTotals only work
            ' on the grid and labels, while ShowPanel needs the page lists filled by LoadMenu.
            LoadMenu()
            ' One tick a second keeps lblDateTime current.
            TimerClock.Interval = 1000
            TimerClock.Start()
            NewSale()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens, claims and enables the POS printer that the tender screen prints the receipt on.
    ''' </summary>
    Private Sub OpenPrinter()
        Try
            posExplorer = New Microsoft.PointOfService.PosExplorer
            ' The logical device name comes from the PrinterSetupPrinter1 setting.
            m_Printer = CType(posExplorer.CreateInstance(posExplorer.GetDevice("PosPrinter", My.Settings.PrinterSetupPrinter1)), Microsoft.PointOfService.PosPrinter)
            ' Open, Claim and DeviceEnabled follow the order POS for .NET requires: a device is
            ' opened, then claimed for exclusive use, then enabled. Claim waits up to 1000 ms for
            ' another holder to release it.
            m_Printer.Open()
            m_Printer.Claim(1000)
            m_Printer.DeviceEnabled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "OPOS")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the page buttons and one tile page of menu buttons per page button, as the touch
    ''' setup screen lays them out: pages 0 to PageRows*PageCols-1, page button ids from 100.
    ''' </summary>
    Private Sub LoadMenu()
        ' Val turns a blank or non-numeric setting into 0. With 0 page rows or columns the loop
        ' below makes no page buttons, and ShowPanel(0) finds an empty panelList.
        PageRows = CInt(Val(My.Settings.TouchServe_Setup_PageRow))
        PageCols = CInt(Val(My.Settings.TouchServe_Setup_PageColumn))
        MenuRows = CInt(Val(My.Settings.TouchServe_Setup_MenuRow))
        MenuCols = CInt(Val(My.Settings.TouchServe_Setup_MenuColumn))
        Dim terminal As String = My.Settings.RegisterSetupTerminalNumber
        ItemContainer1.SubItems.Clear()
        ' Each page tile is named by its index so that PageButton_Click can parse the page back
        ' from the tile.
        For page As Integer = 0 To PageRows * PageCols - 1
            Dim pageTile As New MetroTileItem
            pageTile.Name = page.ToString
            ' Tiles share the panel evenly and never go below 60 x 40. For example, Panel6 at 310
            ' px wide with 3 columns gives (300 \ 3) - 4 = 96 px, and Math.Max(1, ...) keeps a
            ' zero setting from dividing by zero.
            pageTile.TileSize = New Size(Math.Max(60, (Panel6.Width - 10) \ Math.Max(1, PageCols) - 4), Math.Max(40, (Panel6.Height - 10) \ Math.Max(1, PageRows) - 4))
            ' Page buttons are stored under id page + 100, so page 0 reads button 100; a page with
            ' no row keeps the tile's default look and no text.
            Dim dsPage As DataSet = dbConnection.GetPageButtonDetails(terminal, page + 100)
            If dsPage.Tables.Count > 0 AndAlso dsPage.Tables(0).Rows.Count > 0 Then StyleTile(pageTile, dsPage.Tables(0).Rows(0))
            AddHandler pageTile.Click, AddressOf PageButton_Click
            ItemContainer1.SubItems.Add(pageTile)

            ' Placeholders keep the three lists index-aligned with the pages, so ShowPanel can
            ' tell an unbuilt page by its Nothing slot.
            panelList.Add(Nothing)
            mtroPanel.Add(Nothing)
            mtroGroup1.Add(Nothing)
        Next
        ' Showing page 0 builds it at once, so the register opens on the first page of buttons.
        ShowPanel(0)
    End Sub

    ''' <summary>
    ''' The tile page of menu buttons of a page, built the first time it is shown.
    ''' </summary>
    Private Sub LoadMenuPage(ByVal page As Integer)
        Dim terminal As String = My.Settings.RegisterSetupTerminalNumber
        Dim pnl As New Panel
        pnl.Dock = DockStyle.Fill
        Dim mtro As New MetroTilePanel
        mtro.Dock = DockStyle.Fill
        ' The & operator binds after +, so page 0 gets the name "MetroPanel1".
        mtro.Name = "MetroPanel" & page + 1
        Dim group As New ItemContainer
        group.MultiLine = True
        mtro.Items.Add(group)
        pnl.Controls.Add(mtro)
        Panel4.Controls.Add(pnl)
        ' Filling the slots tells ShowPanel that the page is built, so later page switches only
        ' toggle its visibility.
        panelList(page) = pnl
        mtroPanel(page) = mtro
        mtroGroup1(page) = group
        ' Menu buttons are read by terminal and by the page index itself, without the +100 used
        ' for page buttons.
        Dim dt As DataTable = dbConnection.GetMenuPageButtons(terminal, page)
        ' Height keeps 50 px of Panel4 back and width keeps 10. For example, Panel4 at 600 x 450
        ' with 5 columns and 4 rows gives tiles of (590 \ 5) - 4 = 114 by (400 \ 4) - 4 = 96.
        Dim w As Integer = Math.Max(60, (Panel4.Width - 10) \ Math.Max(1, MenuCols) - 4)
        Dim h As Integer = Math.Max(40, (Panel4.Height - 50) \ Math.Max(1, MenuRows) - 4)
        ' Buttons beyond the grid are not placed: with a 4 x 5 grid and 23 button rows, only the
        ' first 20 appear.
        For i As Integer = 0 To Math.Min(MenuRows * MenuCols, dt.Rows.Count) - 1
            Dim row As DataRow = dt.Rows(i)
            Dim tile As New MetroTileItem
            tile.TileSize = New Size(w, h)
            tile.Name = row("IDNum").ToString
            StyleTile(tile, row)
            ' A button with sub menus keeps their ids; any other keeps the item it sells.
            If row("UseSubMenu").ToString = "True" Then
                ' The flag is compared as text, so only a value that prints as "True" counts.
                ' ShowSubMenu later drops blank or zero ids from the four.
                tile.Tag = New String() {row("SubMenuPage1").ToString, row("SubMenuPage2").ToString, row("SubMenuPage3").ToString, row("SubMenuPage4").ToString}
            Else
                tile.Tag = row("PLU").ToString
            End If
            AddHandler tile.Click, AddressOf MenuButton_Click
            group.SubItems.Add(tile)
        Next
        SlidePanel1.BringToFront()
    End Sub

    ''' <summary>
    ''' Gives a tile the text, font, colours and picture of its button row.
    ''' </summary>
    Private Sub StyleTile(ByVal tile As MetroTileItem, ByVal row As DataRow)
        tile.TitleText = row("Description").ToString
        tile.TitleTextAlignment = ContentAlignment.MiddleCenter
        Dim style As FontStyle = FontStyle.Regular
        ' Each flag counts only when stored as "1", and ForeOver sets Strikeout.
        If row("FontBold").ToString = "1" Then style = style Or FontStyle.Bold
        If row("FontItalic").ToString = "1" Then style = style Or FontStyle.Italic
        If row("FontUnderLine").ToString = "1" Then style = style Or FontStyle.Underline
        If row("ForeOver").ToString = "1" Then style = style Or FontStyle.Strikeout
        Dim fontName As String = If(row("Font").ToString = String.Empty, "MS Sans Serif", row("Font").ToString)
        ' The size is in pixels, not points; a blank or zero FontSize gives 14 px.
        Dim fontSize As Single = If(Val(row("FontSize").ToString) > 0, CSng(Val(row("FontSize").ToString)), 14)
        tile.TitleTextFont = New Font(fontName, fontSize, style, GraphicsUnit.Pixel)
        ' The colour columns hold a packed ARGB integer. A TextColor of 0 or blank keeps the
        ' default text colour, while any non-blank BackgroundColor is applied, so a stored 0 there
        ' gives fully transparent black.
        If Val(row("TextColor").ToString) <> 0 Then tile.TitleTextColor = Color.FromArgb(CInt(Val(row("TextColor").ToString)))
        If row("BackgroundColor").ToString.Trim <> String.Empty Then
            tile.TileStyle.BackColor = Color.FromArgb(CInt(Val(row("BackgroundColor").ToString)))
            tile.TileStyle.BackColor2 = tile.TileStyle.BackColor
        End If
        If row.Table.Columns.Contains("Image") AndAlso Not IsDBNull(row("Image")) Then
            ' The picture is copied into a new Bitmap before the stream closes, because a GDI+
            ' Bitmap made from a stream needs that stream for its whole life.
            Using ms As New System.IO.MemoryStream(CType(row("Image"), Byte())), src As New Bitmap(ms)
                tile.TileStyle.BackgroundImage = New Bitmap(src)
            End Using
            tile.TileStyle.BackgroundImagePosition = eStyleBackgroundImage.Center
        End If
    End Sub

    Public Sub ShowPanel(ByVal Index As Integer)
        ' Pages are built the first time they are shown. An index at or past panelList.Count
        ' builds nothing and leaves every built page hidden.
        If Index < panelList.Count AndAlso panelList(Index) Is Nothing Then LoadMenuPage(Index)
        For i As Integer = 0 To panelList.Count - 1
            If panelList(i) IsNot Nothing Then panelList(i).Visible = (i = Index)
        Next
        SelectedPageNum = Index.ToString
        ' Also brings the button tab back if a sub menu was showing.
        C1DockingTab1.SelectedTab = DockButton
    End Sub

    Public Sub PageButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ShowPanel(CInt(DirectCast(sender, MetroTileItem).Name))
    End Sub

    ''' <summary>
    ''' A menu button rings up its item, or opens its sub menus.
    ''' </summary>
    Public Sub MenuButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim tile As MetroTileItem = DirectCast(sender, MetroTileItem)
            ' The Tag type set when the tile was built decides what happens. A String() means sub
            ' menus; a String is a PLU, and an empty one does nothing. Sub menu tiles share this
            ' handler and each carries a PLU string.
            If TypeOf tile.Tag Is String() Then
                ShowSubMenu(DirectCast(tile.Tag, String()))
            ElseIf tile.Tag.ToString <> String.Empty Then
                ' Quantity() is read, and its box cleared, only when an item is actually rung. The
                ' Boolean result of AddItem is not used here.
                AddItem(tile.Tag.ToString, Quantity())
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the first of the sub menus; the arrows page through the others.
    ''' </summary>
    Private Sub ShowSubMenu(ByVal SubMenuIds As IEnumerable(Of String))
        ' Val(s) > 0 drops blank, zero and non-numeric ids, keeping their order: {"12", "0", "",
        ' "7"} leaves ["12", "7"]. With none left, the current tab stays as it is.
        ListSub_Main = SubMenuIds.Where(Function(s) Val(s) > 0).ToList
        If ListSub_Main.Count = 0 Then Exit Sub
        subMenu_First = ListSub_Main(0)
        subMenu_Last = ListSub_Main(ListSub_Main.Count - 1)
        DrawSubMenu(0)
        C1DockingTab1.SelectedTab = DockSubMenu
    End Sub

    Private Sub DrawSubMenu(ByVal Index As Integer)
        ' The whole sub menu panel is rebuilt on each call, so paging queries the database again.
        ' The caller must pass an index inside ListSub_Main.
        subMenu_LastInteger = Index
        panelSubMenu.Controls.Clear()
        mtroPanel_Sub.Clear()
        mtroGroup1_Sub.Clear()
        mtroSub = New MetroTilePanel
        mtroSub.Dock = DockStyle.Fill
        Dim group As New ItemContainer
        group.MultiLine = True
        mtroSub.Items.Add(group)
        panelSubMenu.Controls.Add(mtroSub)
        mtroPanel_Sub.Add(mtroSub)
        mtroGroup1_Sub.Add(group)
        ' Only the first table of the result is used; each row becomes one tile.
        Dim ds As DataSet = dbConnection.GetSubMenu1Buttons(ListSub_Main(Index))
        For Each row As DataRow In ds.Tables(0).Rows
            Dim tile As New MetroTileItem
            ' Five tiles to a row, 90 px high. For example, panelSubMenu at 530 px gives (530 -
            ' 30) \ 5 = 100 px tiles.
            tile.TileSize = New Size(Math.Max(60, (panelSubMenu.Width - 30) \ 5), 90)
            tile.Name = row("IDNum").ToString
            tile.Tag = row("PLU").ToString
            StyleTile(tile, row)
            AddHandler tile.Click, AddressOf MenuButton_Click
            group.SubItems.Add(tile)
        Next
        ' Arrows show only where there is a page to move to: with three sub menus, index 0 shows
        ' only Down and index 2 shows only Up.
        cmdSub_Up.Visible = Index > 0
        cmdSubDown.Visible = Index < ListSub_Main.Count - 1
    End Sub

    Private Sub cmdSub_Up_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSub_Up.Click
        If subMenu_LastInteger > 0 Then DrawSubMenu(subMenu_LastInteger - 1)
    End Sub

    Private Sub cmdSubDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSubDown.Click
        If subMenu_LastInteger < ListSub_Main.Count - 1 Then DrawSubMenu(subMenu_LastInteger + 1)
    End Sub

    ''' <summary>
    ''' Back from the sub menus to the menu page they were opened from.
    ''' </summary>
    Private Sub cmdSubFirst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSubFirst.Click
        C1DockingTab1.SelectedTab = DockButton
    End Sub

    Private Sub cmdSubMenuLast_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSubMenuLast.Click
        ' Jumps to the last sub menu; with none loaded it does nothing.
        If ListSub_Main.Count > 0 Then DrawSubMenu(ListSub_Main.Count - 1)
    End Sub

    ''' <summary>
    ''' Menu switches between the menu buttons and the register's function tiles.
    ''' </summary>
    Private Sub cmdMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdMenu.Click
        ' Any tab other than C1DockingTabMain, such as the split check, goes back to Main.
        C1DockingTab3.SelectedTab = If(C1DockingTab3.SelectedTab Is C1DockingTabMain, C1DockingTabMenu, C1DockingTabMain)
    End Sub

#End Region

#Region "Timers and devices"

    Private Sub TimerClock_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerClock.Tick
        ' Day name, date and a 12-hour time with AM/PM, in the current culture's names.
        lblDateTime.Text = DateTime.Now.ToString("ddd MM/dd/yyyy hh:mm:ss tt")
    End Sub

    ''' <summary>
    ''' The Avery scale answers a weight request with its weight; the weighed item is then rung.
    ''' </summary>
    Private Sub SerialPortAveryScale_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPortAveryScale.DataReceived
        ' Runs on the serial port's worker thread, so it only stores a value and raises the flag;
        ' the ringing happens in TimerAveryScale_Tick. The reply loses control character 2 and the
        ' "LB" unit, and Val reads the leading number, so " 1.25LB" gives 1.25 and a reply with no
        ' number gives 0.
        pWeightDataAvery = Val(SerialPortAveryScale.ReadExisting.Replace(Chr(2), "").Replace("LB", "").Trim)
        GotScaleWeight = True
    End Sub

    Private Sub TimerAveryScale_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAveryScale.Tick
        ' The timer keeps polling until the serial handler has set the flag.
        If Not GotScaleWeight Then Exit Sub
        ' The timer is stopped and the port closed before ringing, so each weight request rings at
        ' most once.
        TimerAveryScale.Stop()
        GotScaleWeight = False
        SerialPortAveryScale.Close()
        ' A zero weight rings nothing. scaleqty is set around the call so that AddItem takes the
        ' weight as the quantity instead of asking the scale again, and it is cleared afterwards.
        If pWeightDataAvery > 0 AndAlso GotScaleWeightUPCNumber <> "" Then
            scaleqty = pWeightDataAvery
            AddItem(GotScaleWeightUPCNumber, pWeightDataAvery)
            scaleqty = 0
        End If
    End Sub

#End Region

End Class
End Namespace

Namespace tallebex
Partial Public Class FrmInvoiceTouch

    ''' <summary>
    ''' Totals as UpdateTotals last computed them from the grid. Hold, cancel and tender read these
    ''' fields, so UpdateTotals has to run after a line change and before they are used.
    ''' </summary>
    Private Invoice_total As Double
    Private Invoice_Tax As Double
    Private invoice_SubTotal As Double

#Region "Invoice"

    ''' <summary>
    ''' Starts an empty walk-in sale; the invoice number is taken when its first item is rung.
    ''' </summary>
    Private Sub NewSale()
        Reset_invoice()
        invoice_id = 0
        txtQuantity.Text = ""
        txtItemNumber.Text = ""
        InvoiceComments = String.Empty
        InvoiceOrderStatus = String.Empty
        dTotalDiscount = 0
        ' Seat numbering starts over with each sale.
        cmdGuest.Text = "Guest# 1"
    End Sub

    ''' <summary>
    ''' Returns the screen to an empty walk-in sale: grid lines, totals, customer and recalled
    ''' values are all cleared.
    ''' </summary>
    Public Sub Reset_invoice()
        ' Row 0 is the header, so removing row 1 until one row is left empties the lines and keeps
        ' the column captions.
        Do While flexGridInvoice.Rows.Count > 1
            flexGridInvoice.Rows.Remove(1)
        Loop
        txtInvoiceNumber.Text = ""
        txtOrderNumber.Text = ""
        txtSearchInvoice.Text = ""
        tagItemsList.Clear()
        lblHeaderCustomer.Text = "Walk In Customer"
        lblCustomerID.Text = String.Empty
        ' The customer slide is closed and the ship and bill labels are cleared, which also
        ' disables cmdSlide until a customer is chosen again.
        SlidePanel1.IsOpen = False
        DisableShipBill()
        Me.Resale = ""
        CustomerAge = 0
        giftcardamount = 0
        RecalledisTrue = False
        Me.RecalledHouseAccountAmount = 0
        Me.RecalledInvoiceTotal = 0
        Me.RecalledInvoiceQty = 0
        ' "Price" is the walk-in level; LoadCustomer replaces it.
        CustomerPriceLevel = "Price"
        UpdateTotals()
        txtItemNumber.Focus()
    End Sub

    ''' <summary>
    ''' Sums the grid lines into the totals boxes.
    ''' </summary>
    Private Sub UpdateTotals()
        ' Every line is summed, text lines included, since those hold 0. Subtotal and tax are
        ' rounded separately before the total: line subtotals of 1.005 and 2.004 give 3.01, tax of
        ' 0.2449 gives 0.24, and the total is 3.25.
        Dim qty As Double = 0
        invoice_SubTotal = 0
        Invoice_Tax = 0
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            invoice_SubTotal += CDbl(flexGridInvoice(i, "SubTotal"))
            Invoice_Tax += CDbl(flexGridInvoice(i, "Tax"))
            qty += CDbl(flexGridInvoice(i, "Quantity"))
        Next
        invoice_SubTotal = Math.Round(invoice_SubTotal, 2)
        Invoice_Tax = Math.Round(Invoice_Tax, 2)
        ' Value added to a gift card (the Gift Card key's Add Value) is charged with the sale.
        invoice_SubTotal += giftcardamount
        Invoice_total = Math.Round(invoice_SubTotal + Invoice_Tax, 2)
        ' The second screen shows invoice 0 while the grid has no lines.
        If My.Settings.RegisterSetupUseDualMonitor Then DualScreen.Class1.UpdateGrid(If(flexGridInvoice.Rows.Count > 1, invoice_id, 0), Invoice_total)
        txtSubTotal.Value = invoice_SubTotal
        txtTax.Value = Invoice_Tax
        txtTotal.Text = Invoice_total.ToString("0.00")
        txtItemQty.Text = qty.ToString("0.0")
        txtInvoiceNumber.Text = If(invoice_id = 0, "", invoice_id.ToString)
        txtOrderNumber.Text = If(invoice_id = 0, "", "Order # " & DailyNumber(invoice_id))
        ' Recall and Hold share a place: Recall while the sale is empty, Hold once it has lines.
        cmdRecall.Visible = flexGridInvoice.Rows.Count < 2
        cmdHold.Visible = Not cmdRecall.Visible
    End Sub

    ''' <summary>
    ''' The quantity typed before the item (1 when none).
    ''' </summary>
    Private Function Quantity() As Double
        ' Reads and clears the box in one step, so each call uses up the typed quantity. Blank, 0
        ' or non-numeric text gives 1, and a negative number is kept, which InsertInvoiceItem
        ' saves as a return.
        Quantity = If(Val(txtQuantity.Text) = 0, 1, Val(txtQuantity.Text))
        txtQuantity.Text = ""
    End Function

    ''' <summary>
    ''' Adds a line to the grid and to InvoiceDetails, with its four taxes, then reprices its
    ''' mix-and-match group and opens the item's modifier sub menus.
    ''' </summary>
    Public Function AddItem(ByVal UPCCode As String, ByVal Qty As Double) As Boolean
        invoice_item = FindItem(UPCCode, CustomerPriceLevel)
        ' Nothing from FindItem, or a failed age check, ends the call with False before anything
        ' is written.
        If invoice_item Is Nothing OrElse Not AgeVerified(invoice_item, CustomerAge) Then Return False
        ' A False from ItemNotices also stops the ring-up before any write.
        If Not ItemNotices(invoice_item, UPCCode, Qty) Then Return False
        Dim price As Double = invoice_item.price
        If invoice_item.isManualPrice Then
            Dim mp As New frmManualPrice
            mp.ShowDialog()
            ' A blank amount gives 0 through Val. The amount is read before Dispose, while the
            ' dialog's controls still exist.
            price = Val(mp.txtAmount.Text)
            mp.Dispose()
        End If
        ' Taken only on the first pass for a scale item. The timer later calls AddItem again with
        ' scaleqty set, which skips this block; the False here means nothing has been rung yet.
        If invoice_item.Scale AndAlso scaleqty = 0 AndAlso My.Settings.USECOMPortScale Then
            ' The Avery scale is asked for the weight; TimerAveryScale rings the item up with it.
            GotScaleWeightUPCNumber = UPCCode
            SerialPortAveryScale.PortName = My.Settings.COMPortScale
            SerialPortAveryScale.Open()
            ' Sends the weight request and starts TimerAveryScale to wait for the answer.
            SerialPortAveryScale.Write("W" & vbCr)
            TimerAveryScale.Start()
            Return False
        End If

        ' Unrounded quantity times price: 0.75 lb at 3.99 gives 2.9925, and only the sum in
        ' UpdateTotals is rounded.
        Dim subTotal As Double = Qty * price
        ' Four tax amounts, one for each TaxRate column. They are amounts, not rates, since
        ' AddLine adds them into the line total.
        Dim tax() As Double = LineTaxes(invoice_item, subTotal)
        ' The Invoices row is created here, after every check has passed, so a refused item or one
        ' waiting for the scale leaves no empty invoice behind.
        If invoice_id = 0 Then invoice_id = NewInvoice(CustomerID)
        ' The line is saved before its grid row is made, so the row can carry its InvoiceDetailID
        ' in the id column; SetLinePrice and RemoveItem find the database row by that id.
        Dim id As Integer = InsertInvoiceItem(UPCCode, invoice_item.DepartmentID, tax, invoice_item.Cost, invoice_item.description, Qty, price)
        Dim r As Integer = AddLine(id, UPCCode, invoice_item.description, Qty, price, tax)
        ' AddLine fills neutral defaults, and these overwrite them with the item's values.
        flexGridInvoice(r, "Cost") = invoice_item.Cost
        flexGridInvoice(r, "Department") = invoice_item.DepartmentID
        flexGridInvoice(r, "Packsize") = invoice_item.Packsize
        flexGridInvoice(r, "Points") = invoice_item.Points
        flexGridInvoice(r, "FS") = invoice_item.FoodStamp
        flexGridInvoice(r, "ItemType") = invoice_item.ItemType
        flexGridInvoice(r, "Scale") = invoice_item.Scale.ToString.ToLower
        tagItemsList.Add(UPCCode)

        ' Runs after the new line is in the grid, so the new units count towards the group.
        If invoice_item.UseMixnMatch AndAlso Not String.IsNullOrEmpty(invoice_item.MixAndMatchID) Then
            CheckMixAndMatch(invoice_item.MixAndMatchID, UPCCode, invoice_item)
        End If
        UpdateTotals()
        ' The port is opened and closed around each write. The text is a control character, the
        ' description, a line break and the running total.
        If My.Settings.UsePoleDisplay Then
            PoleDisplay.PortName = My.Settings.PoleDisplayPort
            PoleDisplay.Open()
            PoleDisplay.Write(Chr(31) & invoice_item.description & vbCrLf & "TOTAL: " & Invoice_total.ToString("0.00"))
            PoleDisplay.Close()
        End If
        ' Sub menus open after the line is added, so any modifiers picked from them are rung after
        ' the item.
        If invoice_item.SubMenu1 Then
            ShowSubMenu({invoice_item.SubMenuPage1.ToString, invoice_item.SubMenuPage2.ToString, invoice_item.SubMenuPage3.ToString, invoice_item.SubMenuPage4.ToString})
        End If
        Return True
    End Function

    Private Function AddLine(ByVal id As Integer, ByVal UPCCode As String, ByVal Description As String, ByVal Qty As Double, ByVal Price As Double, ByVal tax() As Double) As Integer
        ' The new row's index is the old count, because Rows.Add appends after the header and the
        ' existing lines.
        Dim r As Integer = flexGridInvoice.Rows.Count
        flexGridInvoice.Rows.Add()
        flexGridInvoice(r, "id") = id
        flexGridInvoice(r, "plu") = UPCCode
        flexGridInvoice(r, "description") = Description
        flexGridInvoice(r, "quantity") = Qty
        flexGridInvoice(r, "price") = Price
        flexGridInvoice(r, "subtotal") = Qty * Price
        For t As Integer = 0 To 3
            flexGridInvoice(r, "TaxRate" & (t + 1)) = tax(t)
        Next
        ' Line total is quantity * price plus the four taxes: 2 at 1.50 with taxes 0.12 and 0.03
        ' gives 3.15.
        flexGridInvoice(r, "tax") = tax.Sum
        flexGridInvoice(r, "total") = Qty * Price + tax.Sum
        ' Neutral defaults give text lines and recalled lines values that UpdateTotals, OpenTender
        ' and CheckMixAndMatch can convert.
        flexGridInvoice(r, "Cost") = 0
        flexGridInvoice(r, "Department") = ""
        flexGridInvoice(r, "Points") = 0
        flexGridInvoice(r, "FS") = False
        flexGridInvoice(r, "ItemType") = ""
        flexGridInvoice(r, "mix") = False
        ' Scrolls so the new line is the top visible row.
        flexGridInvoice.TopRow = r
        Return r
    End Function

    ''' <summary>
    ''' A note, guest seat or modifier under the items: a line with no item and no price.
    ''' </summary>
    Private Sub AddTextLine(ByVal Text As String)
        ' A text line needs the invoice row too, since it is saved in InvoiceDetails with an empty
        ' ProductID, quantity 0 and price 0.
        If invoice_id = 0 Then invoice_id = NewInvoice(CustomerID)
        Dim tax(3) As Double
        AddLine(InsertInvoiceItem("", "", tax, 0, Text, 0, 0), "", Text, 0, 0, tax)
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Saves a line of the current invoice and returns its InvoiceDetailID.
    ''' </summary>
    Private Function InsertInvoiceItem(ByVal UPCCode As String, ByVal DeptID As String, ByVal tax() As Double, ByVal Cost As Double, ByVal Description As String, ByVal Qty As Double, ByVal Price As Double) As Integer
        ' SELECT SCOPE_IDENTITY() in the same batch returns the identity made by this INSERT,
        ' unaffected by inserts from other sessions, and ExecuteScalar reads it.
        Dim strSQL As String = "INSERT INTO InvoiceDetails (OrderID, ProductID, Qty, UnitPrice, Tax, TaxRate1, TaxRate2, TaxRate3, TaxRate4, DeptID, PriceLevel, ReturnItem, Cost, ItemDescription) " & _
            "VALUES (@OrderID, @ProductID, @Qty, @UnitPrice, @Tax, @Tax1, @Tax2, @Tax3, @Tax4, @DeptID, @PriceLevel, @ReturnItem, @Cost, @ItemDescription); SELECT SCOPE_IDENTITY()"
        Dim pars() As SqlParameter = {New SqlParameter("@OrderID", invoice_id), New SqlParameter("@ProductID", UPCCode), _
            New SqlParameter("@Qty", Qty), New SqlParameter("@UnitPrice", Price), New SqlParameter("@Tax", tax.Sum), New SqlParameter("@Tax1", tax(0)), New SqlParameter("@Tax2", tax(1)), _
            New SqlParameter("@Tax3", tax(2)), New SqlParameter("@Tax4", tax(3)), New SqlParameter("@DeptID", If(DeptID, "")), New SqlParameter("@PriceLevel", CustomerPriceLevel), _
            New SqlParameter("@ReturnItem", Qty < 0), New SqlParameter("@Cost", Cost), New SqlParameter("@ItemDescription", If(Description, ""))}
        ' Offline, only the INSERT before the first semicolon is sent, and the first cell of its
        ' result is taken as the new id.
        If My.Settings.Offline Then Return CInt(dbConnection.ExecuteOffline(strSQL.Split(";"c)(0), pars).Rows(0)(0))
        Return CInt(SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, strSQL, pars))
    End Function

    ''' <summary>
    ''' Reads the id from the label; empty or non-numeric text, as for a walk-in, gives 1.
    ''' </summary>
    Private ReadOnly Property CustomerID As Integer
        Get
            Dim id As Integer
            If Not Integer.TryParse(lblCustomerID.Text, id) Then id = 1
            Return id
        End Get
    End Property

    ''' <summary>
    ''' True when the code is one of the items of the mix-and-match group.
    ''' </summary>
    Private Function IsSameMixMatch(ByVal UPCCode As String, ByVal MixMatchItems As DataTable) As Boolean
        For Each row As DataRow In MixMatchItems.Rows
            ' The stored code is trimmed and compared exactly, case included; callers trim the
            ' grid code as well.
            If row("UPCCode").ToString.Trim = UPCCode Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Reprices the lines of the item's mix-and-match group in whole groups of the promotion
    ''' quantity at the promotion price; the units left over keep their own price.
    ''' </summary>
    Public Sub CheckMixAndMatch(ByVal MixAndMatchId As String, ByVal UPCCode As String, ByVal item As InvoiceItem)
        ' Example: a group of 3 for 5.00 with regular price 2.00, and two lines of 2 units each,
        ' gives count 4 and inGroups 3. The first line gets 2 group units at 5/3, a price of
        ' 1.6667; the second gets 1 group unit and 1 regular, (5/3 + 2)/2 = 1.8333. Together they
        ' come to 7.00.
        Dim deal As DataTable = dbConnection.GetMixAndMatchDetails(MixAndMatchId.Trim)
        If deal.Rows.Count = 0 Then Exit Sub
        ' Only the first detail row gives the group size and price.
        Dim groupQty As Integer = Convert.ToInt32(deal.Rows(0)("Qty"))
        Dim groupPrice As Double = Convert.ToDouble(deal.Rows(0)("Price"))
        ' A group size of 0 or less leaves the prices alone and avoids dividing by zero.
        If groupQty <= 0 Then Exit Sub
        ' The mix-and-match id must be numeric here, since it is converted for the member query.
        Dim members As DataTable = dbConnection.GetSameMixMatchInventory(Convert.ToInt32(MixAndMatchId))
        Dim count As Double = 0
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            If IsSameMixMatch(flexGridInvoice(i, "plu").ToString.Trim, members) Then count += CDbl(flexGridInvoice(i, "quantity"))
        Next
        ' Units in whole groups, taken from the first matching lines.
        Dim inGroups As Double = Math.Floor(count / groupQty) * groupQty
        ' A second pass hands the whole-group units to the matching lines in grid order, each
        ' taking at most its own quantity.
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            If Not IsSameMixMatch(flexGridInvoice(i, "plu").ToString.Trim, members) Then Continue For
            Dim qty As Double = CDbl(flexGridInvoice(i, "quantity"))
            ' Each pass starts from the catalogue price at the sale's level, not the grid price,
            ' so running again after each new item does not compound the discount.
            Dim regular As Double = dbConnection.GetInvoiceItem(flexGridInvoice(i, "plu").ToString, CustomerPriceLevel).price
            Dim mixed As Double = Math.Min(qty, inGroups)
            inGroups -= mixed
            SetLinePrice(i, (mixed * groupPrice / groupQty + (qty - mixed) * regular) / qty, qty)
            ' Marks which lines carry a group price.
            flexGridInvoice(i, "mix") = mixed > 0
        Next
    End Sub

    ''' <summary>
    ''' Reprices a line, recomputing its percent taxes on the new subtotal.
    ''' </summary>
    Private Sub SetLinePrice(ByVal r As Integer, ByVal Price As Double, ByVal Qty As Double)
        ' Taxes scale with the subtotal, so each keeps its share: 0.08 on a 1.00 line becomes 0.12
        ' when the line goes to 1.50. When the old subtotal was 0 the taxes are kept as they were.
        Dim oldSub As Double = CDbl(flexGridInvoice(r, "subtotal"))
        Dim subTotal As Double = Price * Qty
        Dim tax(3) As Double
        For t As Integer = 0 To 3
            tax(t) = CDbl(flexGridInvoice(r, "TaxRate" & (t + 1)))
            If oldSub <> 0 Then tax(t) = tax(t) * subTotal / oldSub
            flexGridInvoice(r, "TaxRate" & (t + 1)) = tax(t)
        Next
        flexGridInvoice(r, "price") = Price
        flexGridInvoice(r, "quantity") = Qty
        flexGridInvoice(r, "subtotal") = subTotal
        flexGridInvoice(r, "tax") = tax.Sum
        flexGridInvoice(r, "total") = subTotal + tax.Sum
        ' The database row is found by the line's InvoiceDetailID in the id column.
        dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(r, "id")), Price, CInt(Qty))
        dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(r, "id")), tax(0), tax(1), tax(2), tax(3))
        ' Totals are refreshed after each repriced line, so a mix-and-match pass recomputes them
        ' once per member line.
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Recalls an invoice by number through the same path as typing it in the search box.
    ''' </summary>
    Public Sub RecallInvoice(ByVal InvoiceId As String)
        txtSearchInvoice.Text = InvoiceId
        ' Goes through the Enter handler, so the recall permission check applies here too.
        txtSearchInvoice_KeyDown(Me, New KeyEventArgs(Keys.Enter))
    End Sub

    Private Sub txtSearchInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchInvoice.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        ' SuppressKeyPress stops the Enter from also reaching the box as a key press.
        e.SuppressKeyPress = True
        ' A refused permission and a refused override leave the screen as it was.
        If Allowed(37) Then searchForInvoice()
    End Sub

    ''' <summary>
    ''' Loads the invoice typed in txtSearchInvoice (held or sold) into the grid to finish it.
    ''' </summary>
    Private Sub searchForInvoice()
        Dim number As Integer
        ' Non-numeric text does nothing.
        If Not Integer.TryParse(txtSearchInvoice.Text.Trim, number) Then Exit Sub
        Dim inv As DataTable = SqlHelper.ExecuteDataset(My.Settings.POSConnectionString, CommandType.Text, "SELECT InvoiceID, OrderDate, CustomerID, OrderTotal, ItemQty, HouseAccount, OrderStatus, Comments FROM Invoices WHERE InvoiceID = @InvoiceID", New SqlParameter("@InvoiceID", number)).Tables(0)
        ' Lines come in InvoiceDetailID order, which is the order they were rung. The LEFT JOIN
        ' keeps lines with no Inventory match, such as text lines, with a null FoodStamp.
        Dim lines As DataTable = SqlHelper.ExecuteDataset(My.Settings.POSConnectionString, CommandType.Text, "SELECT InvoiceDetails.*, Inventory.FoodStamp FROM InvoiceDetails LEFT JOIN Inventory ON Inventory.UPCCode = InvoiceDetails.ProductID WHERE OrderID = @InvoiceID ORDER BY InvoiceDetailID", New SqlParameter("@InvoiceID", number)).Tables(0)
        ' Both queries run before this check; a missing invoice leaves the current sale untouched.
        If inv.Rows.Count = 0 Then
            dialogs.ShowError("Invoice " & number & " Not Found", "Search Invoice")
            Exit Sub
        End If
        ' NewSale clears the search box through Reset_invoice, so the number is kept and put back;
        ' the tender receives it as InvoiceSearchInvoice.
        Dim search As String = txtSearchInvoice.Text.Trim
        NewSale()
        txtSearchInvoice.Text = search
        ' Set after NewSale, which would otherwise put it back to 0.
        invoice_id = number
        RecalledisTrue = True
        If Not IsDBNull(inv.Rows(0)("OrderDate")) Then recalledinvoiceDate = CDate(inv.Rows(0)("OrderDate"))
        RecalledInvoiceTotal = Val(inv.Rows(0)("OrderTotal").ToString)
        RecalledInvoiceQty = Val(inv.Rows(0)("ItemQty").ToString)
        RecalledHouseAccountAmount = Val(inv.Rows(0)("HouseAccount").ToString)
        InvoiceOrderStatus = inv.Rows(0)("OrderStatus").ToString
        InvoiceComments = inv.Rows(0)("Comments").ToString
        ' A recalled house-account charge comes off the customer's balance; the tender charges
        ' it again.
        If RecalledHouseAccountAmount <> 0 Then dbConnection.ResetHouseAccountOnRecall(number.ToString, inv.Rows(0)("CustomerID").ToString)
        ' Ids of 1 or less keep the walk-in header; any higher id loads that customer and their
        ' price level.
        If Val(inv.Rows(0)("CustomerID").ToString) > 1 Then LoadCustomer(inv.Rows(0)("CustomerID"))
        For Each line As DataRow In lines.Rows
            Dim tax(3) As Double
            For t As Integer = 0 To 3
                tax(t) = Val(line("TaxRate" & (t + 1)).ToString)
            Next
            ' Recalled lines go to the grid only, with their stored ids, prices and taxes; they
            ' are not saved again and not repriced.
            Dim r As Integer = AddLine(CInt(line("InvoiceDetailID")), line("ProductID").ToString, line("ItemDescription").ToString, Val(line("Qty").ToString), Val(line("UnitPrice").ToString), tax)
            flexGridInvoice(r, "Cost") = Val(line("Cost").ToString)
            flexGridInvoice(r, "Department") = line("DeptID").ToString
            ' A null FoodStamp from the LEFT JOIN counts as not food stamp.
            flexGridInvoice(r, "FS") = Not IsDBNull(line("FoodStamp")) AndAlso CBool(line("FoodStamp"))
            tagItemsList.Add(line("ProductID").ToString)
        Next
        UpdateTotals()
        ' The clear button lets the cashier drop the recalled sale and start a fresh one.
        cmdClearSearchInv.Visible = True
    End Sub

    ''' <summary>
    ''' Makes a customer the sale's as the customer list hands a pick over: name, balance, credit
    ''' limit (read by the house account tender) and price level.
    ''' </summary>
    Private Sub LoadCustomer(ByVal CustomerID As Object)
        ' The balance and credit limit go into labels as text, and OpenTender reads them back with
        ' Val.
        Dim customer As DataRow = SqlHelper.ExecuteDataset(My.Settings.POSConnectionString, CommandType.Text, "SELECT CompanyName, CustomerBalance, CreditLimit, PriceLevel FROM Customers WHERE CustomerID = @CustomerID", New SqlParameter("@CustomerID", CustomerID)).Tables(0).Rows(0)
        EnableShipBill()
        lblCustomerID.Text = CustomerID.ToString
        lblHeaderCustomer.Text = customer("CompanyName").ToString
        lblCompanyName.Text = customer("CompanyName").ToString
        lblCustomerBalance.Text = customer("CustomerBalance").ToString
        lblCreditLimit.Text = customer("CreditLimit").ToString
        lblLevel.Text = customer("PriceLevel").ToString
        ' An empty level keeps the current price level.
        If lblLevel.Text <> String.Empty Then CustomerPriceLevel = lblLevel.Text
    End Sub

    ''' <summary>
    ''' Shows the ship-to and bill-to details of a chosen customer.
    ''' </summary>
    Public Sub EnableShipBill()
        cmdSlide.Visible = True
        cmdSlide.Enabled = True
    End Sub

    Public Sub DisableShipBill()
        For Each lbl As Label In New Label() {lblCompanyName, lblCompanyName1, lblStreetBill, lblCityBill, lblStateBill, lblZipCodeBill, lblStreetShip, lblCityShip, lblStateShip, lblZipCodeShip, lblLevel, lblCustomerBalance, lblCreditLimit, lblNote, lblTobaccoLicense, lblStateLicense}
            lbl.Text = String.Empty
        Next
        cmdSlide.Enabled = False
    End Sub

    ''' <summary>
    ''' Holds the current sale: its Invoices row is marked OnHold with its totals and order
    ''' type, and a new sale starts.
    ''' </summary>
    Private Sub HoldInvoice()
        ' There is nothing to hold before the first line. The totals written are those of the last
        ' UpdateTotals.
        If invoice_id = 0 Then Exit Sub
        Dim strSQL As String = "UPDATE Invoices SET OnHold = 1, OrderSubTotal = @SubTotal, OrderTax = @Tax, OrderTotal = @Total, ItemQty = @ItemQty, CustomerID = @CustomerID, UserID = @UserID, Comments = @Comments, OrderStatus = @OrderStatus WHERE InvoiceID = @InvoiceID"
        ExecuteSale(strSQL, New SqlParameter("@SubTotal", invoice_SubTotal), New SqlParameter("@Tax", Invoice_Tax), New SqlParameter("@Total", Invoice_total), _
            New SqlParameter("@ItemQty", CInt(Val(txtItemQty.Text))), New SqlParameter("@CustomerID", CustomerID), New SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID), New SqlParameter("@Comments", If(InvoiceComments, "")), _
            New SqlParameter("@OrderStatus", If(InvoiceOrderStatus, "")), New SqlParameter("@InvoiceID", invoice_id))
        ' The held invoice keeps its rows, and the screen moves on to an empty sale.
        NewSale()
    End Sub

    ''' <summary>
    ''' Cancels the sale: a new invoice is logged in CanceledInvoices and its rows removed; a
    ''' recalled one is only put back.
    ''' </summary>
    Private Sub CancelInvoice()
        ' Only a sale started on this screen is copied to CanceledInvoices and deleted; a recalled
        ' invoice keeps its rows. The INSERT comes first in the batch, so the copy exists before
        ' the rows go.
        If invoice_id <> 0 AndAlso Not RecalledisTrue Then
            Dim strSQL As String = "INSERT INTO CanceledInvoices (InvoiceID, CashierID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, OrderTime, CustomerID, ItemQty) VALUES (@InvoiceID, @CashierID, @Date, @SubTotal, @Tax, @Total, @Date, @CustomerID, @ItemQty); " & _
                "DELETE FROM InvoiceDetails WHERE OrderID = @InvoiceID; DELETE FROM Invoices WHERE InvoiceID = @InvoiceID"
            ExecuteSale(strSQL, New SqlParameter("@InvoiceID", invoice_id), New SqlParameter("@CashierID", My.Settings.RegisterSetup_LastUserID), New SqlParameter("@Date", DateTime.Now), _
                New SqlParameter("@SubTotal", invoice_SubTotal), New SqlParameter("@Tax", Invoice_Tax), New SqlParameter("@Total", Invoice_total), New SqlParameter("@CustomerID", CustomerID), New SqlParameter("@ItemQty", CInt(Val(txtItemQty.Text))))
        End If
        ' Runs in both cases, so cancel always ends in an empty sale.
        NewSale()
    End Sub

    ''' <summary>
    ''' Removes the selected line from the grid and the invoice, logging it in RemovedItems.
    ''' </summary>
    Private Sub RemoveItem()
        Dim r As Integer = flexGridInvoice.Row
        ' A header row, or a row past the end, does nothing.
        If r < 1 Or r > flexGridInvoice.Rows.Count - 1 Then Exit Sub
        ' The line's code, quantity and unit price are logged before its InvoiceDetails row is
        ' deleted by id.
        Dim strSQL As String = "INSERT INTO RemovedItems (UPCCode, Qty, Price, Date, IDCashier) VALUES (@UPCCode, @Qty, @Price, @Date, @IDCashier); DELETE FROM InvoiceDetails WHERE InvoiceDetailID = @ID"
        ExecuteSale(strSQL, New SqlParameter("@UPCCode", flexGridInvoice(r, "plu").ToString), New SqlParameter("@Qty", CDbl(flexGridInvoice(r, "quantity"))), _
            New SqlParameter("@Price", CDbl(flexGridInvoice(r, "price"))), New SqlParameter("@Date", DateTime.Now), New SqlParameter("@IDCashier", My.Settings.RegisterSetup_LastUserID), New SqlParameter("@ID", CInt(flexGridInvoice(r, "id"))))
        ' The grid row goes only after the statements have run, so if they throw the line stays on
        ' screen.
        flexGridInvoice.Rows.Remove(r)
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Runs strSQL on the server; offline, each of its statements on the local copy, as InsertInvoiceItem does.
    ''' </summary>
    Private Sub ExecuteSale(ByVal strSQL As String, ByVal ParamArray pars() As SqlParameter)
        ' Online, the whole batch runs as one command. Offline, it is split at every semicolon and
        ' each part runs with the same parameter array, so each statement has to stand alone.
        If Not My.Settings.Offline Then
            SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, strSQL, pars)
            Exit Sub
        End If
        For Each statement As String In strSQL.Split(";"c)
            dbConnection.ExecuteOffline(statement.Trim, pars)
        Next
    End Sub

    ''' <summary>
    ''' Opens the tender screen for the current sale; it saves the invoice, prints the receipt
    ''' and opens the drawer. A sale tendered in full starts a new one.
    ''' </summary>
    Private Sub OpenTender()
        ' A sale with no invoice or no lines opens nothing.
        If invoice_id = 0 Or flexGridInvoice.Rows.Count < 2 Then Exit Sub
        ' The walk-in test compares the header label's text.
        If My.Settings.RegisterSetupDoNotTenderonWalkin AndAlso lblHeaderCustomer.Text = "Walk In Customer" Then
            dialogs.ShowError("Select a Customer before Tender", "Tender")
            Exit Sub
        End If
        Dim rates(3), fsTotal, fsTax, points As Double
        ' The four tax columns are summed over all lines and rounded per column. Food-stamp lines
        ' add their total and their tax, and points are Points times quantity, so 2 of an item
        ' worth 5 points add 10.
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            For t As Integer = 0 To 3
                rates(t) += CDbl(flexGridInvoice(i, "TaxRate" & (t + 1)))
            Next
            If Convert.ToBoolean(flexGridInvoice(i, "FS")) Then
                fsTotal += CDbl(flexGridInvoice(i, "total"))
                fsTax += CDbl(flexGridInvoice(i, "tax"))
            End If
            points += Val(flexGridInvoice(i, "Points") & "") * CDbl(flexGridInvoice(i, "quantity"))
        Next
        Dim f As New frmTender
        f.formTouch = Me
        f.UsingTouch = True
        f.InvoiceNumber = invoice_id.ToString
        f.InvoiceDailyNumber = DailyNumber(invoice_id)
        f.InvoiceSubTotal = invoice_SubTotal
        f.InvoiceTax = Invoice_Tax
        f.InvoiceTotal = Invoice_total
        f.dTotal = Invoice_total
        f.VerifyInvoiceTotal = Invoice_total
        f.dTotalDiscount = dTotalDiscount
        f.InvoiceDiscount = dTotalDiscount
        f.InvoiceItemQTY = Val(txtItemQty.Text)
        f.InvoiceTaxRate1 = Math.Round(rates(0), 2)
        f.InvoiceTaxRate2 = Math.Round(rates(1), 2)
        f.InvoiceTaxRate3 = Math.Round(rates(2), 2)
        f.InvoiceTaxRate4 = Math.Round(rates(3), 2)
        f.InvoiceSalesRep = cmboSalesRep.Text
        f.InvoicePoints = points
        f.InvoiceCustomerID = CustomerID
        f.InvoiceCustomerNumber = CustomerID.ToString
        f.InvoicePO = txtPO.Text
        f.InvoiceSearchInvoice = txtSearchInvoice.Text
        f.InvoiceRecalledInvoiceDate = recalledinvoiceDate.ToString
        f.InvoicesOrderStatus = If(InvoiceOrderStatus, "")
        f.InvoiceComments = InvoiceComments
        ' An unset EditValue counts as False.
        f.OverrideKitchen = CBool(If(chkOverideKitchen.EditValue, False)).ToString
        f.FutureTime = FutureTime
        f.InvoiceCreditLimit = Val(lblCreditLimit.Text)
        f.InvoiceCustBalance = Val(lblCustomerBalance.Text)
        f.FoodStampAmoutWithTax = fsTotal
        f.FoodStampTaxes = fsTax
        f.GiftCardTotal = giftcardamount
        ' Gift card value added in this sale is also put into the tender's DTGiftCard list.
        If giftcardamount <> 0 Then f.DTGiftCard.Add(giftcardamount)
        f.ShowDialog()
        ' Read before Dispose, while the tender form's value is still there.
        ResetAfterTender = f.ResetAfterTender
        f.Dispose()
        If ResetAfterTender Then NewSale()
        txtItemNumber.Focus()
    End Sub

    ''' <summary>
    ''' Asks for permission FormId, with a manager override when the signed-in user lacks it.
    ''' </summary>
    Private Function Allowed(ByVal FormId As Integer) As Boolean
        Dim spMessage As String = String.Empty
        ' The signed-in cashier's stored password and id are checked first. If refused,
        ' CheckSecurity's message goes to the override screen, and its Authorized answer is
        ' returned.
        If dbConnection.CheckSecurity(FormId, My.Settings.RegisterSetup_LastUserPassword, True, spMessage, My.Settings.RegisterSetup_LastUserID) Then Return True
        Dim frm As New frmSecurityOverride
        frm.SecurityMessage = spMessage
        frm.FormId = FormId
        frm.ShowDialog()
        Allowed = frm.Authorized
        frm.Dispose()
    End Function

#End Region

End Class
End Namespace

Namespace tallebex
Partial Public Class FrmInvoiceTouch

#Region "Item entry"

    ''' <summary>
    ''' Enter rings up the code typed or scanned. "3*code" (the QTY character) or the quantity
    ''' box sells several at once.
    ''' </summary>
    Public Sub txtItemNumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItemNumber.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        e.SuppressKeyPress = True
        Try
            Dim code As String = txtItemNumber.Text.Trim
            ' Quantity() clears the box even when the code carries its own quantity, which then
            ' wins. With "*" as the QTY character, "3*12345" rings 3 of 12345, while "*12345" (q =
            ' 0) is not split and is looked up as typed.
            Dim qty As Double = Quantity()
            Dim q As Integer = code.IndexOf(My.Settings.RegisterSetupQTYCharacters)
            If My.Settings.RegisterSetupQTYCharacters <> "" AndAlso q > 0 Then
                qty = Val(code.Substring(0, q))
                code = code.Substring(q + My.Settings.RegisterSetupQTYCharacters.Length).Trim
            End If
            ' The box is cleared before AddItem, so a scan that arrives while dialogs are open
            ' starts on an empty box.
            txtItemNumber.Text = ""
            If code <> String.Empty Then AddItem(code, qty)
            txtItemNumber.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' A number typed before the QTY character ("3*") becomes the quantity of the next item.
    ''' </summary>
    Private Sub txtItemNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNumber.TextChanged
        Dim qtyChar As String = My.Settings.RegisterSetupQTYCharacters
        ' Fires while typing: "3*" becomes quantity 3 and an empty item box. Setting the box to
        ' empty raises this event again, and the length test then ignores it.
        If qtyChar <> "" AndAlso txtItemNumber.Text.Length > qtyChar.Length AndAlso txtItemNumber.Text.EndsWith(qtyChar) AndAlso IsNumeric(txtItemNumber.Text.Substring(0, txtItemNumber.Text.Length - qtyChar.Length)) Then
            txtQuantity.Text = txtItemNumber.Text.Substring(0, txtItemNumber.Text.Length - qtyChar.Length)
            txtItemNumber.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Hides the invoice lookup list when the item box loses focus, unless the list has it.
    ''' </summary>
    Private Sub txtItemNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNumber.Leave
        ' C1FlexGrid1 is the invoice lookup list, which recalls on a double-click or Enter.
        If Not C1FlexGrid1.Focused Then C1FlexGrid1.Visible = False
    End Sub

    Private Sub cmdPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPlus.Click
        ' A blank box counts as 1, so the first press shows 2.
        txtQuantity.Text = (Math.Max(1, Val(txtQuantity.Text)) + 1).ToString
    End Sub

    Private Sub cmdMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMinus.Click
        ' Never goes below 1; a blank box gives 1.
        txtQuantity.Text = Math.Max(1, Val(txtQuantity.Text) - 1).ToString
    End Sub

    ''' <summary>
    ''' Touching the register's panels gives the item box the focus back, for the scanner.
    ''' </summary>
    Private Sub Panel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1Sizer3.MouseEnter, MetroTilePanel1.MouseEnter, Panel4.MouseEnter, Panel5.MouseEnter
        ' Focus goes back only while the cashier is not typing a search or a note.
        If Not txtSearchInvoice.Focused AndAlso Not txtcomment.Focused Then txtItemNumber.Focus()
    End Sub

#End Region

#Region "Lines"

    ''' <summary>
    ''' A touched line opens the line menu: remove, price, discount, quantity, modifiers, note.
    ''' </summary>
    Private Sub flexGridInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles flexGridInvoice.Click
        ' A click on the header row opens nothing.
        If flexGridInvoice.Row < 1 Then Exit Sub
        RadialMenu2.Visible = True
        RadialMenu2.IsOpen = True
    End Sub

    Private Sub flexGridInvoice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles flexGridInvoice.DoubleClick
        RadialAdjustPrice_Click(sender, e)
    End Sub

    Private Sub flexGridInvoice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flexGridInvoice.Leave
        RadialMenu2.Visible = False
    End Sub

    Private Sub RadialRemoveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadialRemoveItem.Click
        RemoveItem()
    End Sub

    ''' <summary>
    ''' Edits the price or quantity of the selected line.
    ''' </summary>
    Private Sub RadialAdjustPrice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadialAdjustPrice.Click, RadialQty.Click
        Dim r As Integer = flexGridInvoice.Row
        ' Needs a real line row, and text lines without a code cannot be adjusted.
        If r < 1 Or r > flexGridInvoice.Rows.Count - 1 Then Exit Sub
        If flexGridInvoice(r, "plu").ToString = String.Empty Then Exit Sub
        Dim f As New frmAdjustItem
        f.UpcCode = flexGridInvoice(r, "plu").ToString
        f.ItemDescription = flexGridInvoice(r, "description").ToString
        f.CurrentQTY = CInt(flexGridInvoice(r, "quantity"))
        f.OldPrice = CDbl(flexGridInvoice(r, "price"))
        f.ShowDialog()
        If Not f.Canceled Then
            ' A NewQty of 0 keeps the line's current quantity.
            SetLinePrice(r, f.NewPrice, If(f.NewQty = 0, f.CurrentQTY, f.NewQty))
            ' Permanently also changes the item's price at the sale's price level.
            If f.ChangePrice Then dbConnection.UpdateInventoryPrice(f.UpcCode, f.NewPrice, CustomerPriceLevel)
        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Discount on the selected line (amount or percent of its price), or on the last line when
    ''' none is selected. The reason is asked afterwards.
    ''' </summary>
    Private Sub cmdDiscount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDiscount.Click, RadialDiscount.Click
        ' With no row selected the last line is used, and a text line of quantity 0 gets no
        ' discount. Percent: 10% on 4.00 gives 3.60. Amount: 1.00 off 2 units at 4.00 gives 3.50
        ' each. dTotalDiscount grows by 0.40 per unit in the first case and by 1.00 in the second.
        If invoice_id = 0 Then Exit Sub
        Dim r As Integer = flexGridInvoice.Row
        If r < 1 Then r = flexGridInvoice.Rows.Count - 1
        If CDbl(flexGridInvoice(r, "quantity")) = 0 Then Exit Sub
        Dim f As New frmDiscount
        f.Header = "Discount " & flexGridInvoice(r, "description").ToString
        f.ShowDialog()
        If Not f.Cancel AndAlso f.Amount <> 0 Then
            Dim qty As Double = CDbl(flexGridInvoice(r, "quantity"))
            Dim price As Double = CDbl(flexGridInvoice(r, "price"))
            Dim newPrice As Double = If(f.Percent, price * (1 - f.Amount / 100), price - f.Amount / qty)
            dTotalDiscount += (price - newPrice) * qty
            SetLinePrice(r, newPrice, qty)
            If My.Settings.UseDiscountCodes Then
                Dim dr As New frmDiscountReason
                dr.InvoiceID = invoice_id.ToString
                dr.ShowDialog()
                dr.Dispose()
            End If
        End If
        f.Dispose()
    End Sub

    Private Sub RadialModifier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadialModifier.Click
        RadialMenu2.IsOpen = True
    End Sub

    ''' <summary>
    ''' The modifier panel shows the sub menus of the selected line's item.
    ''' </summary>
    Private Sub RadiaModifierPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadiaModifierPanel.Click
        Dim r As Integer = flexGridInvoice.Row
        ' Text lines and the header row have no item to take sub menus from.
        If r < 1 OrElse flexGridInvoice(r, "plu").ToString = String.Empty Then Exit Sub
        Dim item As InvoiceItem = dbConnection.GetInvoiceItem(flexGridInvoice(r, "plu").ToString, CustomerPriceLevel)
        ' Items picked from these sub menus are rung as new lines at the end of the grid.
        If item IsNot Nothing Then ShowSubMenu({item.SubMenuPage1.ToString, item.SubMenuPage2.ToString, item.SubMenuPage3.ToString, item.SubMenuPage4.ToString})
    End Sub

    Private Sub RadialPreModifier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadialPreModifier.Click
        RadialPreModifier.Expanded = True
    End Sub

    ''' <summary>
    ''' A pre-modifier ("No", "Extra") goes under the item as a line of its own.
    ''' </summary>
    Private Sub RadialMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadialMod1.Click, RadialMod2.Click, RadialMod3.Click, RadialMod4.Click, RadialMod5.Click, RadialMod6.Click
        ' Saved as a text line, with the three-space indent that marks it as belonging to the item
        ' above.
        AddTextLine("   " & DirectCast(sender, RadialMenuItem).Text)
    End Sub

    ''' <summary>
    ''' Item note: the note tab, saved as a line under the item.
    ''' </summary>
    Private Sub RadialNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadialNote.Click
        ItemNote = True
        txtcomment.Text = ""
        C1DockingTab2.SelectedTab = C1DockingTabNotes
    End Sub

    Private Sub cmdNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNote.Click
        ItemNote = False
        txtcomment.Text = InvoiceComments
        C1DockingTab2.SelectedTab = C1DockingTabNotes
    End Sub

    Private Sub cmdSaveNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSaveNote.Click
        If ItemNote Then
            ' An empty item note adds nothing.
            If txtcomment.Text.Trim <> String.Empty Then AddTextLine("   " & txtcomment.Text.Trim)
        Else
            ' Kept in memory; HoldInvoice writes it, and OpenTender passes it to the tender.
            InvoiceComments = txtcomment.Text
        End If
        ItemNote = False
        C1DockingTab2.SelectedTab = DockClassic
    End Sub

    Private Sub UserControl11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        ' Leaves without saving, whichever kind of note was open.
        ItemNote = False
        C1DockingTab2.SelectedTab = DockClassic
    End Sub

    ''' <summary>
    ''' Starts the next guest's seat: the following items belong to it on the tickets.
    ''' </summary>
    Private Sub cmdGuest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGuest.Click
        ' The button text is the counter: "Guest# 1" is written as a line and the button becomes
        ' "Guest# 2".
        GuestCategory = cmdGuest.Text
        AddTextLine(GuestCategory)
        cmdGuest.Text = "Guest# " & (Val(GuestCategory.Replace("Guest#", "")) + 1)
    End Sub

#End Region

#Region "Order type"

    Private Sub SetOrderType(ByVal OrderType As String)
        InvoiceOrderStatus = OrderType
        lblComments.Text = OrderType
        ' With no invoice yet the type is only kept in memory, for HoldInvoice and the tender;
        ' once an invoice exists it is written at once.
        If invoice_id <> 0 Then
            Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE Invoices SET OrderStatus = @OrderStatus WHERE InvoiceID = @InvoiceID", _
                New System.Data.SqlClient.SqlParameter("@OrderStatus", OrderType), New System.Data.SqlClient.SqlParameter("@InvoiceID", invoice_id))
        End If
        C1DockingTab2.SelectedTab = DockClassic
    End Sub

    Private Sub cmdHere_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHere.Click, RadialHere.Click
        SetOrderType("Here")
    End Sub

    Private Sub cmdToGo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdToGo.Click, RadialToGo.Click
        SetOrderType("To Go")
    End Sub

    Private Sub cmdDriveThru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDriveThru.Click, RadialDriveThru.Click
        SetOrderType("Drive Thru")
    End Sub

    Private Sub CmdPhone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPhone.Click, RadialPhone.Click
        SetOrderType("Phone")
    End Sub

    ''' <summary>
    ''' Done with the order: its type is picked on the order page before it is tendered.
    ''' </summary>
    Private Sub cmdDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDone.Click
        If invoice_id = 0 Then Exit Sub
        ' Shows the order-type page and opens its radial menu, so the type can be picked there.
        C1DockingTab2.SelectedTab = C1DockingTabPage1
        RadialMenu1.IsOpen = True
    End Sub

#End Region

#Region "Sale"

    Private Sub cmdTender_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTender.Click
        OpenTender()
    End Sub

    Private Sub cmdHold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHold.Click
        HoldInvoice()
    End Sub

    ''' <summary>
    ''' Picks a held sale and recalls it through the invoice search.
    ''' </summary>
    Private Sub cmdRecall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRecall.Click
        ' A sale in progress is held first, so it is not lost when the recalled one replaces it; a
        ' recalled sale is not held again.
        If invoice_id <> 0 AndAlso Not RecalledisTrue Then HoldInvoice()
        Dim f As New frmRecallTouch
        f.ShowDialog()
        Dim number As String = f.ReturnedInvoiceNumber
        f.Dispose()
        ' Closing the recall list without a pick leaves the number empty and the screen unchanged.
        If number <> String.Empty Then RecallInvoice(number)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' An empty sale is cancelled without asking.
        If flexGridInvoice.Rows.Count > 1 AndAlso Not dialogs.Confirm("Cancel this Invoice?", "Cancel") Then Exit Sub
        CancelInvoice()
    End Sub

    Private Sub cmdClearSearchInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClearSearchInv.Click
        ' Only the screen is reset; the recalled invoice stays stored as it was.
        cmdClearSearchInv.Visible = False
        NewSale()
    End Sub

    Private Sub cmdCloseSearchInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCloseSearchInv.Click
        txtSearchInvoice.Text = ""
        C1FlexGrid1.Visible = False
        txtItemNumber.Focus()
    End Sub

    Private Sub C1FlexGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1FlexGrid1.DoubleClick
        ' The first column of the lookup list holds the invoice number.
        If C1FlexGrid1.Row > 0 Then RecallInvoice(C1FlexGrid1(C1FlexGrid1.Row, 0).ToString)
        C1FlexGrid1.Visible = False
    End Sub

    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown
        If e.KeyCode = Keys.Enter Then C1FlexGrid1_DoubleClick(sender, e)
        If e.KeyCode = Keys.Escape Then C1FlexGrid1.Visible = False
    End Sub

    ''' <summary>
    ''' Picks the customer of the sale; the price level comes with it.
    ''' </summary>
    Private Sub lblHeaderCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHeaderCustomer.Click
        Dim f As New frmCustomerList
        f.FormTouch = Me
        f.ShowDialog()
        f.Dispose()
        ' After the list closes, the level label decides the price level; lines already rung keep
        ' their prices.
        If lblLevel.Text <> String.Empty Then CustomerPriceLevel = lblLevel.Text
        ' The chosen customer is written to the open invoice at once.
        If invoice_id <> 0 Then
            Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteNonQuery(My.Settings.POSConnectionString, CommandType.Text, "UPDATE Invoices SET CustomerID = @CustomerID WHERE InvoiceID = @InvoiceID", _
                New System.Data.SqlClient.SqlParameter("@CustomerID", CustomerID), New System.Data.SqlClient.SqlParameter("@InvoiceID", invoice_id))
        End If
    End Sub

    Private Sub cmdSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSlide.Click
        SlidePanel1.IsOpen = Not SlidePanel1.IsOpen
    End Sub

    Private Sub cmdGiftCard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGiftCard.Click
        Dim f As New frmGiftCardMain
        f.InvoiceTouch = Me
        f.ShowDialog()
        ' Only an amount from a dialog that was not cancelled is added, and several uses in one
        ' sale add up.
        If Not f.CanceldGiftCard Then giftcardamount += f.GiftCardAmount
        f.Dispose()
        UpdateTotals()
    End Sub

#End Region

#Region "Menu tiles"

    Private Sub cmdNoSale_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdNoSale.ItemClick
        ' The permission is asked only when the no-sale password setting is on. The drawer is
        ' opened through the tender form's drawer handler, without showing that form.
        If My.Settings.RegisterSetup_UsePasswordonNoSale AndAlso Not Allowed(9) Then Exit Sub
        Dim f As New frmTender
        f.formTouch = Me
        f.UsingTouch = True
        f.cmdDrawer_Click(Nothing, Nothing)
        f.Dispose()
    End Sub

    Private Sub cmdPrintLastInv_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdPrintLastInv.ItemClick
        Dim f As New frmTender
        f.formTouch = Me
        f.UsingTouch = True
        f.InvoiceNumber = My.Settings.LastInvoiceNumber
        ' The POS printer prints the lines of the tender's register: a register not shown holds the last invoice's.
        If My.Settings.UseOPOS Then
            ' The new register form is never shown; it carries the printer, and LoadInvoice fills
            ' its grid for the last-invoice print.
            f.formTouch = New FrmInvoiceTouch With {.m_Printer = m_Printer}
            f.LoadInvoice(f.formTouch.flexGridInvoice)
        End If
        f.cmdPrintLast_LinkClicked(Nothing, Nothing)
        ' Only the temporary register form is disposed, never this one.
        If f.formTouch IsNot Me Then f.formTouch.Dispose()
        f.Dispose()
    End Sub

    Private Sub cmdSearchforInv_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdSearchforInv.ItemClick
        C1DockingTab3.SelectedTab = C1DockingTabMain
        txtSearchInvoice.Enabled = True
        txtSearchInvoice.Focus()
    End Sub

    Private Sub cmdTimeClock_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdTimeClock.ItemClick
        Dim frm As New ucTimeCardPunch
        frm.Mainform_Touch = Me
        frm.UsingTouch = True
        ShowModal(frm)
        ' Shown is called after the panel has slid in.
        frm.Shown()
    End Sub

    ''' <summary>
    ''' The cashier's (or, at close of day, every cashier's) cash of today, less the change and cash
    ''' back given, is counted against the drawer.
    ''' </summary>
    Private Sub cmdShiftReport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdShiftReport.ItemClick, cmdCloseDay.ItemClick
        If Not Allowed(19) Then Exit Sub
        ' With no rows, SUM returns NULL, which cash & "" turns into an empty string and Val into
        ' 0. Only the shift report adds the cashier filter; close day counts every cashier.
        Dim strSQL As String = "SELECT SUM(Cash) - SUM(ISNULL(CashBack, 0)) - SUM(ISNULL(Change, 0)) FROM Invoices WHERE OnHold = 0 AND OrderDate >= @Today" & If(sender Is cmdShiftReport, " AND UserID = @UserID", "")
        Dim cash As Object = Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, strSQL, New System.Data.SqlClient.SqlParameter("@Today", Date.Today), New System.Data.SqlClient.SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID))
        Dim f As New frmShiftBalance
        f.ShiftTotal = Val(cash & "")
        f.ShowDialog()
        f.Dispose()
        ' Close day goes on to settle the card batch; the batch screen asks to log off when done.
        If sender Is cmdCloseDay Then
            Dim bs As New frmBatchSettle
            bs.ShowDialog()
            Dim out As Boolean = bs.logout
            bs.Dispose()
            ' Logging out goes through cmdExit, so an unfinished sale is held first.
            If out Then cmdLogOut_ItemClick(sender, e)
        End If
    End Sub

    Private Sub cmdElectronicJournal_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdElectronicJournal.ItemClick
        If Not Allowed(24) Then Exit Sub
        Dim frm As New ucElectronicJournal
        frm.mainform = mainform
        frm.mainform_Touch = Me
        ShowModal(frm)
        frm.Shown()
    End Sub

    Private Sub cmdFinancials_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdFinancials.ItemClick
        Dim f As New frmFinancialOperation
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub cmdBalance_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdBalance.ItemClick
        Dim f As New frmEBTBalance
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub cmdWorkOrder_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdWorkOrder.ItemClick
        ' Work orders need edition 2 or 3 and permission 85, as on the dashboard's tile.
        If My.Settings.LicensedVersion = 1 Then
            Dim frm1 As New frmVersionRestriction
            frm1.V2 = True
            frm1.V3 = True
            frm1.ShowDialog()
            frm1.Dispose()
            Exit Sub
        End If
        ' Permission 85 is asked only for an edition other than 1.
        If Not Allowed(85) Then Exit Sub
        Dim frm As New ucWorkOrder
        frm.mainform = mainform
        frm.mainform_Touch = Me
        frm.ReturntoPOS = True
        frm.Usetouch = True
        ShowModal(frm)
        frm.Shown()
    End Sub

    ''' <summary>
    ''' Opens the POS printer again after a device was off; OPOS prints a test line on it.
    ''' </summary>
    Private Sub cmdOPOS_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdOPOS.ItemClick
        OpenPrinter()
        ' m_Printer stays Nothing if OPOS was never opened, and then no test line is printed.
        If m_Printer IsNot Nothing Then m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Receipt, "OPOS Test " & DateTime.Now & vbCrLf)
    End Sub

    ''' <summary>
    ''' Back to the dashboard; an unfinished sale is held, not lost.
    ''' </summary>
    ''' <summary>The register utilities (online/offline, backup database, restart, pin pad).</summary>
    Private Sub cmdReturnToMenu_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdReturnToMenu.ItemClick
        Dim menu As New frmMainMenu
        menu.ShowDialog()
        menu.Dispose()
    End Sub

    Private Sub cmdExit_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdExit.ItemClick
        ' An unfinished sale started here is held before the form closes; a recalled one is left
        ' as stored.
        If invoice_id <> 0 AndAlso Not RecalledisTrue Then HoldInvoice()
        Me.Close()
    End Sub

    Private Sub cmdLogOut_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdLogOut.ItemClick
        logoutok = "True"
        cmdExit_ItemClick(sender, e)
    End Sub

    ''' <summary>
    ''' Split check: the lines go to the first check; a touched line moves to the next check.
    ''' </summary>
    Private Sub cmdSplitCheck_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles cmdSplitCheck.ItemClick
        ' The three split grids are reset to four columns (id, description, subtotal, tax) and the
        ' header row only. Every line, text lines included, is then copied into the first grid.
        If invoice_id = 0 Then Exit Sub
        For Each g As C1.Win.C1FlexGrid.C1FlexGrid In New C1.Win.C1FlexGrid.C1FlexGrid() {FlexSplit1, FlexSplit2, FlexSplit3}
            g.Cols.Count = 4
            g.Rows.Count = 1
        Next
        For i As Integer = 1 To flexGridInvoice.Rows.Count - 1
            FlexSplit1.Rows.Add()
            For c As Integer = 0 To 3
                FlexSplit1(FlexSplit1.Rows.Count - 1, c) = flexGridInvoice(i, New String() {"id", "description", "subtotal", "tax"}(c))
            Next
        Next
        SplitTotals()
        C1DockingTab3.SelectedTab = C1DockingTabSplitCheck
    End Sub

    Private Sub FlexSplit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlexSplit1.Click, FlexSplit2.Click, FlexSplit3.Click
        Dim g As C1.Win.C1FlexGrid.C1FlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)
        If g.Row < 1 Then Exit Sub
        ' Lines move in a ring: a line touched in the third check goes back to the first.
        Dim target As C1.Win.C1FlexGrid.C1FlexGrid = If(g Is FlexSplit1, FlexSplit2, If(g Is FlexSplit2, FlexSplit3, FlexSplit1))
        target.Rows.Add()
        For c As Integer = 0 To 3
            ' The row is copied before it is removed from the source grid.
            target(target.Rows.Count - 1, c) = g(g.Row, c)
        Next
        g.Rows.Remove(g.Row)
        SplitTotals()
    End Sub

    Private Sub SplitTotals()
        Dim grids() As C1.Win.C1FlexGrid.C1FlexGrid = {FlexSplit1, FlexSplit2, FlexSplit3}
        Dim subs() As C1.Win.C1Input.C1NumericEdit = {txtSubTotalSplit1, txtSubTotalSplit2, txtSubTotalSplit3}
        Dim taxes() As C1.Win.C1Input.C1NumericEdit = {txtTaxSplit1, txtTaxSplit2, txtTaxSplit3}
        Dim totals() As TextBox = {txtTotalSplit1, txtTotalSplit2, txtTotalSplit3}
        For k As Integer = 0 To 2
            Dim s, t As Double
            For i As Integer = 1 To grids(k).Rows.Count - 1
                ' Columns 2 and 3 hold the subtotal and tax, and appending "" lets Val read an
                ' empty cell as 0.
                s += Val(grids(k)(i, 2) & "")
                t += Val(grids(k)(i, 3) & "")
            Next
            subs(k).Value = Math.Round(s, 2)
            taxes(k).Value = Math.Round(t, 2)
            totals(k).Text = Math.Round(s + t, 2).ToString("0.00")
        Next
    End Sub

    Private Sub UserControl12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserControl12.Click
        C1DockingTab3.SelectedTab = C1DockingTabMain
    End Sub

    ''' <summary>
    ''' F1 tender, F2 menu, F5 cancel, F7 hold, F8 recall, as the buttons say.
    ''' </summary>
    Private Sub FrmInvoiceTouch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' These keys reach the form while KeyPreview is on. ShowModal turns it off while a panel
        ' covers the register, and returntomain turns it back on.
        Select Case e.KeyCode
            Case Keys.F1 : cmdTender_Click(sender, e)
            Case Keys.F2 : cmdMenu_Click(sender, e)
            Case Keys.F5 : cmdCancel_Click(sender, e)
            Case Keys.F7 : cmdHold_Click(sender, e)
            Case Keys.F8 : cmdRecall_Click(sender, e)
        End Select
    End Sub

#End Region

#Region "Panels"

    Private Sub ShowModal(ByVal panel As System.Windows.Forms.UserControl)
        panel.Dock = DockStyle.Fill
        ' Kept so that returntomain can close and dispose this panel.
        Me.openPanel = panel
        ShowModalPanel(panel, DevComponents.DotNetBar.Controls.eSlideSide.Right)
        Me.KeyPreview = False
    End Sub

    ''' <summary>
    ''' Panels opened over the register (time clock, work orders) call this to come back to the
    ''' sale.
    ''' </summary>
    Public Sub returntomain()
        Try
            ' Turned back on before the panel closes, so the function keys work again.
            Me.KeyPreview = True
            CloseModalPanel(Me.openPanel, DevComponents.DotNetBar.Controls.eSlideSide.Left)
            If Not openPanel Is Nothing Then
                openPanel.Dispose()
                openPanel = Nothing
            End If
            txtItemNumber.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Public Sub closeWaitingForm()
        ' Without a main screen there is no waiting form to close.
        If mainform IsNot Nothing Then mainform.closeWaitingForm()
    End Sub

#End Region

End Class
End Namespace
