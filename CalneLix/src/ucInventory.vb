' Declares the fields behind an inventory screen hosted in a Windows Forms UserControl: ribbon
' commands, a TrueDBGrid and a FlexGrid, radial menu entries, quick-add and quick-price inputs,
' and typed table adapters for sales history, mix and match, stock lookup, quick price change and
' quick item add. Every control field is Friend WithEvents, so any method in this partial class
' can attach to its events through a Handles clause. Because the class is Partial, these
' declarations combine with any other Partial Class ucInventory blocks into one type. It also
' keeps a container for designer components, two public links to hosting forms, and two private
' values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread and raises ProgressChanged and
    ''' RunWorkerCompleted on the thread that called RunWorkerAsync. Controls on this form must not
    ''' be touched from DoWork.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents cmdOptions As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdClose As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents RibbonGroup11 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdAddItem As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdEditItem As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdUpdateGrid As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup112 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdInvSC As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdEditItem1 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup111 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdshowall As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdExportExcel As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup14 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdDisItems As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup141 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdCrv As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup1411 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdEnableFilter As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonPriceChanges As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonMessages As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents RibbonGroup15 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdShortcut As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, and only while Enabled is True. Tick
    ''' handlers may update controls directly.
    ''' </summary>
    Friend WithEvents TimerSignInForm As System.Windows.Forms.Timer
    Friend WithEvents TimerSignInFormClose As System.Windows.Forms.Timer
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RadialEditItem As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialMulitpleEdit As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialDepartment As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialMenuItem6 As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialMenuItem7 As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialMenuItem8 As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialSalesHistory As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialCategory As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialPrice As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialYesterday As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialThisWeek As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialLastWeek As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents RadialThisMonth As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' cmboDeptQA, txtUPCQA and txtDescriptionQA share the QA suffix, grouping them as one set of
    ''' inputs.
    ''' </summary>
    Friend WithEvents cmboDeptQA As C1.Win.C1List.C1Combo
    Friend WithEvents txtUPCQA As System.Windows.Forms.TextBox
    Friend WithEvents txtDescriptionQA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each typed table adapter comes from the POSDataSet designer and fills or updates its
    ''' matching table in that data set.
    ''' </summary>
    Friend WithEvents ProductSalesHistoryTableAdapter As CalneLix.POSDataSetTableAdapters.ProductSalesHistoryTableAdapter
    Friend WithEvents numId As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents txtDescription As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents numPrice As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents txtQty As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents MixandMatchTableAdapter As CalneLix.POSDataSetTableAdapters.MixandMatchTableAdapter
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents StockFinderTableAdapter As CalneLix.POSDataSetTableAdapters.StockFinderTableAdapter
    ''' <summary>
    ''' Binding a grid to this source lets position and edits flow between that grid and the
    ''' QuickPriceCahnge data.
    ''' </summary>
    Friend WithEvents QuickPriceCahngeBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents QuickPriceCahngeTableAdapter As CalneLix.POSDataSetTableAdapters.QuickPriceCahngeTableAdapter
    Friend WithEvents cmdCancelQPC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSaveQPC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QuickItemAddTableAdapter As CalneLix.POSDataSetTableAdapters.QuickItemAddTableAdapter
    Friend WithEvents C1Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents C1Button2 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Owner and mainform are public fields, not properties, so any caller can replace them at any
    ''' time. Both are Nothing until something assigns them.
    ''' </summary>
    Public Owner As Form
    Public mainform As MainScreen

    ''' <summary>
    ''' Dim at class level makes Group a private field. It stays Nothing until it is assigned.
    ''' </summary>
    Dim Group As String

    ''' <summary>
    ''' Private field of type printreport1. It is Nothing until assigned, so any use before
    ''' assignment raises NullReferenceException.
    ''' </summary>
    Dim mydelegate As printreport1

End Class
