' Prints a kitchen ticket for the current invoice on the receipt station of the POS printer held
' by formTouch, using UnifiedPOS escape sequences for logo, bold, double width, centering, feeds
' and paper cut. All output is buffered in one printer transaction that opens before the header
' and commits after the cut, so on a PosControlException the buffer is cleared instead of being
' printed in part. Rows of flexGridInvoice make up the body: guest markers, standard items laid
' out by MakePrintStringkitchen, and other item types as indented lines.
Imports System.Web.Services
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports Microsoft.ApplicationBlocks.Data
Imports System.Windows.Forms.FolderBrowserDialog
Imports System.Security.AccessControl
Imports Microsoft.VisualBasic.Interaction
Imports C1.C1Excel
Imports System.Globalization
Imports System.Security.Cryptography
Imports LogicNP.CryptoLicensing
Imports System.Drawing.Printing
Imports System.Resources
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.ScrollBar
Imports DevComponents.DotNetBar.Controls
Imports System.Math
Imports System.Xml.XPath
Imports System.Globalization.CultureInfo

Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars

Imports DevComponents.DotNetBar.Keyboard
Imports Microsoft.PointOfService

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form


    '======================================================================================================


  Public Sub OPOSPrintTouchKitchen()

    Try

      ' With async mode on, PrintNormal calls return without waiting for the device. It is
      ' switched back off near the end of the outer Try.
      formTouch.m_Printer.AsyncMode = True
      Dim DateFormat As DateTimeFormatInfo
      Dim datenow As Date = New Date
      Dim KithcenPrinterData() As String = {""}
      DateFormat = New DateTimeFormatInfo
      ' sLine holds the ESC character. Each "ESC|..." string is a UnifiedPOS escape that the
      ' printer service reads as a format or feed command, not as text.
      Dim sLine As String = Chr(27)
      Dim fecha As String
      datenow = Date.Now
      DateFormat.MonthDayPattern = "MMMM"
      ' A new DateTimeFormatInfo is culture-independent, so the month name is English whatever the
      ' machine culture is. The explicit pattern gives full month name, two-digit day, four-digit
      ' year and 24-hour time.
      fecha = datenow.ToString("MMMM,dd,yyyy,  HH:mm", DateFormat)

      Cursor.Current = Cursors.WaitCursor

      Dim Qty As Integer
      Dim tickettotal As String

      Dim SubTotal As Double

      Dim Amount As String
      Dim Description As String
      Dim ItemType As String
      Dim Price As String
      Dim tax As String


      ' With no receipt station, nothing is printed and only the async mode is toggled.
      If (formTouch.m_Printer.CapRecPresent) Then
        Try
          ' Starts buffering. Nothing reaches paper until TransactionPrint is called with Normal
          ' at the end.
          formTouch.m_Printer.TransactionPrint(PrinterStation.Receipt, PrinterTransactionControl.Transaction)

          ' Prints the bitmap stored on the printer under number 1.
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|1B")

          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & sLine & "|2C" & sLine & "|cAKITCHEN RECEIPT" & vbNewLine)
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")


          ' The status line is printed only when a status is set. An empty status leaves no blank
          ' line.
          If Not InvoicesOrderStatus = String.Empty Then
            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & sLine & "|2C" & sLine & "|cA" & InvoicesOrderStatus & vbNewLine)
          End If
          If Not InvoiceDailyNumber = String.Empty Then
            Dim linedaily As String = "Order # " & InvoiceDailyNumber
            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & sLine & "|2C" & sLine & "|cA" & linedaily & vbNewLine)
          Else
            ' This line prints only when the block above did not print InvoiceDailyNumber, so a
            ' ticket shows one order line.
            Dim line1 As String = "Order #" & My.Settings.LastDailyNumber
            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & sLine & "|2C" & sLine & "|cA" & line1 & vbNewLine)
          End If
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|cA" & fecha & vbNewLine & vbNewLine)

          Dim line2 As String = "INVOICE # " & InvoiceNumber
          ' "|N" resets to normal after the bold text, so the bold does not carry into the next
          ' line.
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & line2 & sLine & "|N" & vbNewLine)


          Dim line3 As String = "USER:     " & My.Settings.CurrentUser
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & line3 & sLine & "|N" & vbNewLine)
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")

          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|uCQTY   DESCRIPTION                    TOTAL" & vbNewLine)
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|200uF")
          SubTotal = 0
          tickettotal = ""
          ' The loop starts at 1, so grid row 0 is never printed.
          For i As Integer = 1 To formTouch.flexGridInvoice.Rows.Count - 1
            Description = Me.formTouch.flexGridInvoice(i, "Description")
            ' "#.00" drops a leading zero: 12.5 becomes "12.50", 0.5 becomes ".50" and 0 becomes
            ' ".00".
            Amount = Format(Me.formTouch.flexGridInvoice(i, "SubTotal"), "#.00")
            ItemType = Me.formTouch.flexGridInvoice(i, "ItemType")
            tax = Me.formTouch.flexGridInvoice(i, "Tax")

            ' Quantity defaults to 1 when the cell is DBNull or empty.
            Qty = 1
            If Not IsDBNull(formTouch.flexGridInvoice(i, "quantity")) Then
              If Me.formTouch.flexGridInvoice(i, "quantity").ToString <> "" Then
                Qty = Me.formTouch.flexGridInvoice(i, "quantity")
              End If
            End If
            Price = Format(Me.formTouch.flexGridInvoice(i, "Price"), "#.00")

            ' Guest separator rows are printed double width as they stand, with no quantity or
            ' amount.
            If Description.Contains("Guest#") Then


              formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|2C" & Description & vbNewLine)

            Else
              If ItemType = "Standard" Then

                ' Passing RecLineChars lets the formatted line fit the printer's character width.
                tickettotal = formTouch.MakePrintStringkitchen(formTouch.m_Printer.RecLineChars, Description, Amount, "", "", tax, Qty, Price)
                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|2C" & tickettotal & vbNewLine)
              Else
                Dim descriptionRedux As String
                If Qty > 1 Then
                  ' With Qty 2 and description "Fries", this prints " >2 Fries". With Qty 1 it
                  ' prints " >Fries".
                  descriptionRedux = " >" & Qty & " " & Description
                Else
                  descriptionRedux = " >" & Description
                End If
                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|2C" & descriptionRedux & vbNewLine)
              End If

            End If

          Next

          ' Underlined spaces draw a rule across the ticket under the item list.
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|uC                                          " & vbNewLine)



          Dim line4 As String = InvoiceComments
          ' The comments line is printed even when InvoiceComments is empty, which leaves a blank
          ' bold line.
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|bC" & line4 & sLine & "|N" & vbNewLine)

          ' A long feed before the cut lets the last printed line clear the cutter.
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|500uF")
          formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sLine & "|fP") 'CUT PAPER
          ' Commits the transaction, so the buffered ticket prints as one unit.
          formTouch.m_Printer.TransactionPrint(PrinterStation.Receipt, PrinterTransactionControl.Normal)
        Catch Exception As PosControlException
          ' Discards the buffered transaction and shows the error. Execution then continues to the
          ' AsyncMode reset, so the printer leaves async mode after a print failure too.
          formTouch.m_Printer.ClearOutput()
          MessageBox.Show(Exception.Message)
        End Try


      End If

      formTouch.m_Printer.AsyncMode = False
    Catch Exception As PosControlException
      ' Catches failures from setting AsyncMode or from the capability check. Printing errors are
      ' already handled by the inner Catch.
      MessageBox.Show(Exception.Message)
    End Try
  End Sub


End Class
End Namespace
