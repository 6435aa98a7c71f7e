' Declares the designer half of a receiving user control: its grid, print-preview, button,
' text-box, timer and data-adapter fields, plus the public and private state for one receiving
' entry. The constructor builds the child controls through InitializeComponent, and Dispose
' releases the designer's component container before the base control. The public fields hold
' header values such as vendor, dates, BOL and carrier, and the cost, price and quantity figures,
' so other code can set or read them on an instance.
Imports DevExpress.XtraGrid.Columns
Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Report
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.Security.Permissions
Imports System.Security.AccessControl
Imports DevComponents.DotNetBar
Imports System.Net.Security
Imports LogicNP
Imports MetroFramework
Imports System.Windows
Imports System.Threading.Thread
Imports MetroFramework.Forms
Imports Microsoft.PointOfService
Imports DevExpress.XtraNavBar
Imports System.Data.Sql
Imports System.Management
Imports System.Data.SqlServerCe
Imports System.Xml.Serialization


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucReceiving
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose call; components stays
            ' Nothing when the designer added no container-owned components, so the null check
            ' avoids an exception.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent runs after the base constructor, so the WithEvents control fields below
    ''' are filled before any of their event handlers can fire.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Friend WithEvents cmdSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdImport As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtTotalCost2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtTotalCost1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtTotalPrice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtQty11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PrintPreviewControl1 As C1.Win.C1Preview.C1PrintPreviewControl
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents PanelSide As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtDescription1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdSignInBack As MetroButtonsMoe.UserControl1
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TimerSignInForm As System.Windows.Forms.Timer
    Friend WithEvents TimerSignInFormClose As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtQty1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtNewCost1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtNewPrice1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtBolDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtCarrier As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents C1FlexGrid2 As C1.Win.C1FlexGrid.C1FlexGrid
    ''' <summary>
    ''' Two separate binding-source and table-adapter pairs exist, one named Receving and one named
    ''' Receiving; each uses its own typed adapter from POSDataSetTableAdapters.
    ''' </summary>
    Friend WithEvents RecevingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecevingTableAdapter As CalneLix.POSDataSetTableAdapters.RecevingTableAdapter
    Friend WithEvents ReceivingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReceivingTableAdapter As CalneLix.POSDataSetTableAdapters.ReceivingTableAdapter
    Friend WithEvents cmsaveAppointment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label24 As System.Windows.Forms.Label

    ''' <summary>
    ''' None of these header fields is initialized here, so the strings start as Nothing and both
    ''' Date fields start as Date.MinValue until something assigns them.
    ''' </summary>
    Public receiveid As String
    Public Vendor As String
    Public ReceiveDate As Date
    Public OrderQty As Double
    Public mainform As MainScreen
    Public BOL As String
    Public BOLDate As Date
    Public Carrier As String
    Public Owner As System.Windows.Forms.Form
    ''' <summary>
    ''' ReturnToMain defaults to True, while PO and Received default to False.
    ''' </summary>
    Public ReturnToMain As Boolean = True
    ''' <summary>
    ''' A new ErrorMsg instance is created for each control when it is constructed.
    ''' </summary>
    Dim dialogs As New ErrorMsg
    Dim bypass As Boolean = False
    Dim CaseSku As Boolean = False
    ''' <summary>
    ''' OldQty and NewQty are Integers, while OrderQty is a Double and Qty is a String, so any
    ''' arithmetic that mixes them needs a conversion.
    ''' </summary>
    Dim OldQty As Integer
    Dim NewQty As Integer
    Dim CurrentCost As Double
    Dim NewCost As Double
    Public PO As Boolean = False
    Public Received As Boolean = False
    Public POInvoiceID As String
    Dim isEdit As Boolean = False
    Public Price As Double
    Public Cost As Double
    Public Cost2 As Double
    Public Qty As String
    ''' <summary>
    ''' These three strings start as String.Empty instead of Nothing, so string operations on them
    ''' do not raise a null reference before they are assigned.
    ''' </summary>
    Dim str As String = String.Empty
    Dim str2 As String = String.Empty
    Dim str3 As String = String.Empty
    ''' <summary>
    ''' The Hashtable is never created here and stays Nothing until it is assigned.
    ''' </summary>
    Private _styles As Hashtable
    ''' <summary>
    ''' The printreport1 delegate also stays Nothing until something assigns it.
    ''' </summary>
    Private mydelegate As printreport1
    Dim UPC1 As String = String.Empty
    Dim itemidreceived1 As String
    ''' <summary>
    ''' The explicit 0 is the same value a Double field would have by default.
    ''' </summary>
    Dim cost21 As Double = 0
End Class
