' Declares ribbon menu items and tabs, input-panel data navigators, commands and a radial menu as
' fields of the inventory user control. Being WithEvents, each can be handled through a Handles
' clause, and assigning a new object to the field moves those handlers to it.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CalneLix.General
Imports C1.C1Report
Imports System.Threading
Imports System.ComponentModel

Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Dim on a class-level field means Private, so these three fields have the same access as
    ''' those below.
    ''' </summary>
    Dim WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Dim WithEvents RibbonListItem1 As C1.Win.C1Ribbon.RibbonListItem
    Dim WithEvents RibbonListItem2 As C1.Win.C1Ribbon.RibbonListItem
    Private WithEvents RibbonProducts As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonDepartments As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonCategory1 As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonCategory As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonMixandMatch As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents navItemMessages As C1.Win.C1InputPanel.InputDataNavigator
    Private WithEvents navPriceGroup As C1.Win.C1InputPanel.InputDataNavigator
    Private WithEvents cmdChangeDepartmentMenu As C1.Win.C1Command.C1Command
    Private WithEvents changePriceGroup As C1.Win.C1Command.C1Command
    Private WithEvents radialMenu1 As DevComponents.DotNetBar.RadialMenu
#End Region

End Class
