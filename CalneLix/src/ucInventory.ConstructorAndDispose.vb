Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Dim DeparmentName As String = String.Empty
    Private dialogs As ErrorMsg = New ErrorMsg()
    Dim str As String = ""
    ''' <summary>
    ''' -1 marks that no grid row is being edited, since grid row indexes start at 0.
    ''' </summary>
    Dim rowIndex As Integer = -1
    Dim iseditgrid As Boolean = False
    Dim History As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs after the designer components are released, on both disposing paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
