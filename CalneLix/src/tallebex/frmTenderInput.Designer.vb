Namespace tallebex
Partial Class frmTender
    Inherits System.Windows.Forms.Form

    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabTender As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabChange As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelCash As System.Windows.Forms.Panel
    Public WithEvents txtCash As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdCash As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelCredit As System.Windows.Forms.Panel
    Public WithEvents txtCredit As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdCreditCard As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelCheck As System.Windows.Forms.Panel
    Public WithEvents txtCheck As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdCheck As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelDebit As System.Windows.Forms.Panel
    Public WithEvents txtDebit As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdDebit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEBTFood As System.Windows.Forms.Panel
    Public WithEvents txtFoodStamp As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdFoodStamp As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEBTCash As System.Windows.Forms.Panel
    Public WithEvents txtEBTCash As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdEBTCash As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelGiftCard As System.Windows.Forms.Panel
    Public WithEvents txtGiftCard As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdGiftCard As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelHouseAccount As System.Windows.Forms.Panel
    Public WithEvents txtHouseAccount As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cmdHouseAccount As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtFoodStampTotal As System.Windows.Forms.Label
    Friend WithEvents txtTenderedAmount As System.Windows.Forms.Label
    Friend WithEvents txtRemaining As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceTotal As System.Windows.Forms.Label
    Friend WithEvents txtAmount As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btn0 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn00 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd100 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd50 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd20 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdIncreased As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdclose As DevComponents.DotNetBar.ButtonX

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
End Class
End Namespace
