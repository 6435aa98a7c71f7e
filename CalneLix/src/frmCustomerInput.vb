' Declares part of a designer-generated customer input form: fields for its buy-down tab controls
' (grids, UPC, amount and description text boxes, a remove button), a binding source and table
' adapter for buy-down data, an error-message helper, an add-new flag and a customer id.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCustomerInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents InputTextBox1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents TabBuyDown As MetroFramework.Controls.MetroTabPage
    Friend WithEvents C1TrueDBGrid3 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAmount_BuyDown As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtUPC_BuyDown As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdRemove_BuyDown As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents BuyDownBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BuyDownTableAdapter As CalneLix.POSDataSetTableAdapters.BuyDownTableAdapter
    Friend WithEvents txtItemDescription_BuyDown As DevComponents.DotNetBar.Controls.TextBoxX

    ''' <summary>
    ''' One ErrorMsg instance is created with each form and kept for the form's lifetime.
    ''' </summary>
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Public, so code outside the form can read or set it; it is False until assigned.
    ''' </summary>
    Public AddNew As Boolean
    ''' <summary>
    ''' Dim at class level makes this private; it stays Nothing until assigned.
    ''' </summary>
    Dim customerid As String
End Class
