' Declares a WinForms user control that holds ribbon buttons named for export formats, a date
' range combo box with two date pickers, radial menu items for preset periods, history search and
' receipt print buttons, a report shown in a print preview, a save dialog and a wildcard text box.
' Public fields let a host form pass in references to itself, a customer ID and a history-only
' flag. Private fields keep layout values and a selected row index.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucCustomers
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent creates the designer components, so the WithEvents fields stay Nothing
    ''' until this constructor has run it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True), not during
        ' finalization, and only if the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the control's own resources are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents rbtnExportText As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rmExportMore As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents rbtnExportTIFF As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportRtfLabels As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportToTextSinglePage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rbtnExportCompressedMetafile As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rgClosePreview As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents rbtnClosePrintPreview As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup4 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonLabel1 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents RibbonGroup3 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmborangedates As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents C1DateEdit1 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents C1DateEdit2 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents RibbonButton1 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton3 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton4 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton5 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton6 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton7 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonButton8 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RadialYesterday As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialThisweek As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialLastweek As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialThisMonth As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialMenuLastMonth As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialThisYear As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialLastYear As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents cmdCustHistSearch As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup5 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdPrintReceipt As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1Report1 As C1.C1Report.C1Report
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PrintPreviewControl1 As C1.Win.C1Preview.C1PrintPreviewControl
    Friend WithEvents rbtnReturnToSearch As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RibbonGroup21 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents txtWildCard As C1.Win.C1Ribbon.RibbonTextBox
    Friend WithEvents MetroNavigation1 As MetroButtonsMoe.MetroNavigation

    ''' <summary>
    ''' Public so the creating form can set these host references; they stay Nothing until assigned.
    ''' </summary>
    Public mainform As MainScreen
    Public mainform1 As CalneLix.tallebex.frmInvoiceClassic
    ''' <summary>
    ''' Public flag defaulting to False, kept separate from the private History flag below.
    ''' </summary>
    Public IsHistoryOnly As Boolean = False
    Public CustomerID As String
    Dim dialogs As New ErrorMsg
    Private History As Boolean = False
    ''' <summary>
    ''' Row height and record selector width are Integer, while font size is Single; _colWidths is
    ''' an untyped ArrayList, so its items need a cast when read.
    ''' </summary>
    Private _rowHeight, _recSelWidth As Integer
    Private _fontSize As Single
    Private _colWidths As ArrayList = New ArrayList
    ''' <summary>
    ''' Starts at -1, which is below any valid zero-based row index.
    ''' </summary>
    Private rowIndex As Integer = -1
    ''' <summary>
    ''' Holds a printreport1 delegate and stays Nothing until it is assigned.
    ''' </summary>
    Private mydelegate As printreport1
End Class
