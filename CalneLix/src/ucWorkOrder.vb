' Declares the designer half of a Windows Forms user control: four item text boxes, a binding
' source and a typed WorkOrderItems table adapter, plus public fields that callers fill with
' receive, customer, order and price values. A second group of E-prefixed fields holds the values
' of an item being edited. The constructor runs designer initialization, and Dispose frees the
' component container before the base control.
Imports System.Data.SqlClient
Imports MetroFramework
Imports C1.Win.C1FlexGrid
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports C1.C1Excel
Imports C1.Win.C1Preview
Imports C1.C1Report
Imports C1.Win.C1Command
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucWorkOrder
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these text boxes.
    ''' </summary>
    Friend WithEvents txtPrice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtQty As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtItemNumber As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDescription As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents WorkOrderItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WorkOrderItemsTableAdapter As CalneLix.POSDataSetTableAdapters.WorkOrderItemsTableAdapter

#Region "Global Variables"
    ''' <summary>
    ''' Nothing in this class sets these three host references, so they stay Nothing until outside
    ''' code assigns them.
    ''' </summary>
    Public mainform As MainScreen
    Public mainform1 As CalneLix.tallebex.frmInvoiceClassic
    Public mainform_Touch As CalneLix.tallebex.FrmInvoiceTouch
    Public Usetouch As Boolean = False
    Public ReturntoPOS As Boolean = False
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' mydelegate stays Nothing until an instance is assigned, so invoking it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Dim mydelegate As printreport1
    Public receiveid As String
    Public CustomerID As String
    Public ReceiveDate As Date
    Public OrderQty As Double
    ''' <summary>
    ''' Defaulting to String.Empty means comparisons against empty succeed before any value is set.
    ''' </summary>
    Public OrderID As String = String.Empty
    Public customername As String = String.Empty
    Public PO As String = String.Empty
    Dim bypass As Boolean = False
    Dim ItemCost As Double = 0.0
    Dim itemtaxed As Boolean = False
    Dim DepartmentID As String = String.Empty
    Public Price As Double
    Public Cost As Double
    Public Tax As Double
    ''' <summary>
    ''' Qty is a String, while OrderQty is a Double.
    ''' </summary>
    Public Qty As String
    Dim str As String = String.Empty
#Region "Variables for Edit Item"
    ''' <summary>
    ''' The numeric edit fields start at 0.0, while Eitemidreceived, Ereceiveid and EDepartment
    ''' start as Nothing.
    ''' </summary>
    Public EUPC As String = String.Empty
    Public EDescription As String = String.Empty
    Public EQTY As Double = 0.0
    Public EPrice As Double = 0.0
    Public Eitemidreceived As String
    Public Ereceiveid As String
    Public ECost As Double = 0.0
    Public Etax As Double = 0.0
    Public EDepartment As String
    ''' <summary>
    ''' Being Private, Eitemtaxed can be set only from within this class.
    ''' </summary>
    Private Eitemtaxed As Boolean = False
#End Region
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Managed components are released only when disposing is True, so a finalizer call
            ' skips them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
