' Declares the designer-generated fields of a billing user control: a payments grid with its
' binding source and table adapter, a payment comment text box, and ribbon groups and buttons. The
' WithEvents fields let members elsewhere in the partial class handle these controls' events
' through Handles clauses.
#Region "Imports Namespaces"
Imports System.Data.SqlClient
Imports C1.Win.C1Command
Imports C1.C1Report
Imports System.ComponentModel
Imports Microsoft.ApplicationBlocks.Data
Imports DevExpress.XtraEditors
Imports System.Threading
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Editors
Imports C1.Win.C1Preview
Imports DevExpress.XtraGrid.Views.Grid
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBilling
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents txtPaymentComment As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents C1TrueDBGridPayments As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents BillingPaymentsTableAdapter As CalneLix.POSDataSetTableAdapters.BillingPaymentsTableAdapter
    Friend WithEvents BillingPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RibbonGroup1212 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdHistoryPayments As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup52 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdPrintReceipt1 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RadialMenuItemPaymentHistory As DevComponents.DotNetBar.RadialMenuItem
    Friend WithEvents cmdsearchShowall As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup71 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdReturnTodash As C1.Win.C1Ribbon.RibbonButton

    ''' <summary>
    ''' Public so whatever creates this control can hand it the MainScreen; it stays Nothing until
    ''' assigned.
    ''' </summary>
    Public mainform As MainScreen

#Region "Declare Variables"

    ''' <summary>
    ''' Dim at class level makes this private, and it holds Nothing until assigned.
    ''' </summary>
    Dim RT As C1.Win.C1Ribbon.RibbonTab
#End Region

#Region "PrintClass To Call"
    ''' <summary>
    ''' Stays Nothing until assigned, so calling it before then throws a NullReferenceException.
    ''' </summary>
    Dim mydelegate As printreport1


#End Region

End Class
