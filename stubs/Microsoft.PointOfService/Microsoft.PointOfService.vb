' Stand-in for POS for .NET (Microsoft.PointOfService): receipt/slip printer, cash drawer, MICR devices: only the members the project calls or its designer files set.
Imports System.IO

Namespace Microsoft.PointOfService

    Public Enum PrinterStation
        Receipt
        Slip
    End Enum

    Public Enum PrinterTransactionControl
        Transaction
        Normal
    End Enum

    Public Enum ErrorCode
        Timeout
        Disabled
    End Enum

    Public Class PosControlException
        Inherits Exception

        Public ReadOnly Property ErrorCode As ErrorCode

        Public Sub New(ByVal message As String, ByVal code As ErrorCode)
            MyBase.New(message)
            ErrorCode = code
        End Sub
    End Class

    Public Class DataEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub DataEventHandler(ByVal sender As Object, ByVal e As DataEventArgs)

    ' Names one device: its kind ("PosPrinter", "CashDrawer", "Micr") and logical name.
    Public Class DeviceInfo
        Friend ReadOnly Type As String
        Friend ReadOnly LogicalName As String

        Friend Sub New(ByVal type As String, ByVal logicalName As String)
            Me.Type = type
            Me.LogicalName = logicalName
        End Sub
    End Class

    Public Class PosExplorer
        Public Function GetDevice(ByVal type As String, ByVal logicalName As String) As DeviceInfo
            Return New DeviceInfo(type, logicalName)
        End Function

        Public Function CreateInstance(ByVal device As DeviceInfo) As PosCommon
            If device Is Nothing Then Throw New ArgumentNullException("device")
            Select Case device.Type
                Case "PosPrinter" : Return New PosPrinter(device.LogicalName)
                Case "CashDrawer" : Return New CashDrawer()
                Case "Micr" : Return New Micr()
            End Select
            Throw New PosControlException("No device of type " & device.Type & " is installed.", ErrorCode.Timeout)
        End Function
    End Class

    ' Open, Claim, enable and the reverse, as the devices share them.
    Public MustInherit Class PosCommon
        Public Property DeviceEnabled As Boolean
        Public Property DataEventEnabled As Boolean

        Public Sub Open()
        End Sub

        Public Sub Claim(ByVal timeout As Integer)
        End Sub

        Public Sub Release()
            DeviceEnabled = False
        End Sub

        Public Sub Close()
            DeviceEnabled = False
        End Sub
    End Class

    ' No drawer is attached here: OpenDrawer has nothing to open.
    Public Class CashDrawer
        Inherits PosCommon

        Public Sub OpenDrawer()
        End Sub
    End Class

    ' A check reader; one not enabled refuses to wait for a check. A run feeds it the MICR line of
    ' the check the cashier would insert (Check): with none each wait for a check times out; an
    ' inserted check is read once insertion ends and handed on in a DataEvent, its account number
    ' the on-us field (after the last transit mark T, before the on-us mark O).
    Public Class Micr
        Inherits PosCommon

        Public Shared Property Check As String = ""
        Private _inserted As String = ""

        Public Event DataEvent As DataEventHandler

        Public ReadOnly Property AccountNumber As String = ""

        Public Sub BeginInsertion(ByVal timeout As Integer)
            If Not DeviceEnabled Then Throw New PosControlException("The device is not enabled.", ErrorCode.Disabled)
            If Check = "" Then Throw New PosControlException("No check was inserted.", ErrorCode.Timeout)
            _inserted = Check
        End Sub

        Public Sub EndInsertion()
            If _inserted = "" OrElse Not DeviceEnabled OrElse Not DataEventEnabled Then Return
            _AccountNumber = _inserted.Substring(_inserted.LastIndexOf("T"c) + 1).Split("O"c)(0).Trim
            _inserted = ""
            DataEventEnabled = False
            RaiseEvent DataEvent(Me, New DataEventArgs())
        End Sub

        Public Sub BeginRemoval(ByVal timeout As Integer)
        End Sub
    End Class

    ' Appends what it prints to a text file named after the printer in the user's documents
    ' folder. Inside a transaction the text is held until the transaction ends.
    Public Class PosPrinter
        Inherits PosCommon

        Private ReadOnly _file As String
        Private ReadOnly _held As New System.Text.StringBuilder
        Private _inTransaction As Boolean

        Public Property AsyncMode As Boolean
        Public Property RecLineChars As Integer = 42
        Public Property SlpLineChars As Integer = 60

        Friend Sub New(ByVal logicalName As String)
            _file = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), logicalName & ".txt")
        End Sub

        Public ReadOnly Property CapRecPresent As Boolean
            Get
                Return True
            End Get
        End Property

        Public Sub PrintNormal(ByVal station As PrinterStation, ByVal data As String)
            _held.Append(data)
            If Not _inTransaction Then Flush()
        End Sub

        Public Sub TransactionPrint(ByVal station As PrinterStation, ByVal control As PrinterTransactionControl)
            _inTransaction = (control = PrinterTransactionControl.Transaction)
            If Not _inTransaction Then Flush()
        End Sub

        Public Sub ClearOutput()
            _held.Length = 0
            _inTransaction = False
        End Sub

        Private Sub Flush()
            File.AppendAllText(_file, _held.ToString())
            _held.Length = 0
        End Sub

        ' The slip station takes a form at once and gives it back at once.
        Public Sub BeginInsertion(ByVal timeout As Integer)
        End Sub

        Public Sub EndInsertion()
        End Sub

        Public Sub BeginRemoval(ByVal timeout As Integer)
        End Sub

        Public Sub EndRemoval()
        End Sub
    End Class

End Namespace
