' Formats comma-separated feature text as a bulleted list and provides one shared WMIService that
' is created on a background thread the first time it is asked for. The WmiService property starts
' creation and returns whatever the shared field holds at that moment, so it returns Nothing until
' the worker's DoWork has finished. The three remaining classes are read-only holders whose values
' are fixed by their constructors.
Imports System.ComponentModel

Public Class DataHelper
	Private Shared wmiService_Renamed As WMIService
	Private Shared worker As BackgroundWorker = New BackgroundWorker()

	''' <summary>
	''' Splits on commas, then trims each part and puts it on its own bullet line ending in CR LF.
	''' For example, "Fast, Small" becomes "• Fast" and "• Small", each followed by CR LF. Empty
	''' input still yields one bullet with no text.
	''' </summary>
	Public Shared Function GetFeaturesFormat(ByVal text As String) As String
		Dim features As String() = text.Split(New Char() {","c})
		Dim result As String = String.Empty

		For Each s As String In features
			result += String.Format("• {0}" & vbCr & vbLf, s.Trim())
		Next

		Return result
	End Function

	''' <summary>
	''' Does not wait for creation to finish. Callers must handle Nothing until the background work
	''' has run.
	''' </summary>
	Public Shared ReadOnly Property WmiService() As WMIService
		Get
			CreateWmiService()

			Return wmiService_Renamed
		End Get
	End Property

	Friend Shared Sub CreateWmiService()
		' Starts the work only while no instance exists and the worker is idle. RunWorkerAsync
		' throws if the worker is already busy.
		If wmiService_Renamed Is Nothing AndAlso Not worker.IsBusy Then
			' Removing the handler before adding it keeps exactly one subscription, so repeated
			' calls cannot make one run call GetInstance several times.
			RemoveHandler worker.DoWork, AddressOf worker_DoWork
			AddHandler worker.DoWork, AddressOf worker_DoWork
			worker.RunWorkerAsync()
		End If
	End Sub

	Private Shared Sub worker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)
		' Runs on a thread-pool thread and writes the shared field directly. Readers see the new
		' value only after this assignment.
		wmiService_Renamed = WMIService.GetInstance(Nothing)
	End Sub
End Class

''' <summary>
''' Immutable snapshot of one CPU entry: its name plus total, kernel and user values.
''' </summary>
Friend Class PerfomanceInfo_CPU
	Private nameCore As String, totalCore As Single, kernelCore As Single, userCore As Single

	Public ReadOnly Property Name() As String
		Get
			Return nameCore
		End Get
	End Property
	Public ReadOnly Property Total() As Single
		Get
			Return totalCore
		End Get
	End Property
	Public ReadOnly Property Kernel() As Single
		Get
			Return kernelCore
		End Get
	End Property
	Public ReadOnly Property User() As Single
		Get
			Return userCore
		End Get
	End Property

	Public Sub New(ByVal name As String, ByVal total As Single, ByVal kernel As Single, ByVal user As Single)
		Me.nameCore = name
		Me.totalCore = total
		Me.kernelCore = kernel
		Me.userCore = user
	End Sub
End Class

Friend Class PerfomanceInfo_OS
	Private nameCore As String, processesCore As Integer, threadsCore As Integer

	Public ReadOnly Property Name() As String
		Get
			Return nameCore
		End Get
	End Property
	Public ReadOnly Property Processes() As Integer
		Get
			Return processesCore
		End Get
	End Property
	Public ReadOnly Property Threads() As Integer
		Get
			Return threadsCore
		End Get
	End Property

	Public Sub New(ByVal name As String, ByVal processes As Integer, ByVal threads As Integer)
		Me.nameCore = name
		Me.processesCore = processes
		Me.threadsCore = threads
	End Sub
End Class

Friend Class MemoryPerfomanceInfo
	Private nameCore As String, totalCore As Integer, freeCore As Integer

	Public ReadOnly Property Name() As String
		Get
			Return nameCore
		End Get
	End Property
	Public ReadOnly Property Total() As Integer
		Get
			Return totalCore
		End Get
	End Property
	Public ReadOnly Property Free() As Integer
		Get
			Return freeCore
		End Get
	End Property

	Public Sub New(ByVal name As String, ByVal total As Integer, ByVal free As Integer)
		Me.nameCore = name
		Me.totalCore = total
		Me.freeCore = free
	End Sub
End Class
