' Declares part of a Windows Forms form class: the fields holding its controls and three string
' fields. The controls include MetroFramework labels, a C1 docking tab with two pages, standard
' group box, combo box and panels, DotNetBar buttons and C1 input panel items. The
' DesignerGenerated attribute marks the class as maintained by the Visual Studio designer, so
' control fields are best changed through it.
Imports DevComponents.DotNetBar
Imports MenuDriveAPICall
Imports System.ComponentModel
Imports C1.Win.C1Report
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports FTPClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Net.Mail
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Win.Base
Imports DevExpress.XtraGauges.Win
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports EpsonStatusAPI
Imports DevExpress.XtraCharts
Imports Microsoft.SqlServer.Management.Smo.Agent

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInventoryInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container that designer-generated code uses for components that are not controls on the
    ''' form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class handle these controls' events through Handles
    ''' clauses; removing it breaks any such clause.
    ''' </summary>
    Friend WithEvents lblCaseSKU As MetroFramework.Controls.MetroLabel
    Friend WithEvents lblAltSKU As MetroFramework.Controls.MetroLabel
    Friend WithEvents lblKit As MetroFramework.Controls.MetroLabel
    Friend WithEvents lblSerial As MetroFramework.Controls.MetroLabel
    Friend WithEvents lblLotMatrix As MetroFramework.Controls.MetroLabel
    Friend WithEvents lblInventory As MetroFramework.Controls.MetroLabel
    ''' <summary>
    ''' The two tab pages declared next are typed as docking tab pages.
    ''' </summary>
    Friend WithEvents C1DockingTab2 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents TabKitMain As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents TabKitAddItem As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents grpserial As System.Windows.Forms.GroupBox
    Friend WithEvents cmboSerial As System.Windows.Forms.ComboBox
    Friend WithEvents txtAddKit As C1.Win.C1Input.C1TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents cmdReturnKit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdKitAdd As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents MetroNavigation1 As MetroButtonsMoe.MetroNavigation
    ''' <summary>
    ''' Input labels and combo boxes come in pairs whose numbers are not in sequence, so match them
    ''' by layout, not by name.
    ''' </summary>
    Friend WithEvents InputLabel37 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputComboBox12 As C1.Win.C1InputPanel.InputComboBox
    Friend WithEvents InputLabel38 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputComboBox13 As C1.Win.C1InputPanel.InputComboBox
    Friend WithEvents InputLabel34 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputComboBox10 As C1.Win.C1InputPanel.InputComboBox
    Friend WithEvents InputLabel36 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents InputComboBox11 As C1.Win.C1InputPanel.InputComboBox

    ''' <summary>
    ''' Public, so code outside the class can set or read it directly.
    ''' </summary>
    Public UPC As String

    Public UPCCodefromList As String
    ''' <summary>
    ''' Dim at class level makes this field Private, unlike the two Public fields above.
    ''' </summary>
    Dim upcKit As String
End Class
