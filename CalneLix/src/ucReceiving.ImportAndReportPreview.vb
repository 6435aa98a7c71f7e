' Converts FlexGrid cell styles into C1Excel styles through a per-style cache, and replays the
' rows of an imported workbook through the item entry fields and the add-item handler. It also
' handles the receiving screen's new, edit, save-and-leave and single-line edit actions. New and
' edit store class state such as receiveid and isEdit, show the main tab and the waiting form, and
' start BackgroundWorker1; its completion closes the waiting form when ReturnToMain is set. A side
' panel for editing one line slides in and out under two timers, moving 40 px a tick. The report
' part loads the Receiving report, filtered to one id, into C1Report1 and hands it to the preview
' control through Invoke; the export, print, orientation, page-layout, zoom, navigation and
' mouse-tool buttons then act on that report or its preview pane, several of them refusing to act
' while it is still rendering.
#Region "Imports"
Imports System.ComponentModel
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports System.IO
Imports System.Data.SqlServerCe

#End Region

Partial Public Class ucReceiving
    Inherits System.Windows.Forms.UserControl

#Region "Class Variables"

#Region "Private"

#Region "VoucherDetailsSetup"

#End Region

#Region "VoucherGridSetup"

#End Region

#End Region

#End Region

    

#Region "C1 Excel"

    ''' <summary>
    ''' Builds an XLStyle for _book from one FlexGrid CellStyle. Font, word wrap and number format
    ''' are always copied; back color, rotation and alignment are copied only in the cases handled
    ''' below. Results are cached in _styles keyed by the grid style, so a style shared by many
    ''' cells becomes one Excel style. A second call with the same CellStyle returns the object made
    ''' the first time, so later changes to that grid style are not carried over.
    ''' </summary>
    Private Function StyleFromFlex(ByVal style As CellStyle) As XLStyle
        ' A null style yields Nothing before the cache is touched, so cells without a style get no
        ' Excel style.
        If style Is Nothing Then Return Nothing
        If _styles.Contains(style) Then Return DirectCast(_styles(style), XLStyle)

        ' The new style is created against _book, the same workbook whose styles the cache holds.
        Dim newStyle As New XLStyle(_book)
        ' Font
        newStyle.Font = style.Font
        ' Back color
        If style.BackColor.ToArgb() <> SystemColors.Window.ToArgb() Then
            ' The back color is copied only when it differs from the system window color, so grid
            ' cells on the default background are left uncolored in Excel.
            newStyle.BackColor = style.BackColor
        End If
        ' Wrap
        newStyle.WordWrap = style.WordWrap
        ' Format
        newStyle.Format = XLStyle.FormatDotNetToXL(style.Format)
        ' Orientation
        Select Case style.TextDirection
            ' Only Up and Down map to a rotation, Up to 90 and Down to 180; any other text
            ' direction keeps the style's default rotation.
            Case TextDirectionEnum.Up
                newStyle.Rotation = 90
            Case TextDirectionEnum.Down
                newStyle.Rotation = 180
        End Select
        ' Alignment
        Select Case style.TextAlign
            ' Each grid alignment is split into a horizontal and a vertical part; for example,
            ' RightBottom gives Right and Bottom. Grid alignments not listed here leave both parts
            ' at the style default.
            Case TextAlignEnum.CenterCenter
                newStyle.AlignHorz = XLAlignHorzEnum.Center
                newStyle.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.CenterTop
                newStyle.AlignHorz = XLAlignHorzEnum.Center
                newStyle.AlignVert = XLAlignVertEnum.Top
            Case TextAlignEnum.CenterBottom
                newStyle.AlignHorz = XLAlignHorzEnum.Center
                newStyle.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.GeneralCenter
                newStyle.AlignHorz = XLAlignHorzEnum.General
                newStyle.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.GeneralTop
                newStyle.AlignHorz = XLAlignHorzEnum.General
                newStyle.AlignVert = XLAlignVertEnum.Top
            Case TextAlignEnum.GeneralBottom
                newStyle.AlignHorz = XLAlignHorzEnum.General
                newStyle.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.LeftCenter
                newStyle.AlignHorz = XLAlignHorzEnum.Left
                newStyle.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.LeftTop
                newStyle.AlignHorz = XLAlignHorzEnum.Left
                newStyle.AlignVert = XLAlignVertEnum.Top
            Case TextAlignEnum.LeftBottom
                newStyle.AlignHorz = XLAlignHorzEnum.Left
                newStyle.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.RightCenter
                newStyle.AlignHorz = XLAlignHorzEnum.Right
                newStyle.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.RightTop
                newStyle.AlignHorz = XLAlignHorzEnum.Right
                newStyle.AlignVert = XLAlignVertEnum.Top
            Case TextAlignEnum.RightBottom
                newStyle.AlignHorz = XLAlignHorzEnum.Right
                newStyle.AlignVert = XLAlignVertEnum.Bottom
        End Select
        ' The cache entry is added only after every property is set, so any later lookup gets the
        ' finished style.
        _styles.Add(style, newStyle)
        Return newStyle
    End Function

#End Region

#Region "Class Methods"


    ''' <summary>
    ''' Walks the first sheet of _book from row 1 to the last row, skipping row 0. For each row it
    ''' takes the item id from column 2, the quantity from column 7 and the price from column 9.
    ''' GetUPCfromOrderITem turns the item id into a UPC. When a UPC is found, the UPC, quantity and
    ''' price go into the entry fields and cmdAddItem_Click runs, as if the user had typed the line
    ''' and pressed add. Rows without a UPC are passed over.
    ''' </summary>
    Private Sub cmdInsertImport_Click(sender As System.Object, e As System.EventArgs) Handles cmdInsertImport.Click

        Dim cnt As Integer
        Dim newprice As Double
        Dim newqty As Double
        Dim myupc As String = String.Empty
        Dim selmyupc As String
        Dim selmyitemid As String

        For cnt = 1 To _book.Sheets(0).Rows.Count - 1


            ' The cell values are assigned to Double and String by implicit conversion, so these
            ' cells must hold convertible content or the conversion throws out of this handler.
            newqty = _book.Sheets(0)(cnt, 7).Value
            newprice = _book.Sheets(0)(cnt, 9).Value
            selmyitemid = _book.Sheets(0)(cnt, 2).Value
            selmyupc = tallebex.dbConnection.GetUPCfromOrderITem(selmyitemid)
            If selmyupc <> String.Empty Then
                myupc = selmyupc
            Else
                myupc = String.Empty
            End If
            ' GetItemDetails is called before the check below, so it runs for rows with an empty
            ' UPC too.
            Call GetItemDetails(myupc)


            If myupc <> String.Empty Then
                txtItemNumber.Text = myupc

                ' Use the qty and cost shown on the import screen

                txtQty.Text = newqty
                ' "#.00" always gives two decimals: 12.5 becomes 12.50, and 0.5 becomes .50, since
                ' # prints no leading zero. Both cost boxes get the same imported price.
                txtCost1.Text = Format(newprice, "#.00")
                txtCost2.Text = Format(newprice, "#.00")


                ' ########## ADD ITEM CAUSE CREATE SHOW ALL
                cmdAddItem_Click(sender, e)
            End If
        Next
        ' The main tab is shown once, after the last row has been processed.
        C1DockingTabDockMain.Show()
    End Sub

    ''' <summary>
    ''' Starts a new receiving. A fresh id from GetReceivedID becomes receiveid, the id that
    ''' UpdateReceiving and SaveReceivedItem later write under. isEdit is set True, and the main tab
    ''' and waiting form are shown before the background run starts. BackgroundWorker1 must be idle
    ''' here, because RunWorkerAsync throws while a previous run is still busy.
    ''' </summary>
    Private Sub cmdNew_Click(sender As System.Object, e As System.EventArgs) Handles cmdNew.Click

        ' New get new id for the receive item
        Dim nextid As Integer
        nextid = tallebex.dbConnection.GetReceivedID()
        receiveid = nextid

        isEdit = True
        C1DockingTabDockMain.Show()
        mainform.ShowWaitingForm()
        BackgroundWorker1.RunWorkerAsync()
        ' RunWorkerAsync returns at once, so focus moves to the item box while the background run
        ' is still going.
        txtItemNumber.Focus()
    End Sub

    ''' <summary>
    ''' The waiting form opened by cmdNew and cmdedit is closed here only when ReturnToMain is set.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If ReturnToMain Then
            mainform.closeWaitingForm()
        End If
    End Sub

    ''' <summary>
    ''' Opens the receiving selected in C1TrueDBGrid1 for editing. Each field is read from the
    ''' current row through its bookmark and stored in class fields; then the same background run as
    ''' for a new receiving starts. The row's Date, BOLDate and TotalQTY text must be something
    ''' CDate and CDbl can convert, or the conversion throws before isEdit is set.
    ''' </summary>
    Private Sub cmdedit_Click(sender As System.Object, e As System.EventArgs) Handles cmdedit.Click

        Vendor = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "Name").ToString
        ReceiveDate = CDate(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "Date").ToString)
        OrderQty = CDbl(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "TotalQTY").ToString)
        receiveid = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "IDReceived").ToString

        BOL = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "BOL").ToString
        BOLDate = CDate(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "BOLDate").ToString)
        Carrier = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "Carrier").ToString

        isEdit = True
        C1DockingTabDockMain.Show()
        mainform.ShowWaitingForm()
        BackgroundWorker1.RunWorkerAsync()

    End Sub


    ''' <summary>
    ''' Leaves the receiving screen. While the main tab is visible, the user is asked whether to
    ''' save. On yes, vendor and date must be filled; UpdateReceiving writes the header,
    ''' UpdatePOReceived marks the purchase order when PO is set, and Received becomes True.
    ''' Declining the save still leaves the screen. Only a missing vendor or date keeps the user
    ''' here, because that Exit Sub returns before the leave step.
    ''' </summary>
    Private Sub UserControl11_Click(sender As Object, e As System.EventArgs) Handles UserControl11.Click
        Try
            ' The save question is asked only while the main tab is visible; from the other tabs
            ' the screen is left without saving.
            If C1DockingTabDockMain.Visible Then
                If Me.ErrorMsg("Would you like to save all changes?", "Save changes") Then

                    If cmboVendor.Text = String.Empty Or C1DateEdit1.Text = String.Empty Then
                        ' Show error message
                        ShowError("Vendor or Date missing", "Software Error")
                        Exit Sub
                    End If

                    ' Save the data before the GotFocus
                    Dim origqty As Double = Qty
                    ' The saved totals come from the class fields Qty, Price, Cost and Cost2, not
                    ' from the text boxes, so those fields must be up to date when this runs.
                    Dim origprice As Double = Price
                    Dim origcost As Double = Cost
                    Dim orginalcost As Double = Cost2
                    Dim newdate As Date = DateTime.Now

                    ' Updated the vendor text code 12/19/2011
                    Dim cVendor As String
                    ' The vendor value sent is the text of the combo's second column (index 1) for
                    ' the selected entry, not the text shown in the box.
                    cVendor = cmboVendor.Columns(1).Text


                    ' Updated database information 12/13/2012
                    tallebex.dbConnection.UpdateReceiving(receiveid, CDate(C1DateEdit1.Value), txtPO.Text, 0, CStr(origqty), origprice, origcost, orginalcost, My.Settings.RegisterSetup_LastUserID, cVendor, txtBOL.Text.Trim(), txtCarrier.Text.Trim(), txtBolDate.Text)
                    ' The purchase order is marked only after UpdateReceiving has returned without
                    ' an exception; any exception from either call lands in the Catch and the
                    ' screen stays open.
                    If PO Then
                        tallebex.dbConnection.UpdatePOReceived(POInvoiceID)
                    End If

                    Received = True
                End If
            End If
            ' ReturnToMain chooses how the screen is left: either back to the main form's view, or
            ' by closing the owning form and then disposing this control.
            If ReturnToMain Then
                mainform.returntomain()
            Else
                Me.Owner.Close()
                Me.Dispose()
            End If
        Catch ex As Exception
            ' Show error message
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

#Region "Report"
    ''' <summary>
    ''' Delegate with the same shape as showreport1, so that showreport can pass C1Report1 to it
    ''' through Control.Invoke.
    ''' </summary>
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)

    ''' <summary>
    ''' Every error message of this control goes through dialogs.ShowError, shown with the given
    ''' header.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        dialogs.ShowError(ErrorMessage, header)
    End Sub

    ''' <summary>
    ''' Despite its name, this asks a yes/no question. It returns what dialogs.Confirm returns, and
    ''' the callers treat True as yes.
    ''' </summary>
    Private Function ErrorMsg(ByVal msg As String, ByVal header As String) As Boolean
        Return dialogs.Confirm(msg, header)
    End Function

    ''' <summary>
    ''' Loads the Receiving layout and shows the one receiving in the report tab.
    ''' </summary>
    Private Sub showreport(ByVal ItemRecID As String)
        Try
            ' A report that is still rendering is not reloaded; the user is told to retry, and the
            ' preview keeps what it had.
            If Me.C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' The definition named Receiving is loaded from Invoices.xml in a Reports folder under
            ' the user's Documents folder, so the preview depends on that file being present
            ' there.
            Me.C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "Receiving")
            Me.C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' The command timeout is set very high so that the report's query is not cut off
            ' early.
            Me.C1Report1.DataSource.CommandTimeOut = 99999999
            ' The filter limits the report to one receiving: an id of 42 gives the filter
            ' IDReceived=42.
            Me.C1Report1.DataSource.Filter = "IDReceived=" & ItemRecID
            Me.C1DockingTabReport.Show()
            rbtnHandTool.Pressed = True
            mydelegate = AddressOf showreport1
            ' Invoke runs showreport1 on the thread that owns the preview control and waits for
            ' it, so the document is set before this method returns.
            Me.C1PrintPreviewControl1.Invoke(mydelegate, New Object() {Me.C1Report1})
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Nothing happens on an empty grid; otherwise the current row's IDReceived goes to showreport.
    ''' </summary>
    Private Sub cmdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreport.Click
        If C1TrueDBGrid1.RowCount = 0 Then Exit Sub
        showreport(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "IDReceived").ToString)
    End Sub

    ''' <summary>
    ''' Only sets the preview document; rendering is left to the preview control.
    ''' </summary>
    ''' <summary>
    ''' Export pattern of the preview's export buttons: an empty FileName means the dialog was
    ''' cancelled, and a name with no dot gets the extension.
    ''' </summary>
    Private Sub ExportReport(ByVal filter As String, ByVal ext As String, ByVal format As C1.C1Report.FileFormatEnum)
        Dim dialog As New SaveFileDialog
        Dim strSavePath As String = Nothing
        dialog.Filter = filter
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            ' Any dot anywhere in the full path counts. "C:\out\invoice" becomes
            ' "C:\out\invoice.html" for the HTML buttons, while a name that already has a dot is
            ' used exactly as typed.
            If dialog.FileName.Contains(".") Then
                strSavePath = dialog.FileName.ToString
            Else
                strSavePath = dialog.FileName.ToString + ext
            End If
            ' Renders C1Report1, as last loaded by showreport and with its current orientation, in
            ' the requested format.
            C1Report1.RenderToFile(strSavePath, format)
            ' The file is opened only on yes, through Process.Start, with the program the system
            ' associates with its extension.
            If ErrorMsg("Would you like to open the file?", "Open file") Then
                Process.Start(strSavePath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plain, paged and drill-down HTML all save with the .html extension; only the render format
    ''' differs.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtml2.Click
        ExportReport("HTML Files |*.html", ".html", C1.C1Report.FileFormatEnum.HTML)
    End Sub

    Private Sub rbtnExportHtmlPaged_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        ExportReport("HTML Files |*.html", ".html", C1.C1Report.FileFormatEnum.HTMLPaged)
    End Sub

    Private Sub rbtnExportHtmlDrillDown_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        ExportReport("HTML Files |*.html", ".html", C1.C1Report.FileFormatEnum.HTMLDrillDown)
    End Sub

    ''' <summary>
    ''' One handler serves both Excel buttons and writes the older .xls format.
    ''' </summary>
    Private Sub rbtnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportXls.Click, rbtnExportXls2.Click
        ExportReport("Excel Files |*.xls", ".xls", C1.C1Report.FileFormatEnum.Excel)
    End Sub

    Private Sub rbtnExportXlsx_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportXlsx.Click
        ' The OpenXml format is paired with the .xlsx filter and extension.
        ExportReport("Excel Files |*.xlsx", ".xlsx", C1.C1Report.FileFormatEnum.OpenXml)
    End Sub

    Private Sub rbtnExportRtf_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportRtf.Click
        ExportReport("RTF Files |*.rtf", ".rtf", C1.C1Report.FileFormatEnum.RTF)
    End Sub

    Private Sub rbtnExportRtfLabels_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        ' Label RTF uses the same .rtf extension as plain RTF; only the format tells them apart.
        ExportReport("RTF (Labels) File Format |*.rtf", ".rtf", C1.C1Report.FileFormatEnum.RTFLabels)
    End Sub

    Private Sub rbtnExportText_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportText.Click
        ExportReport("Text Files |*.txt", ".txt", C1.C1Report.FileFormatEnum.Text)
    End Sub

    Private Sub rbtnExportToTextSinglePage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        ' Single-page text also saves as .txt; the format, not the extension, separates the two
        ' text exports.
        ExportReport("Single Page Text |*.txt", ".txt", C1.C1Report.FileFormatEnum.TextSinglePage)
    End Sub

    Private Sub rbtnExportTIFF_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportTIFF.Click
        ExportReport("Tag Image File Format |*.tif", ".tif", C1.C1Report.FileFormatEnum.TIFF)
    End Sub

    Private Sub rbtnExportCompressedMetafile_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        ' The compressed metafile output is given a .zip name.
        ExportReport("Compressed Metafile |*.zip", ".zip", C1.C1Report.FileFormatEnum.CompressedMetafile)
    End Sub

    Private Sub ucReceiving_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The suggestion list opens only while an item is typed, and the line editor waits off
        ' screen until a line is double-clicked.
        C1FlexGrid1.Visible = False
        ' Width + 50 is the same parked position that TimerSignInFormClose_Tick sets when it
        ' stops, so opening always starts from there.
        PanelSide.Left = Me.Width + 50
    End Sub

    Private Sub TimerSignInForm_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInForm.Tick
        ' Slides the line editor in from the right, 40 px a tick.
        PanelSide.BringToFront()
        ' BringToFront on every tick keeps the panel above the other controls while it moves.
        ' Target i puts the panel's right edge on the control's right edge. The stop check runs
        ' before the move: with a width of 1000, a panel of 300 and a start at 1050, the panel
        ' steps through 1010, 970 and on to 690, and the next tick snaps it to 700 and stops the
        ' timer.
        Dim i As Integer = Me.Width - PanelSide.Width
        If PanelSide.Left <= i Then
            PanelSide.Left = i
            TimerSignInForm.Stop()
        End If
        If PanelSide.Left > i Then
            PanelSide.Left -= 40
        End If
    End Sub

    ''' <summary>
    ''' Moves the panel back out by 40 px a tick until its left edge reaches the control's width,
    ''' then parks it 50 px beyond and stops. From 700 with a width of 1000, it reaches 1020 after
    ''' eight ticks, and the ninth tick sets 1050.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim i As Integer = Me.Width
        If PanelSide.Left >= i Then
            PanelSide.Left = i + 50
            TimerSignInFormClose.Stop()
        End If
        If PanelSide.Left < i Then
            PanelSide.Left += 40
        End If
    End Sub

    ''' <summary>
    ''' Closing only starts the timer; the panel's fields are left as they are.
    ''' </summary>
    Private Sub cmdSignInBack_Click(sender As System.Object, e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Saves the line opened by a double-click in the grid with its new quantity, price and cost,
    ''' then reloads the lines and totals.
    ''' </summary>
    Private Sub cmsaveAppointment_Click(sender As System.Object, e As System.EventArgs) Handles cmsaveAppointment.Click
        ' The line is saved by delete and re-insert. First the on-hand quantity for UPC1 and the
        ' AvgCost of the selected C1FlexGrid2 row are read. Then the old line (itemidreceived1) is
        ' deleted, and a new line is saved under the same receiveid with the entered qty, price
        ' and cost plus cost21. The reads must come first, because the refill afterwards replaces
        ' the grid rows that AvgCost is taken from.
        Try
            Dim qtyonhand As Double = tallebex.dbConnection.GetOnHandQTY(UPC1)
            ' The current C1FlexGrid2 row must still be the line that was double-clicked, since
            ' AvgCost is read from whichever row is selected now.
            Dim avgcost As Double = C1FlexGrid2(C1FlexGrid2.Row, "AvgCost")
            tallebex.dbConnection.DeleteReceivedItemByItemIDReceived(itemidreceived1)
            tallebex.dbConnection.SaveReceivedItem(receiveid, UPC1, txtQty1.Text.Trim, txtNewPrice1.Text.Trim, txtNewCost1.Text.Trim, cost21, avgcost, qtyonhand)
            ' Refilling the Receving table for receiveid rebuilds the lines shown. GridTotalLoop
            ' then runs on the new rows, and Qty is copied into txtQty11 after it.
            Me.RecevingTableAdapter.Fill(Me.POSDataSet.Receving, receiveid)
            GridTotalLoop()
            txtQty11.Text = Qty
            TimerSignInFormClose.Start()
            txtItemNumber.Focus()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Reached through printreport1 from showreport; the orientation handlers assign Document
    ''' directly instead.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        'Setup Print Center
        C1PrintPreviewControl1.Document = r
    End Sub

    ''' <summary>
    ''' Cancel stops any render in progress before the filter tab is shown. The same background run
    ''' as for new and edit then starts, this time with isEdit False. Two buttons share this
    ''' handler.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(sender As System.Object, e As System.EventArgs) Handles rbtnReturnToSearch.Click, ButtonX1.Click
        C1Report1.Cancel = True
        C1DockingTabFilter.Show()

        isEdit = False
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' The print dialog opens only when no render is in progress.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
        Else
            C1Report1.PrintDialog()
        End If

    End Sub

    ''' <summary>
    ''' Refused while a render is in progress. Otherwise the orientation is set, and the report is
    ''' assigned to the preview again and refreshed so its pages are laid out anew. The landscape
    ''' button is released so only one of the pair shows as pressed.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
        Else
            C1Report1.Layout.Orientation = C1.C1Report.OrientationEnum.Portrait
            C1PrintPreviewControl1.Document = C1Report1
            C1PrintPreviewControl1.Refresh()
            rbtnPageLandscape2.Pressed = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the portrait handler: sets landscape and releases the portrait button.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
        Else
            C1Report1.Layout.Orientation = C1.C1Report.OrientationEnum.Landscape
            C1PrintPreviewControl1.Document = C1Report1
            C1PrintPreviewControl1.Refresh()
            rbtnPagePortrait2.Pressed = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the same print dialog as rbtnPreviewPrint_Click.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub

    ''' <summary>
    ''' The page-layout buttons set a grid of Cols by Rows pages in continuous mode: 1 by 1, 2 by 1,
    ''' 2 by 2, 4 by 2 and 4 by 3, showing 1, 2, 4, 8 or 12 pages at once. Each button releases the
    ''' other four, so they behave as a single choice.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomOnePage.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1

        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Two columns in one row, two pages side by side.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1

        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Two columns by two rows, four pages.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2

        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Four columns by two rows, eight pages.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2

        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Four columns by three rows, twelve pages.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3

        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub

    ''' <summary>
    ''' PageWidth zoom fits the page width to the pane. Every fixed-factor button is released, since
    ''' none of their factors applies now.
    ''' </summary>
    Private Sub rbtnZoomFitToWindow1_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
        rbtnZoom101.Pressed = False
        rbtnZoom251.Pressed = False
        rbtnZoom501.Pressed = False
        rbtnZoom751.Pressed = False
        rbtnZoom1001.Pressed = False
        rbtnZoom1251.Pressed = False
        rbtnZoom1501.Pressed = False
        rbtnZoom2001.Pressed = False
        rbtnZoom5001.Pressed = False
    End Sub

    ''' <summary>
    ''' Each fixed zoom button first sets ZoomFactor and then switches ZoomMode to Custom, so the
    ''' pane uses that factor instead of a fitted mode. Each also releases the other eight factor
    ''' buttons. Here 0.1 shows pages at a tenth of full size.
    ''' </summary>
    Private Sub rbtnZoom101_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 0.25 shows pages at a quarter of full size.
    ''' </summary>
    Private Sub rbtnZoom251_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 0.5 shows pages at half size.
    ''' </summary>
    Private Sub rbtnZoom501_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 0.75 shows pages at three quarters of full size.
    ''' </summary>
    Private Sub rbtnZoom751_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 1 shows pages at full size.
    ''' </summary>
    Private Sub rbtnZoom1001_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 1.25 enlarges pages by a quarter.
    ''' </summary>
    Private Sub rbtnZoom1251_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 1.5 shows pages at one and a half times full size.
    ''' </summary>
    Private Sub rbtnZoom1501_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 2 doubles the page size.
    ''' </summary>
    Private Sub rbtnZoom2001_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' 5 is the largest fixed factor, five times full size.
    ''' </summary>
    Private Sub rbtnZoom5001_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' StartPageIdx is zero-based while rebPageNo shows one-based numbers, so index 0 shows as page
    ''' "1".
    ''' </summary>
    Private Sub rbtnFirstPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"
    End Sub

    ''' <summary>
    ''' With 5 pages, the last page has index 4 and the box shows 5.
    ''' </summary>
    Private Sub rbtnLastPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnLastPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        rebPageNo.Text = CStr(C1PrintPreviewControl1.PreviewPane.Pages.Count)
    End Sub

    Private Sub rbtnPreviousPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx - 1
        ' Subtracting -1 adds one to turn the new index into a page number: from index 3 (page 4)
        ' the pane moves to index 2 and shows 3.
        rebPageNo.Text = CStr(C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1)
    End Sub

    Private Sub rbtnNextPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
        ' From index 3 (page 4) the pane moves to index 4 and shows 5.
        rebPageNo.Text = CStr(C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1)
    End Sub

    Private Sub rbtnPreviewFind_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewFind.Click
        ' Only makes the preview's text search panel visible; the search itself is run from that
        ' panel.
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub

    Private Sub rbtnHandTool_Click(sender As System.Object, e As System.EventArgs) Handles rbtnHandTool.Click
        ' The hand and text-select tools form a pair: choosing one sets the pane's mouse mode and
        ' releases the other button.
        C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.DragScroll
        rbtnTextSelectTool.Pressed = False
    End Sub

    Private Sub rbtnTextSelectTool_Click(sender As System.Object, e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.Text
        rbtnHandTool.Pressed = False
    End Sub

    ''' <summary>
    ''' The PDF exports repeat the ExportReport steps but ask their question through a frmError
    ''' form. Result is preset to True, the form is shown modally, and Result is read after it
    ''' closes. The form is disposed in both branches before Process.Start opens the file.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim dialog As New SaveFileDialog
        Dim strSavePath As String = Nothing

        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()

        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                strSavePath = dialog.FileName.ToString
            Else
                strSavePath = dialog.FileName.ToString + ".pdf"
            End If
            ' Of the three PDF exports, this one uses the plain PDF format.
            C1Report1.RenderToFile(strSavePath, C1.C1Report.FileFormatEnum.PDF)

            Dim msg As New frmError
            msg.Result = True
            msg.message = "Would you like to open the file?"
            msg.Header = "Open file"
            msg.ShowDialog()

            If msg.Result = False Then
                msg.Dispose()
                msg = Nothing
            Else
                msg.Dispose()
                msg = Nothing
                Process.Start(strSavePath)
            End If
        End If


    End Sub

    Private Sub rbtnExportPdf2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim dialog As New SaveFileDialog
        Dim strSavePath As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                strSavePath = dialog.FileName.ToString
            Else
                strSavePath = dialog.FileName.ToString + ".pdf"
            End If
            ' Uses the TextPdf format; otherwise identical to rbtnExportPdf_Click.
            C1Report1.RenderToFile(strSavePath, C1.C1Report.FileFormatEnum.TextPdf)

            Dim msg As New frmError
            msg.Result = True
            msg.message = "Would you like to open the file?"
            msg.Header = "Open file"
            msg.ShowDialog()

            If msg.Result = False Then
                msg.Dispose()
                msg = Nothing
            Else
                msg.Dispose()
                msg = Nothing
                Process.Start(strSavePath)
            End If
        End If
    End Sub

    Private Sub rbtnExportPdfEmbedFonts_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim dialog As New SaveFileDialog
        Dim strSavePath As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                strSavePath = dialog.FileName.ToString
            Else
                strSavePath = dialog.FileName.ToString + ".pdf"
            End If
            ' Uses PDFEmbedFonts; the rest matches the other PDF exports.
            C1Report1.RenderToFile(strSavePath, C1.C1Report.FileFormatEnum.PDFEmbedFonts)

            Dim msg As New frmError
            msg.Result = True
            msg.message = "Would you like to open the file?"
            msg.Header = "Open file"
            msg.ShowDialog()

            If msg.Result = False Then
                msg.Dispose()
                msg = Nothing
            Else
                msg.Dispose()
                msg = Nothing
                Process.Start(strSavePath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Produces the same HTML output as rbtnExportHtml2_Click, but asks through a frmError form
    ''' instead of ErrorMsg.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim dialog As New SaveFileDialog
        Dim strSavePath As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                strSavePath = dialog.FileName.ToString
            Else
                strSavePath = dialog.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(strSavePath, C1.C1Report.FileFormatEnum.HTML)
            Dim msg As New frmError
            msg.Result = True
            msg.message = "Would you like to open the file?"
            msg.Header = "Open file"
            msg.ShowDialog()

            If msg.Result = False Then
                msg.Dispose()
                msg = Nothing
            Else
                msg.Dispose()
                msg = Nothing
                Process.Start(strSavePath)
            End If
        End If
    End Sub


#End Region


#End Region

End Class
