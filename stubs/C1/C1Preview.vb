' Stand-in for ComponentOne Print Preview (C1.Win.C1Preview): a preview control with tool strips over a pane that draws the text pages of a C1Report; only the members the project calls or its designer files set.
Imports System.ComponentModel

Namespace C1.Win.C1Preview

    Public Enum ZoomModeEnum
        Custom
        ActualSize
        PageWidth
        WholePage
        FitToWidthHeight
        [Default]
        None
    End Enum

    Public Enum PageLayoutEnum
        SinglePage
        Continuous
        SideBySide
        Spread
        Grid
        GridLayout
        MultiplePages
        Custom
    End Enum

    Public Enum MouseModeEnum
        Hand
        Pan
        DragScroll
        Scroll
        SelectText
        TextSelect
        TextSelection
        Text
        Selection
    End Enum

    <Flags>
    Public Enum C1PreviewActionFlags
        None = 0
    End Enum

    Public Class ExporterOptions
        Public Sub New()
        End Sub

        Public Sub New(providerName As String, optionsFormType As String, enabled As Boolean, showOptions As Boolean, openAfterExport As Boolean)
        End Sub
    End Class

    Public Class ExportOptions
        Public Property Content As ExporterOptions()
    End Class

    Public Class PageCollection
        Private ReadOnly _pane As C1PreviewPane

        Friend Sub New(pane As C1PreviewPane)
            _pane = pane
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _pane.PageTexts.Count
            End Get
        End Property
    End Class

    ''' <summary>The pane that draws the document's pages, Cols across, from StartPageIdx on.</summary>
    Public Class C1PreviewPane
        Inherits Panel
        Implements ISupportInitialize

        Private _document As Object
        Private _startPage As Integer
        Private _zoom As Double = 1
        Private _cols As Integer = 1
        Friend PageTexts As New List(Of String())

        Friend Event StartPageChanged As EventHandler

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            BackColor = SystemColors.AppWorkspace
            Pages = New PageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As PageCollection
        Public ReadOnly Property ExportOptions As New ExportOptions()
        ''' <summary>
        ''' ZoomMode is only stored in this stub and nothing reads it, so it leaves the zoom
        ''' unchanged, unlike ComponentOne's pane, which sets the zoom to fit the chosen mode.
        ''' </summary>
        Public Property ZoomMode As ZoomModeEnum
        ''' <summary>
        ''' PageLayout and Continuous are only stored here, and pages are laid out by Cols alone,
        ''' whereas the library's pane arranges its pages by these settings.
        ''' </summary>
        Public Property PageLayout As PageLayoutEnum
        Public Property Continuous As Boolean
        Public Property Rows As Integer = 1
        Public Property MouseMode As MouseModeEnum
        Public Property IntegrateExternalTools As Boolean

        ''' <summary>A C1Report: its pages are rendered (if not yet) and shown.</summary>
        Public Property Document As Object
            Get
                Return _document
            End Get
            Set(value As Object)
                _document = value
                Dim report = TryCast(value, Global.C1.C1Report.C1Report)
                ' Only a C1Report gives pages in this stub, so any other document shows none,
                ' while the library's pane also shows its own print documents.
                PageTexts = If(report Is Nothing OrElse DesignMode, New List(Of String()), report.RenderPages())
                _startPage = 0
                ShowPages()
            End Set
        End Property

        Public Property ZoomFactor As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                _zoom = Math.Max(0.05, value)
                ShowPages()
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return _cols
            End Get
            Set(value As Integer)
                _cols = Math.Max(1, value)
                ShowPages()
            End Set
        End Property

        Public Property StartPageIdx As Integer
            Get
                Return _startPage
            End Get
            Set(value As Integer)
                _startPage = Math.Max(0, Math.Min(value, PageTexts.Count - 1))
                ShowPages()
                RaiseEvent StartPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private ReadOnly Property PageSize As Size
            Get
                ' This stub draws every page at a fixed 612 by 842 units times the zoom, whatever
                ' the report's paper, unlike the library, which uses each page's own size.
                Return New Size(CInt(612 * _zoom), CInt(842 * _zoom))
            End Get
        End Property

        Private Sub ShowPages()
            Dim shown = Math.Max(0, PageTexts.Count - _startPage)
            Dim rowsNeeded = (shown + _cols - 1) \ _cols
            AutoScrollMinSize = New Size(_cols * (PageSize.Width + 10) + 10, rowsNeeded * (PageSize.Height + 10) + 10)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For i = _startPage To PageTexts.Count - 1
                Dim n = i - _startPage
                Dim r As New Rectangle(10 + (n Mod _cols) * (PageSize.Width + 10), 10 + (n \ _cols) * (PageSize.Height + 10), PageSize.Width, PageSize.Height)
                g.FillRectangle(Brushes.White, r)
                g.DrawRectangle(Pens.Gray, r)
                Dim state = g.Save()
                g.TranslateTransform(r.Left, r.Top)
                g.ScaleTransform(CSng(_zoom), CSng(_zoom))
                Global.C1.C1Report.C1Report.DrawPage(g, PageTexts(i), New Rectangle(36, 36, 540, 770))
                g.Restore(state)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1PreviewOutlineView
        Inherits TreeView
        Public Property LineColor As Color
    End Class

    Public Class C1PreviewThumbnailView
        Inherits Panel
        Public Property UseImageAsThumbnail As Boolean
    End Class

    Public Class C1PreviewTextSearchPanel
        Inherits Panel
    End Class

    Public Class FileToolBar
        Inherits ToolStrip
        Public ReadOnly Open As New ToolStripButton("Open")
        Public ReadOnly Save As New ToolStripButton("Save")
        Public ReadOnly Print As New ToolStripButton("Print")
        Public ReadOnly PageSetup As New ToolStripButton("Page Setup")
        Public ReadOnly Reflow As New ToolStripButton("Reflow")
        Public Property ToolTipFileOpen As String
        Public Property ToolTipFileSave As String
        Public Property ToolTipPageSetup As String
        Public Property ToolTipReflow As String

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items.AddRange(New ToolStripItem() {Open, Save, Print, PageSetup, Reflow})
        End Sub
    End Class

    Public Class NavigationToolBar
        Inherits ToolStrip
        Public ReadOnly GoFirst As New ToolStripButton("|<")
        Public ReadOnly GoPrev As New ToolStripButton("<")
        Public ReadOnly LblPage As New ToolStripLabel("Page")
        Public ReadOnly PageNo As New ToolStripTextBox() With {.Width = 40}
        Public ReadOnly LblOfPages As New ToolStripLabel("of 0")
        Public ReadOnly GoNext As New ToolStripButton(">")
        Public ReadOnly GoLast As New ToolStripButton(">|")
        Public ReadOnly HistoryPrev As New ToolStripButton("Back")
        Public ReadOnly HistoryNext As New ToolStripButton("Forward")
        Public Property ToolTipPageNo As String

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items.AddRange(New ToolStripItem() {GoFirst, GoPrev, LblPage, PageNo, LblOfPages, GoNext, GoLast, HistoryPrev, HistoryNext})
        End Sub
    End Class

    Public Class PageToolBar
        Inherits ToolStrip
        Public ReadOnly [Single] As New ToolStripButton("Single")
        Public ReadOnly Continuous As New ToolStripButton("Continuous")
        Public ReadOnly Facing As New ToolStripButton("Facing")
        Public ReadOnly FacingContinuous As New ToolStripButton("Facing Continuous")
        Public Property ToolTipViewSinglePage As String
        Public Property ToolTipViewContinuous As String
        Public Property ToolTipViewFacing As String
        Public Property ToolTipViewFacingContinuous As String

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items.AddRange(New ToolStripItem() {[Single], Continuous, Facing, FacingContinuous})
        End Sub
    End Class

    Public Class ZoomToolBar
        Inherits ToolStrip
        Public ReadOnly ZoomOut As New ToolStripButton("-")
        Public ReadOnly ZoomFactor As New ToolStripComboBox() With {.Width = 48}
        Public ReadOnly DropZoomFactor As New ToolStripDropDownButton()
        Public ReadOnly ZoomIn As New ToolStripButton("+")
        Public ReadOnly ZoomTool As New ToolStripDropDownButton("Zoom")
        Public ReadOnly ZoomInTool As New ToolStripMenuItem("Zoom In Tool")
        Public ReadOnly ZoomOutTool As New ToolStripMenuItem("Zoom Out Tool")
        Public Property ToolTipZoomIn As String
        Public Property ToolTipZoomOut As String
        Public Property ToolTipZoomFactor As String
        Public Property ToolTipZoomTool As String
        Public Property ToolTipToolZoomIn As String
        Public Property ToolTipToolZoomOut As String

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items.AddRange(New ToolStripItem() {ZoomOut, ZoomFactor, ZoomIn, ZoomTool})
        End Sub
    End Class

    Public Class TextToolBar
        Inherits ToolStrip
        Public ReadOnly Hand As New ToolStripButton("Hand") With {.CheckOnClick = True}
        Public ReadOnly SelectText As New ToolStripButton("Select") With {.CheckOnClick = True}
        Public ReadOnly Find As New ToolStripButton("Find")
        Public Property ToolTipToolTextSelect As String
        Public Property ToolTipFind As String

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items.AddRange(New ToolStripItem() {Hand, SelectText, Find})
        End Sub
    End Class

    Public Class PreviewToolBars
        Public ReadOnly File As New FileToolBar()
        Public ReadOnly Navigation As New NavigationToolBar()
        Public ReadOnly Page As New PageToolBar()
        Public ReadOnly Zoom As New ZoomToolBar()
        Public ReadOnly Text As New TextToolBar()
    End Class

    ''' <summary>The preview: tool strips on top, the page pane under them; the buttons print, page and zoom.</summary>
    Public Class C1PrintPreviewControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _bars As New FlowLayoutPanel() With {.Dock = DockStyle.Top, .AutoSize = True, .WrapContents = True}
        Private ReadOnly _status As New StatusStrip()

        Public ReadOnly Property ToolBars As New PreviewToolBars()
        Public ReadOnly Property PreviewPane As New C1PreviewPane() With {.Dock = DockStyle.Fill}
        Public ReadOnly Property PreviewOutlineView As New C1PreviewOutlineView()
        Public ReadOnly Property PreviewThumbnailView As New C1PreviewThumbnailView()
        Public ReadOnly Property PreviewTextSearchPanel As New C1PreviewTextSearchPanel() With {.Visible = False}
        ''' <summary>
        ''' This is only stored here and no navigation panel is ever shown, unlike the library,
        ''' where it shows the outline and thumbnails beside the pages.
        ''' </summary>
        Public Property NavigationPanelVisible As Boolean
        Public Property AvailablePreviewActions As C1PreviewActionFlags

        Public Sub New()
            For Each bar As ToolStrip In {ToolBars.File, ToolBars.Navigation, ToolBars.Page, ToolBars.Zoom, ToolBars.Text}
                bar.GripStyle = ToolStripGripStyle.Hidden
                bar.Dock = DockStyle.None
                _bars.Controls.Add(bar)
            Next
            Controls.Add(PreviewPane)
            Controls.Add(PreviewTextSearchPanel)
            Controls.Add(_bars)
            Controls.Add(_status)
            ' Only these buttons act in this stub. Open, Save, Page Setup, Reflow, Continuous,
            ' Facing Continuous, the zoom box and zoom tools, Back, Forward, Hand, Select and Find
            ' do nothing, unlike the library's tool bars, which carry out their commands.
            With ToolBars
                AddHandler .File.Print.Click, Sub(s, e) PrintDocument()
                AddHandler .Navigation.GoFirst.Click, Sub(s, e) PreviewPane.StartPageIdx = 0
                AddHandler .Navigation.GoPrev.Click, Sub(s, e) PreviewPane.StartPageIdx -= 1
                AddHandler .Navigation.GoNext.Click, Sub(s, e) PreviewPane.StartPageIdx += 1
                AddHandler .Navigation.GoLast.Click, Sub(s, e) PreviewPane.StartPageIdx = PreviewPane.Pages.Count - 1
                AddHandler .Navigation.PageNo.KeyDown, Sub(s, e)
                                                           If e.KeyCode = Keys.Enter AndAlso IsNumeric(.Navigation.PageNo.Text) Then PreviewPane.StartPageIdx = CInt(.Navigation.PageNo.Text) - 1
                                                       End Sub
                AddHandler .Zoom.ZoomIn.Click, Sub(s, e) PreviewPane.ZoomFactor *= 1.25
                AddHandler .Zoom.ZoomOut.Click, Sub(s, e) PreviewPane.ZoomFactor /= 1.25
                AddHandler .Page.Single.Click, Sub(s, e) PreviewPane.Cols = 1
                AddHandler .Page.Facing.Click, Sub(s, e) PreviewPane.Cols = 2
            End With
            AddHandler PreviewPane.StartPageChanged, Sub(s, e) ShowPageNumber()
        End Sub

        Public Property Document As Object
            Get
                Return PreviewPane.Document
            End Get
            Set(value As Object)
                PreviewPane.Document = value
                ShowPageNumber()
            End Set
        End Property

        Private Sub ShowPageNumber()
            ToolBars.Navigation.PageNo.Text = If(PreviewPane.Pages.Count = 0, "", CStr(PreviewPane.StartPageIdx + 1))
            ToolBars.Navigation.LblOfPages.Text = "of " & PreviewPane.Pages.Count
        End Sub

        Private Sub PrintDocument()
            Dim report = TryCast(Document, Global.C1.C1Report.C1Report)
            If report IsNot Nothing Then report.PrintDialog()
        End Sub

        Public Property TextSearchPanelVisible As Boolean
            Get
                Return PreviewTextSearchPanel.Visible
            End Get
            Set(value As Boolean)
                PreviewTextSearchPanel.Visible = value
            End Set
        End Property

        Public Property StatusBarVisible As Boolean
            Get
                Return _status.Visible
            End Get
            Set(value As Boolean)
                _status.Visible = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1PrintPreviewDialog
        Inherits Form

        Public ReadOnly Property PrintPreviewControl As New C1PrintPreviewControl() With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(PrintPreviewControl)
            Size = New Size(800, 600)
        End Sub

        Public Property Document As Object
            Get
                Return PrintPreviewControl.Document
            End Get
            Set(value As Object)
                PrintPreviewControl.Document = value
            End Set
        End Property
    End Class
End Namespace
