' Declares the data and state side of a purchase-order user control: a report component, two
' timers, binding sources with table adapters over a typed dataset, and public fields for the
' current order, vendor, item and receive values. The constructor builds the controls, and Dispose
' releases the component container before the base control.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPurchaseOrder
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents C1Report1 As C1.C1Report.C1Report
    Friend WithEvents TimerSignInFormClose As System.Windows.Forms.Timer
    Friend WithEvents TimerSignInForm As System.Windows.Forms.Timer
    Friend WithEvents POMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents POMainTableAdapter As CalneLix.POSDataSetTableAdapters.POMainTableAdapter
    Friend WithEvents PurchaseOrderDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseOrderDetailsTableAdapter As CalneLix.POSDataSetTableAdapters.PurchaseOrderDetailsTableAdapter
    Friend WithEvents chkPrintPrice As MetroFramework.Controls.MetroToggle

#Region "Variable Declaration"
    Public mainform As MainScreen
    Public receiveid As String
    Public VendorID As String
    Public ReceiveDate As Date
    Public OrderQty As Double
    ''' <summary>
    ''' Empty-string defaults let these values be compared or concatenated before anything assigns
    ''' them.
    ''' </summary>
    Public OrderID As String = String.Empty
    Public VendorName As String = String.Empty
    Public PO As String = String.Empty
    Public Price As Double
    Public Cost As Double
    Public Tax As Double
    Public Qty As String

    Private bypass As Boolean = False

    Private ItemCost As Double = 0.0
    Private AvgCost As Double = 0.0
    Private itemtaxed As Boolean = False
    Private DepartmentID As String = String.Empty
    Private ItemPrice As Double = 0.0

    Public EUPC As String = String.Empty
    Public EDescription As String = String.Empty
    Public EQTY As Double = 0.0
    Public EPrice As Double = 0.0
    ''' <summary>
    ''' Unlike the neighbouring fields, these two have no initializer, so they stay Nothing until
    ''' something sets them.
    ''' </summary>
    Public Eitemidreceived As String
    Public Ereceiveid As String
    Public ECost As Double = 0.0
    Public Etax As Double = 0.0
    Dim dialogs As New ErrorMsg
    Private mydelegate As printreport1
#End Region

    ''' <summary>
    ''' InitializeComponent runs first so every WithEvents field is assigned before callers use the
    ''' control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is Nothing when no component was registered, so this check avoids a
            ' null dereference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base disposal still runs if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
