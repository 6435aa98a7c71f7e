' Stand-in for Epson printer StatusAPI (com.epson.pos.driver): printer status and MICR: only the members the project calls or its designer files set.
' No Epson printer is attached here: opening its status monitor fails with ERR_NOT_FOUND, and
' so does every call that needs it open.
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

    Public Class StatusAPI
        Public Event StatusCallback(ByVal dwStatus As ASB)
        Public Event MICRReadCallback(ByVal data As String, ByVal status As MICRStatus, ByVal detail As MICRDetail)

        Public Function OpenMonPrinter(ByVal type As OpenType, ByVal name As String) As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function CloseMonPrinter() As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function SetStatusBack() As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function MICRSetReadBack() As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function MICRCancelReadBack() As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function MICRSelectDataHandling(ByVal chars As CharSelect, ByVal detail As DetailSelect, ByVal errors As ErrorSelect) As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function MICRReadCheck(ByVal font As MicrFont, ByVal timeout As Integer) As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function

        Public Function MICREjectCheck() As ErrorCode
            Return ErrorCode.ERR_NOT_FOUND
        End Function
    End Class

End Namespace
