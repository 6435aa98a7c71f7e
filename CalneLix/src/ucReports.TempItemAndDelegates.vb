' Clears the all-UPC checkbox whenever the UPC combo text changes, and declares a small item
' record (UPC, quantity, unit price) plus two delegate types for report printing: one with no
' arguments and one taking a C1Report. The dialog launcher handler does nothing.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevComponents.DotNetBar
Imports DevComponents.Schedule.Model
Imports Microsoft.VisualBasic.CompilerServices
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports System.Drawing
Imports System.Media
Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    Private Sub cmboUPC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUPC.TextChanged
        ' Any text change unchecks chkALLUPC, including clearing or programmatically setting the
        ' text.
        chkALLUPC.Checked = False
    End Sub
    Private Sub RibbonGroup10_DialogLauncherClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonGroup10.DialogLauncherClick

    End Sub
#Region "Values"
    Public Class tempItem
        Public UPC As String
        Public Qty As Integer
        Public UnitPrice As Double
    End Class
    Private Delegate Sub printreport()
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)

#End Region

End Class
