' Builds kitchen display XML order files for the current invoice and writes them to the folder
' named in My.Settings.KDSdumpPath. KDSXMLGrill loads the invoice rows and writes a "-0-" file
' tagged Monitor0 when some row has Category 1. It then passes the same table to KDSXMLPrep for an
' odd daily number or KDSXMLPrep2 for an even one. KDSXMLPrep writes a "-1-" file (Monitor1) and
' KDSXMLPrep2 a "-4-" file (Monitor4); when a Prep document holds no Item, its file is skipped and
' control moves down the chain to KDSXMLPrep2 and then KDSXMLALL. Each method builds its document
' as one string, keeping an Item open after each Standard row so that the following condiment rows
' nest inside it, and reports its own exceptions in a message box.
Imports System.IO
Imports C1.C1Excel
Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the "-0-" document for the invoice in invoice_id and then starts the Prep chain.
    ''' Nesting is decided only from the text built so far and the previous row's ItemType, so the
    ''' row order returned by GetKDSInvoice determines which Item each condiment lands in.
    ''' </summary>
    Public Sub KDSXMLGrill()
        Try

            Dim DtlID As String = String.Empty
            Dim KDSDesc As String = String.Empty
            Dim Category As String = String.Empty
            Dim Qty As String = String.Empty
            Dim ItemType As String = String.Empty
            Dim DailyNumber As String = String.Empty
            Dim lastCategory As String = String.Empty
            ' OrderType is read once from the form's InvoicesOrderStatus and written unchanged
            ' into the OrderType element of this document.
            Dim OrderType As String = InvoicesOrderStatus
            Dim Guest As String = String.Empty
            Dim ModifierText As String = String.Empty
            Dim KDSTable As DataTable

            ' This same table instance is later handed to KDSXMLPrep or KDSXMLPrep2, so the
            ' DefaultView filter set inside the loop is still on it when they run.
            KDSTable = dbConnection.GetKDSInvoice(invoice_id)

            ' An empty result writes no file and calls none of the other methods, so the whole
            ' chain including KDSXMLALL is skipped.
            If KDSTable.Rows.Count > 0 Then

                ' The declaration says UTF-8, which matches the default encoding StreamWriter uses
                ' when the string is written out below.
                ModifierText = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbNewLine
                ModifierText = ModifierText & "<Transaction>" & vbNewLine
                ModifierText = ModifierText & "<Order>" & vbNewLine

                ' Only the first row's DailyNumber is used, for both the order ID and the file
                ' name. For example, DailyNumber 37 with invoice_id 1205 gives the ID 37-0-1205
                ' and the file 37-0-1205.XML. A null value leaves DailyNumber empty.
                If Not Convert.IsDBNull(KDSTable.Rows(0)("DailyNumber")) Then
                    DailyNumber = KDSTable.Rows(0)("DailyNumber")
                End If

                ModifierText = ModifierText & "<ID>" & DailyNumber & "-0-" & invoice_id & "</ID>" & vbNewLine
                ' TransType and OrderStatus are fixed at 1 for every order this method writes.
                ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                ModifierText = ModifierText & "<OrderStatus>1</OrderStatus>" & vbNewLine
                ModifierText = ModifierText & "<OrderType>" & OrderType & "</OrderType>" & vbNewLine

                ' ServerName comes from the last user name saved in application settings, not from
                ' the invoice rows.
                ModifierText = ModifierText & "<ServerName>" & My.Settings.RegisterSetup_LastUserName & "</ServerName>" & vbNewLine

                ' Notes are taken from the first row only. When that column is null, the
                ' OrderMessages block is left out entirely, and the header then ends at
                ' </ServerName>.
                If Not Convert.IsDBNull(KDSTable.Rows(0)("NOTES")) Then
                    Dim NOTES As String = KDSTable.Rows(0)("Notes")
                    ModifierText = ModifierText & "<OrderMessages>" & vbNewLine
                    ModifierText = ModifierText & "<Count>1</Count>" & vbNewLine

                    ' SecurityElement.Escape turns &, <, >, quotes and apostrophes into entities,
                    ' so note text cannot break the XML structure.
                    ModifierText = ModifierText & "<S0>" & System.Security.SecurityElement.Escape(NOTES) & "</S0>" & vbNewLine
                    ModifierText = ModifierText & "</OrderMessages>" & vbNewLine
                End If


                ' Each pass converts one invoice row into either an opening Item, a self-contained
                ' Condiment, or nothing, depending on ItemType and Category.
                For i = 0 To KDSTable.Rows.Count - 1

                    ' The row variables are declared outside the loop and never reset. A DBNull
                    ' column therefore keeps the previous row's value instead of becoming empty.
                    If Not Convert.IsDBNull(KDSTable.Rows(i)("InvoiceDetailID")) Then
                        DtlID = KDSTable.Rows(i)("InvoiceDetailID")
                    End If
                    If Not Convert.IsDBNull(KDSTable.Rows(i)("KDSDescription")) Then
                        ' The description is escaped before use because it is placed as text
                        ' inside a Name element.
                        KDSDesc = System.Security.SecurityElement.Escape(CStr(KDSTable.Rows(i)("KDSDescription")))
                    End If
                    If Not Convert.IsDBNull(KDSTable.Rows(i)("Category")) Then
                        ' Category is converted to a string here, so the later tests compare it as
                        ' text with "1" through "4". A numeric column value of 2 becomes "2".
                        Category = KDSTable.Rows(i)("Category")
                    End If
                    If Not Convert.IsDBNull(KDSTable.Rows(i)("Qty")) Then
                        Qty = KDSTable.Rows(i)("Qty")
                    End If

                    If Not Convert.IsDBNull(KDSTable.Rows(i)("ItemType")) Then
                        ItemType = KDSTable.Rows(i)("ItemType")
                    End If
                    If Not Convert.IsDBNull(KDSTable.Rows(i)("Guest")) Then
                        Guest = KDSTable.Rows(i)("Guest")
                    End If
                    Dim dview As DataView
                    ' Setting RowFilter on DefaultView does not change the table's Rows
                    ' collection, so the loops in the Prep methods still see every row.
                    dview = KDSTable.DefaultView
                    dview.RowFilter = "Category = 1"
                    ' The filter does not depend on i, so the outcome is the same on every pass.
                    ' When no row has Category 1, the first pass leaves the method before any
                    ' Grill file is written, and the chosen Prep method builds from the whole
                    ' table.
                    If dview.Count <= 0 Then
                        ' Val reads only the leading numeric part of DailyNumber. A value with no
                        ' leading digits gives 0, which is even and goes to KDSXMLPrep2, while 37
                        ' is odd and goes to KDSXMLPrep.
                        Dim number As Long = Val(DailyNumber)
                        If number Mod 2 <> 0 Then 'odd
                            Call KDSXMLPrep(KDSTable)
                        Else
                            Call KDSXMLPrep2(KDSTable)
                        End If

                        ' Exiting here also skips the dispatch after the loop, so the Prep chain
                        ' is started once rather than twice.
                        Exit Sub
                    End If

                    ' Only Standard rows with Category "1" open an Item. Standard rows with any
                    ' other category add nothing, and non-Standard rows add a Condiment only for
                    ' categories 2 to 4.
                    If ItemType = "Standard" Then 'standard then GUest/Item
                        If Category = "1" Then

                            ' Before a new Item is opened, the still-open previous Item must be
                            ' closed. This first check covers a previous Item that ended with
                            ' condiments. The tests for ServerName and OrderMessages stop the very
                            ' first Item from emitting a stray </Item> straight after the header.
                            If ModifierText.Trim.EndsWith("</Condiment>") = True Then
                                If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If
                            ' lastCategory holds the previous row's ItemType, which is assigned at
                            ' the end of each pass. A Standard previous row means an Item may
                            ' still be open, even when that row produced no output.
                            If lastCategory = "Standard" Then
                                If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If

                            If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                ' In this method an Item with no condiments ends with its own
                                ' colour line, so this check closes an Item directly followed by
                                ' another Item.
                                If ModifierText.Trim.EndsWith("<Color  BG=""35"" FG=""239""></Color>") = True Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If

                            ' The Item is deliberately left without </Item>. The Condiment
                            ' elements from the following rows are nested inside it until one of
                            ' the checks above, or the one after the loop, closes it.
                            ModifierText = ModifierText & "<Item>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ' Every element in this file carries Category Monitor0, while the Prep
                            ' methods write Monitor1 and Monitor4 in the same position.
                            ModifierText = ModifierText & "<Category>Monitor0</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Quantity>" & Qty & "</Quantity>" & vbNewLine

                            lastCategory = "Standard"
                            ' This exact string, including its double space, is what the open-Item
                            ' check before the next Item looks for. Changing one without the other
                            ' would leave Items unclosed.
                            ModifierText = ModifierText & "<Color  BG=""35"" FG=""239""></Color>" & vbNewLine

                        End If

                    Else

                        ' Condiment blocks are opened and closed in one step and differ only in
                        ' their colour pair. Category 2 uses 15/224, 3 uses 3/224 and 4 uses 31/4.
                        If Category = "2" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor0</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""15"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "3" Then
                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor0</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""3"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "Qty"
                        End If
                        If Category = "4" Then
                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor0</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""31"" FG=""4""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"
                        End If
                    End If

                    ' This overwrites any value assigned in the branches above. The next row
                    ' therefore sees this row's ItemType, for example "Standard" after an Item
                    ' row.
                    lastCategory = ItemType

                Next

                ' After the last row, any open Item is closed unless nothing was added after the
                ' header. Text ending in </Condiment> or the Item colour line gets </Item>, while
                ' text ending in </OrderMessages> does not.
                If ModifierText.Trim.EndsWith("</Condiment>") = False Or ModifierText.Trim.EndsWith("</Item>") = False Then
                    If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                        ModifierText = ModifierText & "</Item>" & vbNewLine
                    End If

                End If
                ' These two lines close the root elements opened at the top, so the document is
                ' finished before it is written.
                ModifierText = ModifierText & "</Order>" & vbNewLine
                ModifierText = ModifierText & "</Transaction>" & vbNewLine
                Dim dirpath As String
                dirpath = My.Settings.KDSdumpPath
                ' The file name repeats the order ID with an .XML extension, for example
                ' 37-0-1205.XML.
                Dim filename As String = DailyNumber & "-0-" & invoice_id & ".XML"

                ' Passing False to StreamWriter overwrites any existing file of the same name, so
                ' sending the same invoice again replaces its Grill file.
                Dim writer As New StreamWriter(dirpath & "\\" & filename, False)
                writer.Write(ModifierText)
                writer.Close()

                ' This uses the same parity rule as the early exit in the loop. For example, daily
                ' number 38 is even, so the table goes to KDSXMLPrep2 and no "-1-" file is
                ' attempted.
                Dim value As Long = Val(DailyNumber)

                If value Mod 2 <> 0 Then 'odd
                    Call KDSXMLPrep(KDSTable)
                Else
                    Call KDSXMLPrep2(KDSTable)
                End If

            End If
        Catch ex As Exception
            ' An exception here, such as a missing column or dump folder, ends this method after
            ' showing its message. If it happens before the dispatch, no Prep method runs.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the "-1-" document (Monitor1) from the table it is given, without reading the
    ''' database. Unlike the Grill document, each Item carries the row's guest as a PreModifier, and
    ''' condiment categories 2 to 8 are handled.
    ''' </summary>
    Public Sub KDSXMLPrep(ByVal ds As DataTable)
        Try

            Dim DtlID As String = String.Empty
            Dim KDSDesc As String = String.Empty
            Dim Category As String = String.Empty
            Dim Qty As String = String.Empty
            Dim ItemType As String = String.Empty
            Dim DailyNumber As String = String.Empty
            Dim lastCategory As String = String.Empty
            ' OrderType again comes from the form's InvoicesOrderStatus, so it matches the value
            ' written in the Grill file.
            Dim OrderType As String = InvoicesOrderStatus
            Dim Guest As String = String.Empty

            Dim ModifierText As String = String.Empty

            ' An empty table ends the chain here, so neither KDSXMLPrep2 nor KDSXMLALL is called.
            If ds.Rows.Count > 0 Then

                ModifierText = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbNewLine
                ModifierText = ModifierText & "<Transaction>" & vbNewLine
                ModifierText = ModifierText & "<Order>" & vbNewLine

                If Not Convert.IsDBNull(ds.Rows(0)("DailyNumber")) Then
                    DailyNumber = ds.Rows(0)("DailyNumber")
                End If

                ' The order ID uses "-1-", for example 37-1-1205, which keeps it distinct from the
                ' Grill and Prep2 IDs for the same invoice.
                ModifierText = ModifierText & "<ID>" & DailyNumber & "-1-" & invoice_id & "</ID>" & vbNewLine
                ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                ModifierText = ModifierText & "<OrderStatus>1</OrderStatus>" & vbNewLine
                ModifierText = ModifierText & "<OrderType>" & OrderType & "</OrderType>" & vbNewLine

                ModifierText = ModifierText & "<ServerName>" & My.Settings.RegisterSetup_LastUserName & "</ServerName>" & vbNewLine

                If Not Convert.IsDBNull(ds.Rows(0)("NOTES")) Then
                    ' Here the notes are escaped when read, rather than at the point where they
                    ' are inserted.
                    Dim NOTES As String = System.Security.SecurityElement.Escape(CStr(ds.Rows(0)("Notes")))
                    ModifierText = ModifierText & "<OrderMessages>" & vbNewLine
                    ModifierText = ModifierText & "<Count>1</Count>" & vbNewLine
                    ModifierText = ModifierText & "<S0>" & NOTES & "</S0>" & vbNewLine
                    ModifierText = ModifierText & "</OrderMessages>" & vbNewLine
                End If


                For i = 0 To ds.Rows.Count - 1

                    If Not Convert.IsDBNull(ds.Rows(i)("InvoiceDetailID")) Then
                        DtlID = ds.Rows(i)("InvoiceDetailID")
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("KDSDescription")) Then
                        KDSDesc = System.Security.SecurityElement.Escape(CStr(ds.Rows(i)("KDSDescription")))
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("Category")) Then
                        Category = ds.Rows(i)("Category")
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("Qty")) Then
                        Qty = ds.Rows(i)("Qty")
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i)("ItemType")) Then
                        ItemType = ds.Rows(i)("ItemType")
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("Guest")) Then
                        ' The guest value is escaped because it becomes the S0 text of the Item's
                        ' PreModifier. A null Guest column repeats the previous row's guest.
                        Guest = System.Security.SecurityElement.Escape(CStr(ds.Rows(i)("Guest")))
                    End If

                    ' Items are opened and closed with the same rules as in KDSXMLGrill, only with
                    ' the Monitor1 category and an added PreModifier.
                    If ItemType = "Standard" Then 'standard then GUest/Item
                        If Category = "1" Then

                            If ModifierText.Trim.EndsWith("</Condiment>") = True Then
                                If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If
                            ' Because every Item in this method ends with </PreModifier>, an Item
                            ' followed directly by another Standard row is closed through this
                            ' lastCategory check.
                            If lastCategory = "Standard" Then
                                If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If

                            If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                ' In this method the colour line is always followed by the
                                ' PreModifier, so the text never ends with it and this check does
                                ' not fire.
                                If ModifierText.Trim.EndsWith("<Color  BG=""35"" FG=""239""></Color>") = True Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If

                            ModifierText = ModifierText & "<Item>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Quantity>" & Qty & "</Quantity>" & vbNewLine

                            ModifierText = ModifierText & "<Color  BG=""35"" FG=""239""></Color>" & vbNewLine
                            ' The PreModifier holds exactly one string, the row's guest, which is
                            ' why Count is fixed at 1 to match the single S0 entry.
                            ModifierText = ModifierText & "<PreModifier>" & vbNewLine
                            'Add Guest Seating
                            ModifierText = ModifierText & "<Count>1</Count>" & vbNewLine
                            ModifierText = ModifierText & "<S0>" & Guest & "</S0>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""224"" FG=""239""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</PreModifier>" & vbNewLine

                            lastCategory = "Standard"


                        End If

                    Else

                        ' Categories 2 to 4 use the same colour pairs as the Grill document, so a
                        ' modifier looks the same on every display.
                        If Category = "2" Then


                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""15"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"


                        End If

                        If Category = "3" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""3"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "4" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""31"" FG=""4""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        ' Categories 5 to 8 appear only in the Prep documents. In KDSXMLGrill
                        ' these rows add nothing.
                        If Category = "5" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""17"" FG=""35""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "6" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""48"" FG=""71""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "7" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""185"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "8" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor1</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""5"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                    End If

                    ' As in KDSXMLGrill, this final assignment decides what the next row's
                    ' lastCategory check sees.
                    lastCategory = ItemType

                Next
                ' The open Item is closed after the loop by the same rule used in KDSXMLGrill.
                If ModifierText.Trim.EndsWith("</Condiment>") = False Or ModifierText.Trim.EndsWith("</Item>") = False Then
                    If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                        ModifierText = ModifierText & "</Item>" & vbNewLine
                    End If

                End If
                ModifierText = ModifierText & "</Order>" & vbNewLine
                ModifierText = ModifierText & "</Transaction>" & vbNewLine

                ' When no row produced an Item, no "-1-" file is written and the table goes to
                ' KDSXMLPrep2, which itself ends by calling KDSXMLALL. A table with no Standard
                ' Category 1 row can therefore reach KDSXMLPrep2 from an odd daily number too.
                If ModifierText.Trim.Contains("<Item>") = False Then
                    Call KDSXMLPrep2(ds)
                    Exit Sub
                End If

                Dim dirpath As String
                dirpath = My.Settings.KDSdumpPath
                ' The file name matches the order ID, for example 37-1-1205.XML.
                Dim filename As String = DailyNumber & "-1-" & invoice_id & ".XML"

                ' The file is overwritten if it already exists.
                Dim writer As New StreamWriter(dirpath & "\\" & filename, False)
                writer.Write(ModifierText)
                ' After the file is closed, the table goes to KDSXMLALL and KDSXMLPrep2 is not
                ' called. An odd daily number with Items therefore yields a "-1-" file but no
                ' "-4-" file.
                writer.Close()

                'back of house
                Call KDSXMLALL(ds)

            End If
        Catch ex As Exception
            ' A failure here stops the chain: KDSXMLALL is not reached if the exception happens
            ' before its call.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the "-4-" document (Monitor4) with the same row rules as KDSXMLPrep. It is the last
    ''' document builder in the chain and passes the table to KDSXMLALL whether or not it writes a
    ''' file.
    ''' </summary>
    Public Sub KDSXMLPrep2(ByVal ds As DataTable)
        Try

            Dim DtlID As String = String.Empty
            Dim KDSDesc As String = String.Empty
            Dim Category As String = String.Empty
            Dim Qty As String = String.Empty
            Dim ItemType As String = String.Empty
            Dim DailyNumber As String = String.Empty
            Dim lastCategory As String = String.Empty
            Dim OrderType As String = InvoicesOrderStatus
            Dim Guest As String = String.Empty

            Dim ModifierText As String = String.Empty

            ' An empty table stops here, and KDSXMLALL is not called.
            If ds.Rows.Count > 0 Then

                ModifierText = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbNewLine
                ModifierText = ModifierText & "<Transaction>" & vbNewLine
                ModifierText = ModifierText & "<Order>" & vbNewLine

                If Not Convert.IsDBNull(ds.Rows(0)("DailyNumber")) Then
                    DailyNumber = ds.Rows(0)("DailyNumber")
                End If

                ' The order ID uses "-4-", for example 38-4-1205 for daily number 38.
                ModifierText = ModifierText & "<ID>" & DailyNumber & "-4-" & invoice_id & "</ID>" & vbNewLine
                ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                ModifierText = ModifierText & "<OrderStatus>1</OrderStatus>" & vbNewLine
                ModifierText = ModifierText & "<OrderType>" & OrderType & "</OrderType>" & vbNewLine

                ModifierText = ModifierText & "<ServerName>" & My.Settings.RegisterSetup_LastUserName & "</ServerName>" & vbNewLine

                If Not Convert.IsDBNull(ds.Rows(0)("NOTES")) Then
                    ' The notes come from the first row and are escaped before being placed in S0.
                    Dim NOTES As String = System.Security.SecurityElement.Escape(CStr(ds.Rows(0)("Notes")))
                    ModifierText = ModifierText & "<OrderMessages>" & vbNewLine
                    ModifierText = ModifierText & "<Count>1</Count>" & vbNewLine
                    ModifierText = ModifierText & "<S0>" & NOTES & "</S0>" & vbNewLine
                    ModifierText = ModifierText & "</OrderMessages>" & vbNewLine
                End If


                For i = 0 To ds.Rows.Count - 1

                    If Not Convert.IsDBNull(ds.Rows(i)("InvoiceDetailID")) Then
                        DtlID = ds.Rows(i)("InvoiceDetailID")
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("KDSDescription")) Then
                        KDSDesc = System.Security.SecurityElement.Escape(CStr(ds.Rows(i)("KDSDescription")))
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("Category")) Then
                        Category = ds.Rows(i)("Category")
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("Qty")) Then
                        Qty = ds.Rows(i)("Qty")
                    End If

                    If Not Convert.IsDBNull(ds.Rows(i)("ItemType")) Then
                        ItemType = ds.Rows(i)("ItemType")
                    End If
                    If Not Convert.IsDBNull(ds.Rows(i)("Guest")) Then
                        ' The guest is escaped for the PreModifier. When it is null, the value
                        ' carries over from the previous row.
                        Guest = System.Security.SecurityElement.Escape(CStr(ds.Rows(i)("Guest")))
                    End If

                    If ItemType = "Standard" Then 'standard then GUest/Item
                        If Category = "1" Then

                            If ModifierText.Trim.EndsWith("</Condiment>") = True Then
                                If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If
                            ' A previous Standard row means an Item may still be open. Since Items
                            ' here end with </PreModifier>, this check is what closes consecutive
                            ' Items.
                            If lastCategory = "Standard" Then
                                If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If

                            If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                                If ModifierText.Trim.EndsWith("<Color  BG=""35"" FG=""239""></Color>") = True Then
                                    ModifierText = ModifierText & "</Item>" & vbNewLine
                                End If
                            End If

                            ModifierText = ModifierText & "<Item>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Quantity>" & Qty & "</Quantity>" & vbNewLine

                            ModifierText = ModifierText & "<Color  BG=""35"" FG=""239""></Color>" & vbNewLine
                            ' The single guest string is attached to the Item, matching the Count
                            ' of 1.
                            ModifierText = ModifierText & "<PreModifier>" & vbNewLine
                            'Add Guest Seating
                            ModifierText = ModifierText & "<Count>1</Count>" & vbNewLine
                            ModifierText = ModifierText & "<S0>" & Guest & "</S0>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""224"" FG=""239""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</PreModifier>" & vbNewLine

                            lastCategory = "Standard"


                        End If

                    Else

                        ' The condiment colours for categories 2 to 8 are identical to those in
                        ' KDSXMLPrep. Only the Category text differs.
                        If Category = "2" Then


                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""15"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"


                        End If

                        If Category = "3" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""3"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "4" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""31"" FG=""4""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "5" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""17"" FG=""35""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "6" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""48"" FG=""71""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "7" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""185"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                        If Category = "8" Then

                            ModifierText = ModifierText & "<Condiment>" & vbNewLine
                            ModifierText = ModifierText & "<ID>" & DtlID & "</ID>" & vbNewLine
                            ModifierText = ModifierText & "<TransType>1</TransType>" & vbNewLine
                            ModifierText = ModifierText & "<Name>" & KDSDesc & "</Name>" & vbNewLine
                            ModifierText = ModifierText & "<Category>Monitor4</Category>" & vbNewLine
                            ModifierText = ModifierText & "<Color  BG=""5"" FG=""224""></Color>" & vbNewLine
                            ModifierText = ModifierText & "</Condiment>" & vbNewLine
                            lastCategory = "QTY"

                        End If

                    End If

                    lastCategory = ItemType

                Next
                ' Any Item still open after the last row is closed, unless the text still ends at
                ' the header.
                If ModifierText.Trim.EndsWith("</Condiment>") = False Or ModifierText.Trim.EndsWith("</Item>") = False Then
                    If ModifierText.Trim.EndsWith("</Item>") = False And ModifierText.Trim.EndsWith("</ServerName>") = False And ModifierText.Trim.EndsWith("</OrderMessages>") = False Then
                        ModifierText = ModifierText & "</Item>" & vbNewLine
                    End If

                End If
                ModifierText = ModifierText & "</Order>" & vbNewLine
                ModifierText = ModifierText & "</Transaction>" & vbNewLine

                ' Without any Item, no "-4-" file is written, but KDSXMLALL still receives the
                ' table.
                If ModifierText.Trim.Contains("<Item>") = False Then
                    Call KDSXMLALL(ds)
                    Exit Sub
                End If

                Dim dirpath As String
                dirpath = My.Settings.KDSdumpPath
                Dim filename As String = DailyNumber & "-4-" & invoice_id & ".XML"

                ' An existing "-4-" file for the same daily number and invoice is overwritten.
                Dim writer As New StreamWriter(dirpath & "\\" & filename, False)
                writer.Write(ModifierText)
                writer.Close()

                'back of house
                Call KDSXMLALL(ds)

            End If
        Catch ex As Exception
            ' Exceptions are shown and end this method. KDSXMLALL is skipped if the failure
            ' happens before its call.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
End Namespace
