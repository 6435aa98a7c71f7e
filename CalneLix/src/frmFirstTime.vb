' Declares the controls and data components of a Windows Forms form that is generated by the
' designer. A binding source and a table adapter are tied to the ReceiptSetup table of the typed
' POSDataSet. There is also a template combo box, a background worker, and a grid of
' MetroFramework toggles that pair short prefixes with tender names. Every control field is
' declared WithEvents, so event handlers can attach to it through Handles clauses. The form also
' holds one ErrorMsg instance in a field.
Imports System.Data.OleDb
Imports MetroFramework
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports MetroFramework.Forms
Imports DualScreen
Imports Microsoft.PointOfService
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmFirstTime
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReceiptSetupBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter type comes from the table-adapter namespace of the typed dataset, so its schema
    ''' follows the dataset's ReceiptSetup table.
    ''' </summary>
    Friend WithEvents ReceiptSetupTableAdapter As CalneLix.POSDataSetTableAdapters.ReceiptSetupTableAdapter
    Friend WithEvents txtTemplate As MetroFramework.Controls.MetroComboBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each toggle name joins a prefix (UT, OD, PR or AO) with a tender. The sets are uneven: AO
    ''' exists only for FOODSTAMP, DEBIT, CHECK and CASH, and EBTCASH has only UT. Code that loops
    ''' over tenders must not assume all four prefixes exist.
    ''' </summary>
    Friend WithEvents UTHOUSEACCOUNT As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODHOUSEACCOUNT As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRHOUSEACCOUNT As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTGIFTCARD As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODGIFTCARD As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRGIFTCARD As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTEBTCASH As MetroFramework.Controls.MetroToggle
    ''' <summary>
    ''' CheckBox2 and CheckBox3 are MetroToggle controls despite their names.
    ''' </summary>
    Friend WithEvents CheckBox2 As MetroFramework.Controls.MetroToggle
    Friend WithEvents CheckBox3 As MetroFramework.Controls.MetroToggle
    Friend WithEvents AOFOODSTAMP As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTFOODSTAMP As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODFOODSTAMP As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRFOODSTAMP As MetroFramework.Controls.MetroToggle
    Friend WithEvents AODEBIT As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTDEBIT As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODDEBIT As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRDebit As MetroFramework.Controls.MetroToggle
    Friend WithEvents AOCHECK As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTCHECK As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODCHECK As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRCHECK As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTCREDIT As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODCREDIT As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRCredit As MetroFramework.Controls.MetroToggle
    Friend WithEvents AOCASH As MetroFramework.Controls.MetroToggle
    Friend WithEvents UTCASH As MetroFramework.Controls.MetroToggle
    Friend WithEvents ODCASH As MetroFramework.Controls.MetroToggle
    Friend WithEvents PRCash As MetroFramework.Controls.MetroToggle
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

    ''' <summary>
    ''' Created by a field initializer, so each form instance gets its own ErrorMsg when it is
    ''' constructed.
    ''' </summary>
    Private dialogs As New ErrorMsg

End Class
