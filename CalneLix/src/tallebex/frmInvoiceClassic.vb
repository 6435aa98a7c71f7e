' Declares the controls, device objects and state fields of an invoice form built on
' DevComponents' MetroAppForm, for point-of-sale work: OPOS scanner and scale objects, a
' PosPrinter and PosExplorer from Microsoft.PointOfService, invoice totals, touch-button text
' buffers and WIC tender values. Fields marked WithEvents hold designer controls, and the many
' Public fields let other classes read and change the form's state directly. The only declared
' call is a user32 import of GetLastInputInfo, which reports when the last keyboard or mouse input
' happened.
#Region " Interfaces "
Imports C1.Win.C1Command
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1List
Imports C1.Win.C1Input
Imports DevComponents.DotNetBar
Imports System.Runtime.InteropServices
Imports Microsoft.PointOfService
Imports System.Data.SqlClient
Imports System.Threading
Imports EpsonStatusAPI
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Text
Imports MetroFramework
#End Region

Namespace tallebex
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Public Class frmInvoiceClassic
        Inherits DevComponents.DotNetBar.Metro.MetroAppForm

        'Required by the Form Designer
        Private components As System.ComponentModel.IContainer

        ''' <summary>
        ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
        ''' field moves those handlers to the new instance.
        ''' </summary>
        Friend WithEvents cmdTouch_14 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_18 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_21 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_17 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_16 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_15 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_22 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_23 As System.Windows.Forms.Button
        Friend WithEvents cmdTouch_24 As System.Windows.Forms.Button
        Friend WithEvents txtScreenKeyboard As DevComponents.DotNetBar.Controls.TextBoxX
        Friend WithEvents panelopos As DevExpress.XtraWaitForm.ProgressPanel
        Friend WithEvents chkEnableBuyDown As System.Windows.Forms.CheckBox
        Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
        Friend WithEvents txtQuantity As DevComponents.DotNetBar.Controls.TextBoxX
        ''' <summary>
        ''' cmdPlus and cmdMinus are Panels, not Buttons, so they have no PerformClick and cannot
        ''' serve as AcceptButton; input reaches them only through Panel events such as Click.
        ''' </summary>
        Friend WithEvents cmdPlus As System.Windows.Forms.Panel
        Friend WithEvents cmdMinus As System.Windows.Forms.Panel
        Friend WithEvents Panel3 As System.Windows.Forms.Panel
        Friend WithEvents Panel8 As System.Windows.Forms.Panel
        Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem

        Public invoice_id As Int32
        Public invoice_item As InvoiceItem
        ''' <summary>
        ''' Hashtable and ArrayList are untyped, so every entry comes back as Object and must be
        ''' converted where it is read.
        ''' </summary>
        Public tagItems As Hashtable
        Public tagItemsList As ArrayList
        Public dTotalDiscount As Double
        Public Resale As String
        Public strSwipe As String
        Public ExpirationDate As String
        ''' <summary>
        ''' As a DateTime structure this is never Nothing; until assigned it holds
        ''' DateTime.MinValue.
        ''' </summary>
        Public recalledinvoiceDate As DateTime
        Public logoutok As String
        Public ResetAfterTender As Boolean
        Public KeyboardManualPrice As Boolean
        Public CustomerAge As String

        ''' <summary>
        ''' The OPOS scanner and scale objects are Private, so only this class can open, claim or
        ''' release them.
        ''' </summary>
        Private scanner As OposScanner_CCO.OPOSScannerClass
        Private posScale As OposScale_CCO.OPOSScale

        Private scannedItem As String
        Private QuickCash As Boolean

        Public LastUPCCode As String
        Public RecalledHouseAccountAmount As Double

        Public RecalledInvoiceTotal As Double
        Public RecalledInvoiceQty As Double
        Public CustomerPriceLevel As String

        ''' <summary>
        ''' PosPrinter is the Microsoft.PointOfService printer type; the m_btnState and
        ''' m_bConverSensor flags below start False until set.
        ''' </summary>
        Public m_Printer As PosPrinter
        Public m_strStep As String
        '   Straight Through status
        Public m_btnStateByCover As Boolean
        Public m_btnStateByPaper As Boolean
        Public m_bConverSensor As Boolean
        Public mainform As MainScreen

        ''' <summary>
        ''' A class-level Dim is Private in Visual Basic, so openPanel and dialogs are visible only
        ''' inside this class.
        ''' </summary>
        Dim openPanel As System.Windows.Forms.UserControl
        Dim dialogs As ErrorMsg


        Public bDataReceived As Boolean


        Public scaleqty As Double
        Private ScannerIsoff As Boolean
        Private ReturnCC As Boolean
        Private firstrow As Integer
        Private lastrow As Integer
        Public ResetDualScreen As Boolean

        ''' <summary>
        ''' These lists start as Nothing; using one before it is created with New throws a
        ''' NullReferenceException. Their Object items need casting on use.
        ''' </summary>
        Private arrReferenceIds As List(Of Object)
        Private arrTemps As List(Of Object)
        Private qtyHash As Hashtable

        ''' <summary>
        ''' Visual Basic names are case-insensitive, so a new member such as invoice_total would
        ''' clash with Invoice_total.
        ''' </summary>
        Private Invoice_total As Double
        Private Invoice_Tax As Double
        Private invoice_SubTotal As Double

        ''' <summary>
        ''' A Size structure, so it reads as 0 by 0 until a value is stored.
        ''' </summary>
        Private moOrigGridSize As System.Drawing.Size

        ''' <summary>
        ''' Twenty public builders, numbered 1 to 20. Each is Nothing until constructed, so Append
        ''' or ToString on an unset one throws.
        ''' </summary>
        Public Btn_cmdTouch_1 As StringBuilder
        Public Btn_cmdTouch_2 As StringBuilder
        Public Btn_cmdTouch_3 As StringBuilder
        Public Btn_cmdTouch_4 As StringBuilder
        Public Btn_cmdTouch_5 As StringBuilder
        Public Btn_cmdTouch_6 As StringBuilder
        Public Btn_cmdTouch_7 As StringBuilder
        Public Btn_cmdTouch_8 As StringBuilder
        Public Btn_cmdTouch_9 As StringBuilder
        Public Btn_cmdTouch_10 As StringBuilder
        Public Btn_cmdTouch_11 As StringBuilder
        Public Btn_cmdTouch_12 As StringBuilder
        Public Btn_cmdTouch_13 As StringBuilder
        Public Btn_cmdTouch_14 As StringBuilder
        Public Btn_cmdTouch_15 As StringBuilder
        Public Btn_cmdTouch_16 As StringBuilder
        Public Btn_cmdTouch_17 As StringBuilder
        Public Btn_cmdTouch_18 As StringBuilder
        Public Btn_cmdTouch_19 As StringBuilder
        Public Btn_cmdTouch_20 As StringBuilder
        Public sb1 As StringBuilder


        ''' <summary>
        ''' Twenty-four private builders, numbered 1 to 24, kept apart from the twenty public
        ''' Btn_cmdTouch builders.
        ''' </summary>
        Private Btn_cmdToshiba_1 As StringBuilder
        Private Btn_cmdToshiba_2 As StringBuilder
        Private Btn_cmdToshiba_3 As StringBuilder
        Private Btn_cmdToshiba_4 As StringBuilder
        Private Btn_cmdToshiba_5 As StringBuilder
        Private Btn_cmdToshiba_6 As StringBuilder
        Private Btn_cmdToshiba_7 As StringBuilder
        Private Btn_cmdToshiba_8 As StringBuilder
        Private Btn_cmdToshiba_9 As StringBuilder
        Private Btn_cmdToshiba_10 As StringBuilder
        Private Btn_cmdToshiba_11 As StringBuilder
        Private Btn_cmdToshiba_12 As StringBuilder
        Private Btn_cmdToshiba_13 As StringBuilder
        Private Btn_cmdToshiba_14 As StringBuilder
        Private Btn_cmdToshiba_15 As StringBuilder
        Private Btn_cmdToshiba_16 As StringBuilder
        Private Btn_cmdToshiba_17 As StringBuilder
        Private Btn_cmdToshiba_18 As StringBuilder
        Private Btn_cmdToshiba_19 As StringBuilder
        Private Btn_cmdToshiba_20 As StringBuilder
        Private Btn_cmdToshiba_21 As StringBuilder
        Private Btn_cmdToshiba_22 As StringBuilder
        Private Btn_cmdToshiba_23 As StringBuilder
        Private Btn_cmdToshiba_24 As StringBuilder

        Public skipcancelinvoice As Boolean
        Private UseMerge As Boolean
        Private MergePLU As String
        Private MergeQTY As Double
        Private MergePrice As Double
        Public skipalll As Boolean
        Public keepshopping As Boolean
        Public giftcardamount As Double

        Dim str As String

        ''' <summary>
        ''' Integer fields start at 0 until assigned, so row and column counts read as zero before
        ''' setup.
        ''' </summary>
        Public MenuRows As Integer
        Public MenuCols As Integer
        Public PageRows As Integer
        Public PageCols As Integer
        Private panelList As List(Of System.Windows.Forms.Panel)
        Private SelectedPageNum As String
        'WIC Mode Stuff
        Public WicMaxAmount As Double
        Public AlowWicOT As Boolean
        Public cancelwic As Boolean
        Public WicSerial As String
        Public WicComplete As Boolean
        Public WICTendredAmount As Double
        Public EditGridMode As Boolean
        Public dockIndex As Integer
        Private IdleTime As String
        ''' <summary>
        ''' PosExplorer from Microsoft.PointOfService lists the POS devices installed on the machine
        ''' and creates device objects from them.
        ''' </summary>
        Private posExplorer As PosExplorer
        Dim GotScaleWeight As Boolean
        Dim GotScaleWeightUPCNumber As String
        Dim pWeightDataAvery As Double
        Dim displayString As String
        ''' <summary>
        ''' SolidBrush holds a GDI+ resource and implements IDisposable, so replacing _bdrBrush
        ''' should be paired with disposing the old brush.
        ''' </summary>
        Private _m As System.Drawing.Printing.Margins
        Private _bdrBrush As System.Drawing.SolidBrush
        Private _bdrOutside As Integer
        Private _bdrInside As Integer

        ''' <summary>
        ''' GetLastInputInfo fills LASTINPUTINFO with the tick count of the last input event and
        ''' returns False on failure. The structure's cbSize must be set to its own size before the
        ''' call.
        ''' </summary>
        <DllImport("user32.dll", EntryPoint:="GetLastInputInfo")> _
        Private Shared Function GetLastInputInfo(ByRef plii As LASTINPUTINFO) As Boolean
        End Function
    End Class
End Namespace
