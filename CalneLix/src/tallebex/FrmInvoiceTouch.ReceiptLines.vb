' Builds fixed-width receipt text lines by padding with spaces so that amounts end at the right
' edge of a line of iRecLineChars characters. The item-line builder pads the quantity to six
' columns, prepends it to the description, and hands the result to MakePrintString3.
' MakePrintString3 fills the gap between label and amount. The kitchen and SLIP variants forward
' to the item-line builder unchanged. MakePrintString4 uses its own layout with a 20-column
' description field.
Imports System.Management
Imports System.Drawing.Printing
Imports System.Windows.Forms.ColumnHeader
Imports System.Net.Mail
Imports DevExpress.XtraBars
Imports CalneLix.POSStdFunc
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar

Namespace tallebex
Partial Public Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

#Region "Funciones"
    Public Function MakePrintString4(ByVal iRecLineChars As Integer, ByVal strBuf As String, strQTY As String, ByVal strPrice As String) As String
        Dim iIlp As Integer = 0

        Dim i As Integer
        Dim strSpc4 As String = ""
        Dim strNS As String
        Dim iIdx As Integer = 0

        ' A description of 20 or more characters gets no padding, because the loop below then runs
        ' zero times.
        iIdx = 20 - strBuf.Length


        strNS = ""
        For i = 0 To iIdx - 1
            strNS = strNS & " "
        Next i

        ' Example: width 32, "Soup", quantity "2" and price "5.00" give 16 pad spaces and
        ' 32-(4+16+4+1)=7 gap spaces. A negative result adds no gap, so the line runs past the
        ' width.
        iIlp = iRecLineChars - (strBuf.Length + strNS.Length + strPrice.Length + strQTY.Length)

        For i = 0 To iIlp - 1
            strSpc4 = strSpc4 & " "
        Next i
        Dim S As String = strBuf + strNS + strQTY + strSpc4 + strPrice

        MakePrintString4 = S


    End Function
    ''' <summary>
    ''' An item line under "QTY   DESCRIPTION   TOTAL": the quantity in six columns, the
    ''' description, and the line total at the right edge.
    ''' </summary>
    Public Function MakePrintString(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String, ByVal strScale As String, ByVal strFS As String, ByVal strTax As String, ByVal strQTY As String, ByVal strItemPrice As String) As String
        ' Concatenating with "" turns a Nothing quantity into an empty string. PadRight does not
        ' shorten quantities longer than six characters.
        Return MakePrintString3(iRecLineChars, (strQTY & "").PadRight(6) & strBuf, strPrice)
    End Function

    Public Function MakePrintStringkitchen(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String, ByVal strScale As String, ByVal strFS As String, ByVal strTax As String, ByVal strQTY As String, ByVal strItemPrice As String) As String
        Return MakePrintString(iRecLineChars, strBuf, strPrice, strScale, strFS, strTax, strQTY, strItemPrice)
    End Function

    Public Function MakePrintStringSLIP(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String, ByVal strScale As String, ByVal strFS As String, ByVal strTax As String, ByVal strQTY As String, ByVal strItemPrice As String) As String
        Return MakePrintString(iRecLineChars, strBuf, strPrice, strScale, strFS, strTax, strQTY, strItemPrice)
    End Function

    ''' <summary>
    ''' A label at the left and an amount at the right edge of the line.
    ''' </summary>
    Public Function MakePrintString3(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String) As String
        ' Math.Max keeps at least one space, so an overlong label and amount still stay apart but
        ' exceed the width. For example, width 32 with "Total" and "12.50" gives 22 spaces.
        Return strBuf & New String(" "c, Math.Max(1, iRecLineChars - strBuf.Length - strPrice.Length)) & strPrice
    End Function
#End Region



End Class

End Namespace
