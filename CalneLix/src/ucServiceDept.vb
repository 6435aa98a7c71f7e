' Declares the controls and state for a Windows Forms user control. It holds ribbon commands,
' entry boxes for customer and device details, several history grids, and typed table adapters
' with binding sources for service invoices and customers. It also declares timers, a background
' worker and Dymo label objects. Controls are declared WithEvents, so event handlers in other
' parts of this partial class can attach through Handles clauses, and assigning a new instance to
' a field moves those handlers onto it. The public fields at the end let other code read or set
' customer and ticket state directly, without validation.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This field has no initializer, so it stays Nothing until something assigns a container to
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents RibbonTab5 As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup41 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdSearchCust1 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup2214 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdPrint14 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonTab8 As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup7 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdNewServiceTicketMain1 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtModel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtMake As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPass2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPass1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents C1DockingTabPage9 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents PanelSide As System.Windows.Forms.Panel
    Friend WithEvents C1DockingTab4 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabSlideSearch As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents C1DockingTabSlideLead As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The two timers are separate WithEvents fields, so each Tick event goes only to the handlers
    ''' bound to that field.
    ''' </summary>
    Friend WithEvents TimerSignInForm As System.Windows.Forms.Timer
    Friend WithEvents TimerSignInFormClose As System.Windows.Forms.Timer
    Friend WithEvents txtAddFirstName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents C1DockingTabSlideNewCustomer As C1.Win.C1Command.C1DockingTabPage
    ''' <summary>
    ''' The phone and zip boxes use the masked type while the other entry fields are plain TextBoxX,
    ''' so code reading them must handle each type's text format.
    ''' </summary>
    Friend WithEvents txtADDPhone As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents cmdSignInBack As MetroButtonsMoe.UserControl1
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtSerivceNotes As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSerial As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtCustName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtCustID As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtAddCompanyName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtAddAddress As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtAddCity As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtAddZip As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtAddLastName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtAddState As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GridHistory As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The binding source and the table adapter are declared side by side, but these declarations
    ''' do not link them; any link must be set where they are configured.
    ''' </summary>
    Friend WithEvents ServiceDeptInvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiceDeptInvoicesTableAdapter As CalneLix.POSDataSetTableAdapters.ServiceDeptInvoicesTableAdapter
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1TrueDBGrid8 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents RibbonGroup22171 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdcompleteticket As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1TrueDBGrid9 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents C1TrueDBGrid10 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
    ''' <summary>
    ''' DoWork handlers of a BackgroundWorker run on a thread-pool thread, so they must not touch
    ''' the controls above directly.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents txtCustPhone As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents txtWildCard As DevComponents.DotNetBar.Controls.TextBoxX

    ''' <summary>
    ''' Because of New, each control instance builds its own ErrorMsg when it is constructed, and
    ''' class-level Dim makes the field Private.
    ''' </summary>
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Any caller holding a reference can overwrite these public fields at any time, and nothing is
    ''' notified when they change.
    ''' </summary>
    Public ServiceID As String
    ''' <summary>
    ''' This flag starts as False for every new instance.
    ''' </summary>
    Dim _SearchCustClosedTicket As Boolean
    ''' <summary>
    ''' Both Dymo objects are Nothing until some caller assigns them.
    ''' </summary>
    Public DymoAddIn As Dymo.DymoAddIn
    Public DymoLabels As Dymo.DymoLabels
    ''' <summary>
    ''' This field starts at 0, so a zero value can mean either "not yet set" or a real invoice
    ''' number of zero.
    ''' </summary>
    Public InvoiceNumber As Integer
    Public Lead As String
    ''' <summary>
    ''' This field stays Nothing until a caller sets it, so using it earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Public MainForm As MainScreen
    Public custid As String
    Public custname As String
    Public custphone As String

End Class
