' Holds the fields, constructor and disposal for a user control whose text boxes (printed price,
' price, quantity price, pack size, description and UPC) sit beside labels. The constructor must
' build the child controls before anything else uses them, and Dispose releases the component
' container before the base control.
Imports DevComponents
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports DevComponents.DotNetBar.Controls
Imports C1.Win.C1Ribbon

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucShelfLabels
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Public so the owning screen can set it; this code never assigns it, so it stays Nothing
    ''' until a caller does.
    ''' </summary>
    Public mainform As CalneLix.MainScreen
    Dim dialogs As New ErrorMsg
    Dim str As String = ""
    Private mydelegate As printreport1

    ''' <summary>
    ''' InitializeComponent creates the child controls, so the control fields below are Nothing
    ''' until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base class dispose even if disposing the container throws.
        Try
            ' components can be Nothing when no container-owned components were created, so it is
            ' checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this control's events, and assigning a new control
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents txtPrintedPrice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtqtyprice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPackSize As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtUPC As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
