Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Themes
Imports C1.Win.C1InputPanel
Imports C1.Win.C1Input
Imports C1.Win.C1Report
Imports System.Threading
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Microsoft.PointOfService
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Namespace tallebex
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FlexSplit4 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents S1 As System.Windows.Forms.Panel
    Friend WithEvents Switch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents S2 As System.Windows.Forms.Panel
    Friend WithEvents Switch2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents S3 As System.Windows.Forms.Panel
    Friend WithEvents Switch3 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents S4 As System.Windows.Forms.Panel
    Friend WithEvents Switch4 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents cmdCompleteSplit As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdSplitStartOver As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdSplit As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdSplitPrintTickets As MetroFramework.Controls.MetroButton
    Friend WithEvents C1DockingTabOnlineOrder As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents UserControl13 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdWaitOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdProcessOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TimerOnlineOrder As System.Windows.Forms.Timer
    Friend WithEvents TimerDisplayOrder As System.Windows.Forms.Timer
    Friend WithEvents TileOnlineOrder As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem

    '******************Variables for menu drive integration
    Private RequestURL As String
    Private ConfirmOrderURL As String
    Dim objApiCall As MenuDriveAPICall.CallAPI
    Dim ResponseXML As String
    Dim XE As System.Xml.Linq.XElement
    '************************************

    Public mainform As MainScreen

    Dim z As UserControl
    Private xy As ErrorMsg
    Public invoice_id As Integer
    Public invoice_item As InvoiceItem
    ''' <summary>
    ''' Hashtable stores keys and values as Object, so every read needs a cast. Looking up a missing
    ''' key returns Nothing instead of throwing, so check for Nothing before using a value.
    ''' </summary>
    Public tagItems As Hashtable
    ''' <summary>
    ''' ArrayList items come back as Object and need a cast on every read.
    ''' </summary>
    Public tagItemsList As ArrayList

    Public dTotalDiscount As Double
    Public Resale As String

    Public strSwipe As String
    Public ExpirationDate As String
    ''' <summary>
    ''' A Date field holds Date.MinValue until it is set, so an unassigned recalled date compares as
    ''' earlier than every real date.
    ''' </summary>
    Public recalledinvoiceDate As Date

    ''' <summary>
    ''' This flag starts as False until it is set.
    ''' </summary>
    Public ResetAfterTender As Boolean

    Public InvoiceOrderStatus As String
    Public InvoiceComments As String

    Public logoutok As String

    Public giftcardamount As Double

    Public RecalledHouseAccountAmount As Double
    Public RecalledInvoiceTotal As Double
    Public RecalledInvoiceQty As Double

    Public CustomerAge As String

    Public TableName As String
    ''' <summary>
    ''' FutureTime also holds DateTime.MinValue until set, so it compares as earlier than any real
    ''' time.
    ''' </summary>
    Public FutureTime As DateTime

    Public CustomerPriceLevel As String

    ''' <summary>
    ''' PosPrinter follows the POS for .NET device life cycle. Call Open, then Claim, then set
    ''' DeviceEnabled to True before printing, and reverse that order on shutdown. The printer is an
    ''' exclusive-use device, so no other application can claim it while this form holds it.
    ''' </summary>
    Public m_Printer As PosPrinter
    Public m_strStep As String
    Public m_btnStateByCover As Boolean
    Public m_btnStateByPaper As Boolean
    Public m_bConverSensor As Boolean

    ''' <summary>
    ''' Each field in this block pairs with the field above that has no 2 suffix, so the second
    ''' printer keeps its state apart from the first. A field added to one set needs its partner in
    ''' the other.
    ''' </summary>
    Public m_Printer2 As PosPrinter
    Public m_strStep2 As String
    Public m_btnStateByCover2 As Boolean
    Public m_btnStateByPaper2 As Boolean
    Public m_bConverSensor2 As Boolean


    ''' <summary>
    ''' None of the List or Hashtable fields in this block is created here. Each stays Nothing until
    ''' it is assigned, and calling Add or Count before then throws NullReferenceException.
    ''' </summary>
    Dim ListSub_Main As List(Of String)
    Dim subMenu_First As String
    Dim subMenu_Last As String
    ''' <summary>
    ''' This starts at 0 until a submenu position is assigned.
    ''' </summary>
    Dim subMenu_LastInteger As Integer
    Dim submenu2button As Boolean
    Dim arrReferenceIds As List(Of Object)
    Dim arrTemps As List(Of Object)
    Dim qtyHash As Hashtable
    Dim mtroHi As DevComponents.DotNetBar.Metro.MetroTilePanel
    ''' <summary>
    ''' A Boolean field starts as False, so nothing counts as running until code sets this flag.
    ''' </summary>
    Dim ProcessRunning As Boolean
    Dim RecalledisTrue As Boolean

    Public skipcancelinvoice As Boolean

    ''' <summary>
    ''' These counts start at 0 until assigned. Integer division by one of them with the \ or Mod
    ''' operator throws DivideByZeroException, while / returns Infinity or NaN.
    ''' </summary>
    Public MenuRows As Integer
    Public MenuCols As Integer
    Public PageRows As Integer
    Public PageCols As Integer
    ''' <summary>
    ''' These lists are also Nothing until created, so each must be assigned with New before any
    ''' tile panel or group is added to it.
    ''' </summary>
    Private panelList As List(Of Panel)
    Private mtroPanel As List(Of DevComponents.DotNetBar.Metro.MetroTilePanel)
    Private mtroGroup1 As List(Of DevComponents.DotNetBar.ItemContainer)
    Private SelectedPageNum As String

    'declare Sub menu variables **
    Private mtroPanel_Sub As List(Of DevComponents.DotNetBar.Metro.MetroTilePanel)
    Private mtroGroup1_Sub As List(Of DevComponents.DotNetBar.ItemContainer)
    Dim mtroSub As DevComponents.DotNetBar.Metro.MetroTilePanel
    Private GuestCategory As String


    ' Variable Avery Scale
    Private posExplorer As PosExplorer
    ''' <summary>
    ''' CashDrawer needs the same Open, Claim and enable sequence as the printers before OpenDrawer
    ''' can be called.
    ''' </summary>
    Public myCashDrawer As Microsoft.PointOfService.CashDrawer
    Private explorer As PosExplorer
    Dim GotScaleWeight As Boolean
    Dim GotScaleWeightUPCNumber As String
    Dim pWeightDataAvery As Double
    Public scaleqty As Double
    Public TareQty As Double

    Public skipalll As Boolean
    Public ItemNote As Boolean

    Dim MainRow As C1.Win.C1FlexGrid.Row
    ''' <summary>
    ''' InvList is also Nothing until assigned, and MainRow stays Nothing until a grid row is stored
    ''' in it.
    ''' </summary>
    Dim InvList As List(Of Integer)

    Private OnlineOrderID As String

End Class
End Namespace
