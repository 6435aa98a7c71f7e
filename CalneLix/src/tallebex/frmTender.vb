' Declares the designer half of a tender form: WithEvents fields for its navigation-bar print,
' drawer and export commands, a change box, an OK button, a report, a save dialog, two timers, a
' serial pole-display port and a background worker. Public fields hold invoice totals,
' per-payment-type tender amounts, gift-card entries and signature data, while private flags track
' which receipts to print or skip. The constructor builds the controls through
' InitializeComponent, and Dispose releases the components container. All state sits in instance
' fields, so each form instance carries its own invoice and tender values.
Namespace tallebex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind these items' events, and Friend exposes them to any
    ''' code in the assembly.
    ''' </summary>
    Friend WithEvents cmdPrintLast As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdprintreceipt13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdPackingList As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdKitchen1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdSlip As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdKitchen3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdCheckEndorse As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdPrintCheck As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdShippingLabel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents cmdDrawer As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdPDF As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents CmdExcel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdWord As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents txtChange As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C1Report1 As C1.C1Report.C1Report
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TimerOPOS As System.Windows.Forms.Timer
    Friend WithEvents PoleDisplay As System.IO.Ports.SerialPort
    Friend WithEvents lblOrder As System.Windows.Forms.TextBox
    Friend WithEvents panelopos As System.Windows.Forms.Panel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TimerDelayReceipt As System.Windows.Forms.Timer

    ''' <summary>
    ''' These three totals have no initializer and so start at 0.
    ''' </summary>
    Public dTotalDiscount As Double
    Public dTotal As Double
    Public dTaxResale As Double
    Dim str As String = ""

#Region "INVOICE Vvariables"
    Public InvoiceNumber As String = ""
    ''' <summary>
    ''' With Option Strict Off, the string "0.00" converts to Double 0 during initialization, so
    ''' these fields start at zero just like the numeric literals below.
    ''' </summary>
    Public InvoiceSubTotal As Double = "0.00"
    Public InvoiceTax As Double = "0.00"
    Public InvoiceTotal As Double = "0.00"
    Public InvoiceCRVQTY As Double = "0.00"
    Public InvoiceItemQTY As Double = "0.00"
    Public InvoiceDiscount As Double = "0.00"
    Public InvoiceTaxRate1 As Double = "0.00"
    Public InvoiceTaxRate2 As Double = "0.00"
    Public InvoiceTaxRate3 As Double = "0.00"
    Public InvoiceTaxRate4 As Double = "0.00"
    Public InvoiceSalesRep As String = ""
    Public InvoiceReturned As Integer = 0
    Public InvoiceReturnedAmount As Double = 0.0
    Public InvoiceReturnedAmountTax As Double = 0.0
    Public InvoicePoints As Double = 0
    Public InvoiceCustomerID As Integer = 0
    ''' <summary>
    ''' The integer 0 converts to the string "0", so this customer number starts as "0" rather than
    ''' empty.
    ''' </summary>
    Public InvoiceCustomerNumber As String = 0
    Public InvoicePO As String = ""
    Public ResetAfterTender As Boolean = False
    Public InvoiceDailyNumber As String = ""
    Public InvoiceSearchInvoice As String = ""
    Public InvoiceRecalledInvoiceDate As String
    ''' <summary>
    ''' Declared as String, so the Boolean initializer is stored as the text "False", and
    ''' comparisons against it are string comparisons.
    ''' </summary>
    Public OverrideKitchen As String = False
    Public InvoicesOrderStatus As String = "0"
    Public InvoiceComments As String = ""
    Public InvoiceCreditLimit As Double = 0.0
    Public InvoiceCustBalance As Double = 0.0
#End Region

    ''' <summary>
    ''' Both form references stay Nothing until assigned from outside the class.
    ''' </summary>
    Public FormClassic As frmInvoiceClassic
    Public formTouch As FrmInvoiceTouch

    Public UsingTouch As Boolean = False
    Public Dother As Boolean = True

    Public FoodStampAmoutWithTax As Double = 0
    Public FoodStampTaxes As Double = 0
    Public FoodStampTaxesAlreadyExempted As Boolean = False

    Public CashBack As Double = 0
    Public Tender_Cash As Double = 0.0
    Public Tender_Credit As Double = 0.0
    Public Tender_Debit As Double = 0.0
    Public Tender_EBTFood As Double = 0.0
    Public Tender_EBTCash As Double = 0.0
    Public Tender_GiftCard As Double = 0.0
    Public Tender_Check As Double = 0.0
    Public Tender_HouseAccount As Double = 0.0

    Public WicTenderedAmount As Double = 0.0
    Public GetSignatureCredit As Boolean = False

    Public QuickCash As Boolean = False
    Public VerifyInvoiceTotal As Double = "0.00"

    Public GiftCardTotal As Double = 0
    ''' <summary>
    ''' The list is created with each instance, so adding an amount needs no null check.
    ''' </summary>
    Public DTGiftCard As List(Of Double) = New List(Of Double)

    Public FutureTime As DateTime
    Private invoice_id As String

    Public PassDenomination As Boolean = False
    Public PassedDenomAmount As Double = 0.0

    Public cancelcheck As Boolean = False

    Public sigimage As Image

    ''' <summary>
    ''' Starts as Nothing, so any reader must test for Nothing before using the array.
    ''' </summary>
    Public sigArray() As Byte = Nothing

    ' Drawer Skipping
    Dim Skipped As Boolean = False

    ''' <summary>
    ''' This first set of skip flags starts False.
    ''' </summary>
    Dim CashSkipped As Boolean = False
    Dim PackingListSkipped As Boolean = False
    Dim Kictchen1Skipped As Boolean = False
    Dim Kictchen2Skipped As Boolean = False
    Dim Kictchen3Skipped As Boolean = False

    ''' <summary>
    ''' This second set starts True, the opposite of its counterparts above.
    ''' </summary>
    Dim CashSkipped2 As Boolean = True
    Dim PackingListSkipped2 As Boolean = True
    Dim Kictchen1Skipped2 As Boolean = True
    Dim Kictchen2Skipped2 As Boolean = True
    Dim Kictchen3Skipped2 As Boolean = True

    ''' <summary>
    ''' With no As clause, this field is typed Object and holds a boxed False, so any use of it is
    ''' late-bound.
    ''' </summary>
    Public OPOS_Print_Override = False

    ''' <summary>
    ''' Every print flag starts False, so no receipt is marked for printing until code sets one.
    ''' </summary>
    Dim Print_CashReceipt As Boolean = False
    Dim Print_CashReceipt2 As Boolean = False
    Dim Print_PackingReceipt As Boolean = False
    Dim Print_Kitchen1Receipt As Boolean = False
    Dim Print_Kitchen2Receipt As Boolean = False
    Dim Print_Kitchen3Receipt As Boolean = False
    Dim Print_DrinksReceipt As Boolean = False
    Dim Print_CreditSlip As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates and configures the controls, and each control field stays
    ''' Nothing until that call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form dispose run even if releasing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization and managed components are
            ' left alone; components is Nothing when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
