' Holds the state of a reports user control: the constructor builds the designer controls, and the
' fields start with set values when an instance is made. These values are empty filter and report
' strings, four database connections, six chart series and Boolean flags that start False.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Imports DevComponents.Editors
Imports System.Windows.Forms


Partial Public Class ucReports

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Every filter field starts empty. FilterDateFrom and FilterDateTo are kept as strings, not
    ''' dates.
    ''' </summary>
    Public FilterInvoiceDate As String = ""
    Public FilterCustomerCity As String = ""
    Public FilterCustomerCounty As String = ""
    Public FilterCompanyName As String = ""
    Public FilterDept As String = ""
    Public FilterCat As String = ""
    Public FilterUPC As String = ""
    Public FilterUser As String = ""
    Public FilterInvoiceDateTime As String = ""
    Public FilterInvoiceDateTimeOnly As String = ""
    Public FilterUserID As String = ""
    ''' <summary>
    ''' This field is declared as a String but given the Boolean False, so with implicit conversion
    ''' it starts as the text "False".
    ''' </summary>
    Public CancelReport As String = False
    Public FilterDateFrom As String = ""
    Public FilterDateTo As String = ""

    Public ReportInvoiceDate As String = ""
    Public ReportCustomerCity As String = ""
    Public ReportCustomerCounty As String = ""
    Public ReportCompanyName As String = ""
    Public ReportDept As String = ""
    Public ReportCat As String = ""
    Public ReportUPC As String = ""
    Public ReportUser As String = ""

    Private FilterOpen As Boolean = False

    ''' <summary>
    ''' Each connection is created with no connection string, so it cannot be opened until one is
    ''' assigned.
    ''' </summary>
    Public CN As New SqlClient.SqlConnection
    Public CN1 As New SqlClient.SqlConnection
    Public CN2 As New SqlClient.SqlConnection
    Public CN3 As New SqlClient.SqlConnection

    Public LoadGraphs As Boolean = False

    ''' <summary>
    ''' Each series gets its legend name and chart type when it is built. The two line series pair
    ''' this week with last week, and the two pies pair the current month with last month.
    ''' </summary>
    Private series1 As New DevExpress.XtraCharts.Series("Series 1", DevExpress.XtraCharts.ViewType.Doughnut)
    Private series2 As New DevExpress.XtraCharts.Series("Series 2", DevExpress.XtraCharts.ViewType.Bar)
    Private series3 As New DevExpress.XtraCharts.Series("This Week", DevExpress.XtraCharts.ViewType.Line)
    Private series4 As New DevExpress.XtraCharts.Series("Last Week", DevExpress.XtraCharts.ViewType.Line)
    Private series5 As New DevExpress.XtraCharts.Series("Current Month", DevExpress.XtraCharts.ViewType.Pie)
    Private series6 As New DevExpress.XtraCharts.Series("Last Month", DevExpress.XtraCharts.ViewType.Pie)
    Private RunCharts1 As Boolean = False
    Private RunCharts2 As Boolean = False
    Private RunCharts3 As Boolean = False

    Private PreviewClosed As Boolean = False

End Class
