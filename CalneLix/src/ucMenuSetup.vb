' Declares the controls and shared state of a user control for setting up menus. The controls
' include grids, plain panels, Metro tile panels with their item containers, buttons and a tile
' colour combo box. The state covers menu and page row and column counts, copy-and-paste button
' ids, colours and the selected page. The constructor builds the layout through
' InitializeComponent, and Dispose releases the component container before the base control.
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.Xml.XPath
Imports C1.C1Excel
Imports System.Threading
Imports DevComponents.DotNetBar.Metro

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucMenuSetup
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ClearButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MetroTilePanel1 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents cmboTileColor As System.Windows.Forms.ComboBox
    Friend WithEvents MetroTilePanel2 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents btnSample As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents pagePasteDetails As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Public so the creating code can hand in the owning screen; it stays Nothing until that
    ''' assignment is made.
    ''' </summary>
    Public mainform As MainScreen
    Public MenuRows As Integer
    Public MenuCols As Integer
    Public PageRows As Integer
    Public PageCols As Integer
    ''' <summary>
    ''' These three button-id fields start at -1 and, as instance fields, keep their values between
    ''' event handlers, so a copy and a later paste and its target can be tracked across separate
    ''' user actions.
    ''' </summary>
    Dim tempCopiedButtonId As Integer = -1
    Dim CopiedButtonId As Integer = -1
    Dim ButtonIdToPasterOn As Integer = -1

    Dim panelList As New List(Of Panel)

    Dim SelectedPageNum As String = "0"
    Dim PageButtonRightClick As Boolean = False
    Dim PageButtonEditId As String = String.Empty
    Public subid As String
    Public ButtonID As Integer
    Dim ImagePath As String


    Private BackgroundColor As Color
    Private ForeGroundColor As Color
    Public UPCNumber As String = ""
    Public ItemDescription As String = ""
    Public ButtonType As String = "TouchScreen"

    Public PageButtonEdit As Boolean = False
    Dim img As Image
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Created with the instance, like the other list fields, so they are empty rather than Nothing
    ''' when code first adds to them.
    ''' </summary>
    Dim mtroPanel As New List(Of MetroTilePanel)
    Dim mtroGroup1 As New List(Of ItemContainer)
    Private FirstPage As String

    Public SubMenu1 As Integer
    Public SubMenu2 As Integer
    Public SubMenu3 As Integer
    Public SubMenu4 As Integer

    Private PagebtnID As Integer = 0

    Dim cb1 As MetroTileItem

    Dim mtroPanel_Sub As New List(Of MetroTilePanel)
    Dim mtroGroup1_Sub As New List(Of ItemContainer)

    Dim PageBtnCopiedID As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even when releasing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; the Nothing check covers a control whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
