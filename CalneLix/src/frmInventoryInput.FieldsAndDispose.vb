' Declares the form's state flags and cost field, builds its controls through InitializeComponent
' in the constructor, and on disposal releases the designer component container before the base
' form cleanup.
Imports System.Drawing.Printing
Imports MetroFramework
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports System.ComponentModel


Partial Public Class frmInventoryInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Variables"

    Private UPCCode As String = String.Empty
    Public AddItem As Boolean = False
    Public IsEdit As Boolean = False
    Public DandH As Boolean = False
    Private dialogs As New ErrorMsg
    Private oldcost As Double = 0

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, and only if the container was
        ' ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, so base cleanup happens even when there are no components.
        MyBase.Dispose(disposing)
    End Sub

End Class
