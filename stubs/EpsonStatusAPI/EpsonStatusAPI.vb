' Stand-in for Epson printer StatusAPI (com.epson.pos.driver): printer status and MICR: only the members the project calls or its designer files set.
' No Epson printer is attached here: opening its status monitor fails with ERR_NOT_FOUND, and
' so does every call that needs it open, unless a run has fed a check line to read (CheckLine).
Namespace com.epson.pos.driver

    Public Enum ErrorCode
        SUCCESS
        ERR_NOT_FOUND
    End Enum

    Public Enum OpenType
        PRINTER
    End Enum

    Public Enum ColorDepth
        DEPTH1
        DEPTH8
    End Enum

    Public Enum CharSelect
        AllChar
    End Enum

    Public Enum DetailSelect
        ALLDATA
    End Enum

    Public Enum ErrorSelect
        ALLERROR
    End Enum

    Public Enum MicrFont
        CMC7
    End Enum

    Public Enum MICRStatus
        SUCCESS
        ERR_STARTREAD_FAILED
        ERR_READ_TIMEOUT
        ERR_MICR_FAILED
        ERR_END_FAILED
    End Enum

    ' The printer's status bits.
    <Flags>
    Public Enum ASB
        None = 0
    End Enum

    Public Class MICRDetail
    End Class

    ' A slip printer with a check reader is there only when a run has fed it a check line
    ' (CheckLine); without one, every call answers ERR_NOT_FOUND. Reading a check hands the line to
    ' MICRReadCallback and takes the check out.
    Public Class StatusAPI
        Public Shared Property CheckLine As String

        Public Event StatusCallback(ByVal dwStatus As ASB)
        Public Event MICRReadCallback(ByVal data As String, ByVal status As MICRStatus, ByVal detail As MICRDetail)

        Private _open As Boolean

        Private Function Present() As ErrorCode
            Return If(_open, ErrorCode.SUCCESS, ErrorCode.ERR_NOT_FOUND)
        End Function

        Public Function OpenMonPrinter(ByVal type As OpenType, ByVal name As String) As ErrorCode
            _open = CheckLine IsNot Nothing
            Return Present()
        End Function

        Public Function CloseMonPrinter() As ErrorCode
            Return Present()
        End Function

        Public Function SetStatusBack() As ErrorCode
            Return Present()
        End Function

        Public Function MICRSetReadBack() As ErrorCode
            Return Present()
        End Function

        Public Function MICRCancelReadBack() As ErrorCode
            Return ErrorCode.SUCCESS
        End Function

        Public Function MICRSelectDataHandling(ByVal chars As CharSelect, ByVal detail As DetailSelect, ByVal errors As ErrorSelect) As ErrorCode
            Return Present()
        End Function

        Public Function MICRReadCheck(ByVal font As MicrFont, ByVal timeout As Integer) As ErrorCode
            If CheckLine Is Nothing Then Return ErrorCode.ERR_NOT_FOUND
            Dim line As String = CheckLine
            CheckLine = Nothing
            RaiseEvent MICRReadCallback(line, MICRStatus.SUCCESS, New MICRDetail)
            Return ErrorCode.SUCCESS
        End Function

        Public Function MICREjectCheck() As ErrorCode
            Return ErrorCode.SUCCESS
        End Function
    End Class

End Namespace
