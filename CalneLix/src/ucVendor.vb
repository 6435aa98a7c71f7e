' Partial user control declaring WithEvents ribbon fields, an ErrorMsg helper, a main screen
' reference and two boolean flags.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucVendor
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonGroup21 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmReturn1 As C1.Win.C1Ribbon.RibbonButton

    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Public and stays Nothing until the owner assigns it.
    ''' </summary>
    Public mainform As MainScreen
    Dim mydelegate As printreport1
    Dim iseditgrid As Boolean
    Dim History As Boolean

End Class
