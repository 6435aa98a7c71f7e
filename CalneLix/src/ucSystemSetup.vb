' Designer-generated declarations for a Windows Forms user control that gathers system setup
' options. It declares a monitor combo box, several text boxes and many MetroFramework toggles,
' laid out in numbered panels, flow layout panels and a group box. Each control field is declared
' WithEvents, so handlers can attach to it through Handles clauses. The three fields at the end
' hold a cash drawer, the owning main screen and an error message helper, and they are not tied to
' the designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the assembly reach these controls. With WithEvents, a handler that
    ''' uses a Handles clause on one of these fields is re-attached automatically whenever the field
    ''' is reassigned.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel11 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents cmboMonitors As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These toggles are MetroFramework controls rather than standard CheckBox instances, so that
    ''' library must be referenced at build and run time. The chk prefix stays even though they are
    ''' not check boxes.
    ''' </summary>
    Friend WithEvents chkShowTaskbar As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel12 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents chkStrongLogin As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents chklowqty As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents chkUseSwipeatLogin As MetroFramework.Controls.MetroToggle
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents chkKB500 As MetroFramework.Controls.MetroToggle
    Friend WithEvents chkShowOrderType As MetroFramework.Controls.MetroToggle
    Friend WithEvents chkWICPrice As MetroFramework.Controls.MetroToggle
    Friend WithEvents chkOPOSEpson As MetroFramework.Controls.MetroToggle
    Friend WithEvents chkUseSmallLCD As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents chkQuickCash As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents chkAllowUpdates As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents chkMergeInvItem As MetroFramework.Controls.MetroToggle
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents chkTimeClockServer As MetroFramework.Controls.MetroToggle
    Friend WithEvents MetroTabPage12 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents FlowLayoutPanel13 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents chkShowOrderPopup As MetroFramework.Controls.MetroToggle
    Friend WithEvents txtLoginid As System.Windows.Forms.TextBox
    Friend WithEvents chkWeb2Min As MetroFramework.Controls.MetroToggle
    Friend WithEvents txtTransactionKey As System.Windows.Forms.TextBox
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents chkKeepCustScreenAlive As MetroFramework.Controls.MetroToggle

    ''' <summary>
    ''' A class-level Dim is Private. This field is declared without New, so it holds Nothing until
    ''' code assigns a CashDrawer, and any member access before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim objDrawer As CashDrawer
    ''' <summary>
    ''' This field is Public and has no initializer here, so it stays Nothing until the owner sets
    ''' it after creating the control.
    ''' </summary>
    Public mainform As MainScreen
    ''' <summary>
    ''' Unlike the two fields above, this one is created by a field initializer, so each control
    ''' instance has its own ErrorMsg from construction onward.
    ''' </summary>
    Dim dialogs As New ErrorMsg
End Class
