Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient

Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Friend WithEvents rbtnPagePortrait2 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnPageLandscape2 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents ribbonSeparator141 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbtnPageSetup2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgZoom As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnZoom As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnZoomFitToWindow As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents ribbonSeparator10 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents rbtnZoom10 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom25 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom50 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom75 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom100 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom125 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom150 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom200 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom500 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomOnePage As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomTwoPages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomMorePages As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnZoomFourPages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomEightPages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoomTwelvePages As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rgNavigation As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents ribbonToolBar3 As C1.Win.C1Ribbon.RibbonToolBar
    Friend WithEvents rbtnFirstPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnPreviousPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rebPageNo As C1.Win.C1Ribbon.RibbonTextBox
    Friend WithEvents rlblPageCount As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents rbtnNextPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnLastPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents ribbonToolBar4 As C1.Win.C1Ribbon.RibbonToolBar
    Friend WithEvents rgPreviewTools As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnHandTool As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnTextSelectTool As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnPreviewFind As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgExport As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnExportPdf As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnExportPdf2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportPdfEmbedFonts As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportHtml As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnExportHtml2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportHtmlPaged As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportHtmlDrillDown As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportXls As C1.Win.C1Ribbon.RibbonSplitButton
    Friend WithEvents rbtnExportXls2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportXlsx As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportRtf As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportText As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rmExportMore As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnExportTIFF As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportRtfLabels As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportToTextSinglePage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportCompressedMetafile As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgClosePreview As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnClosePrintPreview As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' The typed DataSet holds rows in memory. It shows database changes only after a table adapter
    ''' fills it again.
    ''' </summary>
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents RibbonTab5 As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup10 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rgClosePreview1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnCloseFilter As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnSelectFilter As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents lblReportName As System.Windows.Forms.Label
    Friend WithEvents ReportCustomersCityTableAdapter As CalneLix.POSDataSetTableAdapters.ReportCustomersCityTableAdapter
    Friend WithEvents ReportCustomersCityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As CalneLix.POSDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents DepartmentNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentNameTableAdapter As CalneLix.POSDataSetTableAdapters.DepartmentNameTableAdapter
    Friend WithEvents InvoiceReport As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents ServiceDeptLead As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' A Windows Forms Timer ticks on the UI thread, so a Tick handler can update the charts
    ''' directly, but the screen stays unresponsive while the handler runs.
    ''' </summary>
    Friend WithEvents TimerLoadGraphs As System.Windows.Forms.Timer
    Friend WithEvents CategoryTableAdapter As CalneLix.POSDataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Class-level Dim fields are Private. b, SB and RB are shared by every member that assigns
    ''' them, so a value set in one call is still there in the next.
    ''' </summary>
    Dim b As C1.Win.C1Ribbon.RibbonButton
    Dim SB As C1.Win.C1Ribbon.RibbonSplitButton
    Dim RB As C1.Win.C1Ribbon.RibbonTab
    ''' <summary>
    ''' counter is a Public field starting at 0, and any class holding this control can change it.
    ''' </summary>
    Public counter As Integer
    ''' <summary>
    ''' mainform starts as Nothing, so members that use it depend on the owner setting it first.
    ''' </summary>
    Public mainform As MainScreen
    ''' <summary>
    ''' mydelegate starts as Nothing, and invoking it before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim mydelegate As printreport1
    'ReportData Variables
    Dim ReportFilter1 As String

End Class
