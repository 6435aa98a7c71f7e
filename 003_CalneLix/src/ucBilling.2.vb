Imports MenuDriveAPI
Imports MenuDriveAPICall

Partial Public Class ucBilling
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Dim xy As New ErrorMsg()

    Dim Cash As Double = 0.00
    Dim Check As Double = 0.00
    Dim Credit As Double = 0.00
    Dim Debit As Double = 0.00

    Dim invoicetotal As Double = "0"
    Public FirstTimeLoad As Boolean = False

    Dim SeachForBills As Boolean = False

    Dim str As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Shown()
        Try
            mainform.closeWaitingForm()
        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False this runs during finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base control is still released if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
