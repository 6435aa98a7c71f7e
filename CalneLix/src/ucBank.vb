<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBank
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdDelCashLoan As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdAddCashLoan As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents Button6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button2 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' This starts False on every new panel; being Public, outside code can change it.
    ''' </summary>
    Public StartCloseDay As Boolean = False
    ''' <summary>
    ''' The constructor never sets this, so it stays Nothing until the owner assigns it.
    ''' </summary>
    Public mainform As MainScreen
    ''' <summary>
    ''' Each panel gets its own instance, created before the constructor body and
    ''' InitializeComponent run.
    ''' </summary>
    Dim dialogs As ErrorMsg = New ErrorMsg()

    ''' <summary>
    ''' Controls are Nothing until InitializeComponent returns, so any setup that touches them has
    ''' to follow that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base control is disposed even if disposing the component list
        ' throws.
        Try
            ' The component list is only disposed on an explicit Dispose call, never from a
            ' finalizer, where other managed objects may already be gone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
