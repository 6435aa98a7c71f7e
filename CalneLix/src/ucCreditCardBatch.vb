' Declares the fields of a partial user control that joins two TrueDBGrid grids, a C1Report and a
' print preview control with ribbon groups for zoom, page navigation, preview tools, export and
' closing the preview. Each control field is WithEvents, so Handles clauses elsewhere in the
' partial class follow whichever instance the field currently holds. The constructor runs
' InitializeComponent before anything else, and Dispose releases the designer container before the
' base control.
Imports PointOfService
Imports EmailHelp
Imports C1.C1Report
Imports System.Drawing.Printing
Imports C1.Win.C1Preview
Imports System.Data.SqlServerCe
Imports C1.Win.C1Ribbon
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucCreditCardBatch
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Toggle buttons, so each one keeps a pressed state rather than firing a single action.
    ''' </summary>
    Friend WithEvents rbtnZoom1501 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom2001 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rbtnZoom5001 As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents rgNavigation As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents ribbonToolBar3 As C1.Win.C1Ribbon.RibbonToolBar
    Friend WithEvents rbtnFirstPage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnPreviousPage As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Text box and label sit side by side in the navigation toolbar, between the previous and next
    ''' page buttons.
    ''' </summary>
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
    ''' <summary>
    ''' Split buttons pair a default action with a drop-down list of variants, such as the second
    ''' PDF button and the embedded-fonts option beneath it.
    ''' </summary>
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
    ''' <summary>
    ''' Holds the less common export formats so they stay out of the main export group.
    ''' </summary>
    Friend WithEvents rmExportMore As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnExportTIFF As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportRtfLabels As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportToTextSinglePage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportCompressedMetafile As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgClosePreview As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnReturnToSearch As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1DockingTabReport As C1.Win.C1Command.C1DockingTabPage
    ''' <summary>
    ''' Two separate grid fields; they are independent instances, and assigning one does not change
    ''' the other.
    ''' </summary>
    Friend WithEvents GridCredit As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PrintPreviewControl1 As C1.Win.C1Preview.C1PrintPreviewControl
    Friend WithEvents C1Report1 As C1.C1Report.C1Report
    Friend WithEvents RibbonGroup5 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdPrintReceipt As C1.Win.C1Ribbon.RibbonButton

    ''' <summary>
    ''' Public and assignable from outside, so it stays Nothing until a caller sets it.
    ''' </summary>
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg

    ''' <summary>
    ''' Typed by the delegate type printreport1 and left Nothing here until assigned.
    ''' </summary>
    Private mydelegate As printreport1

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container exists only if the designer added components, so the Nothing check avoids
        ' a NullReferenceException when disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs even when disposing is False, so the base control always gets its own cleanup pass.
        MyBase.Dispose(disposing)
    End Sub

End Class
