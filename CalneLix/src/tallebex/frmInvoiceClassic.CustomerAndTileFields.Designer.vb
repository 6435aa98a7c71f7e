Namespace tallebex
Partial Class frmInvoiceClassic
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    Friend WithEvents cmdCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdRemove As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdMenu As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdTender As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtItemNumber As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSearchInvoice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents SlidePanel1 As DevComponents.DotNetBar.Controls.SlidePanel
    Public WithEvents lblStateLicense As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblTobaccoLicense As System.Windows.Forms.Label
    Public WithEvents lblCreditLimit As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents lblStateShip As System.Windows.Forms.Label
    Public WithEvents lblCompanyName1 As System.Windows.Forms.Label
    Public WithEvents lblZipCodeShip As System.Windows.Forms.Label
    Public WithEvents lblStreetShip As System.Windows.Forms.Label
    Public WithEvents lblCityShip As System.Windows.Forms.Label
    Public WithEvents lblCompanyName As System.Windows.Forms.Label
    Public WithEvents lblCityBill As System.Windows.Forms.Label
    Public WithEvents lblStateBill As System.Windows.Forms.Label
    Public WithEvents lblStreetBill As System.Windows.Forms.Label
    Public WithEvents lblLevel As System.Windows.Forms.Label
    Public WithEvents lblZipCodeBill As System.Windows.Forms.Label
    Public WithEvents cmboSalesRep As System.Windows.Forms.ComboBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents lblCustomerBalance As System.Windows.Forms.Label
    Public WithEvents lblNote As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblCustomerID As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents cmdSlide As System.Windows.Forms.PictureBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPO As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.Label
    Friend WithEvents PanelCash As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmd5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd20 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmd50 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdIncreased As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdCash As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents cmdNoSale As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdPrintLastInv As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdTimeClock As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup3 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents cmdShiftReport As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdCloseDay As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup4 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents cmdInitDevice As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdOPOS As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdReturnToMenu As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdElectronicJournal As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdFinancials As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdWorkOrder As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdBalance As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdLogOut As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdCustHistory As System.Windows.Forms.PictureBox
    Public WithEvents StyleManagerAmbient1 As DevComponents.DotNetBar.StyleManagerAmbient

End Class
End Namespace
