''' <summary>
''' The connection string that reports (C1Report data sources) open: the program's own
''' POSConnectionString setting.
''' </summary>
Public Module ConnectionString
    Public Function GetConnectionStringreport() As String
        Return My.Settings.POSConnectionString
    End Function
End Module

Namespace Config
    ''' <summary>
    ''' The name by which frmTender's delayed print (frmTender.DelayedPrintAndHover.vb) reaches the report connection string.
    ''' </summary>
    Public Module ConnectionString
        Public Function GetConnectionStringreport() As String
            Return CalneLix.ConnectionString.GetConnectionStringreport()
        End Function
    End Module
End Namespace
