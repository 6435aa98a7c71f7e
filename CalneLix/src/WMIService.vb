Imports System.Management

''' <summary>
''' One shared WMI scope (root\cimv2) of a machine, local when the name is Nothing. It connects on
''' first use.
''' </summary>
Public Class WMIService
    Private Shared instance As WMIService
    Private ReadOnly scope As ManagementScope

    Private Sub New(ByVal machineName As String)
        scope = New ManagementScope(If(String.IsNullOrEmpty(machineName), "root\cimv2", "\\" & machineName & "\root\cimv2"))
    End Sub

    Public Shared Function GetInstance(ByVal machineName As String) As WMIService
        If instance Is Nothing Then instance = New WMIService(machineName)
        Return instance
    End Function
End Class
