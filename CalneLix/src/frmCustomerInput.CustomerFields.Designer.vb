Partial Class frmCustomerInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents C1InputPanel1 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents CustomersTableAdapter As CalneLix.POSDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource


#Region "Tabpanel 1"

    Friend WithEvents hdrCustomers As C1.Win.C1InputPanel.InputGroupHeader
    Friend WithEvents lblCustomerID As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numCustomerID As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblCustomerNumber As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCustomerNumber As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCompanyName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCompanyName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblFirstName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtFirstName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblMiddleName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtMiddleName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblLastName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtLastName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblContact As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents lblPhone As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents lblWorkphone As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents lblFax As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCONTACT As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblEmail As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtEmail As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCreditLimit As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numCreditLimit As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblCreditCardNumber As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCreditCardNumber As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblExpirationDate As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpExpirationDate As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblCardType As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCardType As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCardNo As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCardNo As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents dtpExpirationDateTwo As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblFirstNameOnCard As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtFirstNameOnCard As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblLastNameOnCard As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtLastNameOnCard As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblStreetNumber As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStreetNumber As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblZipCodeOnCard As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtZipCodeOnCard As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCVVTwo As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCVVTwo As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblPriceLevel As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents lblLastStatementDate As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpLastStatementDate As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblLastStatementBalance As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numLastStatementBalance As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblCustomerBalance As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numCustomerBalance As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblNote As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtNote As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents chkTaxable As C1.Win.C1InputPanel.InputCheckBox
    Friend WithEvents lblStreetBill As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStreetBill As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblZipCodeBill As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtZipCodeBill As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCityBill As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCityBill As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblStateBill As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStateBill As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCountyBill As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCountyBill As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCountryBill As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCountryBill As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblNameShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtNameShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblStreetShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStreetShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblZipCodeShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtZipCodeShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCityShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCityShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblStateShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStateShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCountyShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCountyShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCountryShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCountryShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblAttentionShip As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtAttentionShip As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblStateLicense As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStateLicense As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblTobaccoLicense As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtTobaccoLicense As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblBalance As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numBalance As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblLastPaymentAmount As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents numLastPaymentAmount As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblLastPaymentDate As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents dtpLastPaymentDate As C1.Win.C1InputPanel.InputDatePicker
    Friend WithEvents lblShip As C1.Win.C1InputPanel.InputLabel

#End Region

End Class
