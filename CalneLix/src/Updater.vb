' Declares the controls and form-level state of the Updater window, a Windows Forms form built
' from MetroFramework, ComponentOne and DevExpress controls laid out across several docking tab
' pages. Each tracked component has a pair of string fields: one for the installed version and one
' for the offered version. Both start empty, so any comparison made before they are filled sees no
' version on either side. Paths are resolved once, when the form is constructed, from the
' application folder and the user's documents folder. Dispose releases the component container and
' then always hands off to the base form.
Imports System.Xml
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft.ApplicationBlocks.Data.SqlHelper
Imports System.Data.SqlClient
Imports System.Management
Imports System.Runtime.CompilerServices
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32
Imports System.Threading
Imports MenuDriveAPICall
Imports System.Net.Mail

Imports System.Xml.Serialization
Imports System.Security

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Updater
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees MyBase.Dispose runs even if disposing the container throws, so the
        ' base form still releases its own resources.
        Try
            ' The container is touched only when disposing is True, meaning explicit disposal
            ' rather than finalization, where other managed objects may already be collected. A
            ' form that never assigns components leaves it as Nothing and skips this step.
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
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new instance to a
    ''' field moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents cmdCancelRegistration As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdRegisterUpdates As MetroFramework.Controls.MetroButton
    Friend WithEvents txtUserPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents checkUpdates As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtComputerDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tabDownloads As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTab3 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdCancelDownloads As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdDownloads As MetroFramework.Controls.MetroButton
    Friend WithEvents txtUserPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents chkDraleVik As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chksql As System.Windows.Forms.CheckBox
    Friend WithEvents chkDevexpress As System.Windows.Forms.CheckBox
    Friend WithEvents chkref As System.Windows.Forms.CheckBox
    Friend WithEvents chkC1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkreports As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents C1DockingTabPage3 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents HyperLinkEdit6 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents HyperLinkEdit5 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents HyperLinkEdit4 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents HyperLinkEdit3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HyperLinkEdit2 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HyperLinkEdit1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cmdWebService As MetroFramework.Controls.MetroButton
    Friend WithEvents tabWebService As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents cmdCanceWeb As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdGetSerial As MetroFramework.Controls.MetroButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cmboEdition As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtUserPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRegisterSoftware As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabRegisterSoftware As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton

    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' A new provider is created for each form instance, so nothing set on it is shared between two
    ''' Updater windows.
    ''' </summary>
    Dim TripleDes As New TripleDESCryptoServiceProvider
    ''' <summary>
    ''' Public and Nothing until assigned, so any reader must check for Nothing before parsing it as
    ''' XML.
    ''' </summary>
    Public XML_UpdatesXML As String = Nothing
    ''' <summary>
    ''' Starts False, so upgrades stay disallowed until some code sets it.
    ''' </summary>
    Dim AllowUpgades As Boolean = False
    Public ReadOnly xmlUrl As String = "http://updates.example/updates8.xml"
    ''' <summary>
    ''' Parent of the application's own directory with a trailing backslash, so file names can be
    ''' appended directly. For example, an application running from C:\App\bin gives C:\App\.
    ''' </summary>
    Public ReadOnly FilePath As String = IO.Directory.GetParent(My.Application.Info.DirectoryPath).FullName & "\"
    ''' <summary>
    ''' Built by plain concatenation under the user's Documents folder; nothing here checks that the
    ''' folders or the file exist.
    ''' </summary>
    Public ReadOnly FilePathSettings As String = (Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Updater\TALLEBEXSettings.xml")
    ''' <summary>
    ''' Installed-version strings, one per tracked component, each starting as String.Empty until
    ''' assigned.
    ''' </summary>
    Dim SSPOScurrentVersion As String = String.Empty
    Dim DevexpresscurrentVersion As String = String.Empty
    Dim C1currentVersion As String = String.Empty
    Dim ReportscurrentVersion As String = String.Empty
    Dim SQLcurrentVersion As String = String.Empty
    Dim RefrencescurrentVersion As String = String.Empty

    ''' <summary>
    ''' Offered-version counterparts of the installed-version fields above, matched by prefix
    ''' (SSPOS, Devexpress, C1, Reports, SQL, Refrences) and likewise starting empty.
    ''' </summary>
    Dim SSPOSupdateVerion As String = String.Empty
    Dim DevexpressupdateVerion As String = String.Empty
    Dim C1updateVerion As String = String.Empty
    Dim ReportsupdateVerion As String = String.Empty
    Dim SQLupdateVerion As String = String.Empty
    Dim RefrencesupdateVerion As String = String.Empty


    Dim UpdaterVersion As String = String.Empty
    ''' <summary>
    ''' Both flags start False, so no update is assumed until code sets them.
    ''' </summary>
    Dim UpdateUpdater As Boolean = False
    Dim UpdatesAvailable As Boolean = False
    ''' <summary>
    ''' Starts empty, so code using it as a path must first check that a name was assigned.
    ''' </summary>
    Dim FullFileNameDelete As String = String.Empty

    ''' <summary>
    ''' Field initializers run before this body, so FilePath and FilePathSettings are already
    ''' resolved when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
