' Stand-in for the Dymo label printer add-in (COM): only the members the project calls or its designer files set.
' The project only declares fields of these types.
Namespace Dymo

    Public Class DymoAddIn
    End Class

    Public Class DymoLabels
    End Class

End Namespace
