' Stand-in for ComponentOne Reports (C1.C1Report): loads the report definition XML the code names, runs its record source through System.Data.SqlClient and lays the rows out as plain text pages for the preview, the printer and RenderToFile; only the members the project calls.
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Namespace C1.C1Report

    Public Enum FileFormatEnum
        Text
        TextSinglePage
        SinglePageText
        TextOnePage
        HTML
        HTML5
        HTMLDivBased
        HTMLDrillDown
        HTMLPaged
        HTMLSimple
        HtmlImageLinks
        HtmlOffice
        HtmlShowAllContent
        NativeHTML
        XHTML
        PDF
        PDFEmbedFonts
        PDFSubset
        PdfDbcs
        PdfOptimized
        PdfOptimizedText
        PdfXCompliant
        NativePDF
        TextPdf
        RTF
        RTFLabels
        Excel
        XLS
        OpenXml
        TIFF
        CompressedMetafile
        MetafileCompressed
        Xps
    End Enum

    Public Enum OrientationEnum
        Auto
        Portrait
        Landscape
    End Enum

    Public Class DataSource
        Public Property ConnectionString As String = ""
        Public Property RecordSource As String = ""
        Public Property Filter As String = ""
        Public Property CommandTimeOut As Integer = 30
    End Class

    Public Class Layout
        Public Property Orientation As OrientationEnum
    End Class

    Public Class Field
        Public Property Name As String
        ''' <summary>The field's expression or caption from the definition.</summary>
        Public Property Text As String
        ''' <summary>A value the code sets; it is printed in the report's heading.</summary>
        Public Property Value As Object
        Public Property Visible As Boolean = True
        Public Property Picture As Object
        Public Property Subreport As C1Report
    End Class

    Public Class FieldCollection
        Inherits ObjectModel.KeyedCollection(Of String, Field)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(item As Field) As String
            Return item.Name
        End Function
    End Class

    ''' <summary>The report: definition, data source, fields, and the text pages it renders.</summary>
    Public Class C1Report
        Inherits Component
        Implements ISupportInitialize

        Private Const LinesPerPortraitPage As Integer = 60
        ' Characters of a line in 8 pt monospace that fit within the margins of the preview's and the printer's page.
        Private Const LineWidth As Integer = 80
        Private _definition As String
        Private _reportName As String
        Private _pages As List(Of String())
        Private _renderedFrom As String
        Private WithEvents _document As PrintDocument
        Private _printPage As Integer

        Public ReadOnly Property DataSource As New DataSource()
        Public ReadOnly Property Layout As New Layout()
        Public ReadOnly Property Fields As New FieldCollection()
        Public Property IsBusy As Boolean
        ''' <summary>Set to True to stop a rendering in progress.</summary>
        Public Property Cancel As Boolean

        ''' <summary>The definition XML (a Reports file's text); the report named by ReportName, or else the first, is loaded.</summary>
        Public Property ReportDefinition As String
            Get
                Return _definition
            End Get
            Set(value As String)
                _definition = value
                If Not String.IsNullOrEmpty(value) Then LoadFrom(XDocument.Parse(value), _reportName, False)
            End Set
        End Property

        Public Property ReportName As String
            Get
                Return _reportName
            End Get
            Set(value As String)
                _reportName = value
                If Not String.IsNullOrEmpty(_definition) Then LoadFrom(XDocument.Parse(_definition), value, False)
            End Set
        End Property

        ''' <summary>Loads report <paramref name="reportName"/> from the report definition file.</summary>
        Public Sub Load(fileName As String, reportName As String)
            Dim doc = XDocument.Load(fileName)
            _definition = doc.ToString()
            LoadFrom(doc, reportName, True)
        End Sub

        Private Sub LoadFrom(doc As XDocument, name As String, mustExist As Boolean)
            Dim reports = doc.Descendants("Report").ToList()
            Dim report = reports.FirstOrDefault(Function(r) String.Equals(CStr(r.Element("Name")), name, StringComparison.OrdinalIgnoreCase))
            If report Is Nothing Then
                If mustExist OrElse reports.Count = 0 Then Throw New ArgumentException("Report '" & name & "' was not found in the report definition.")
                report = reports(0)
            End If
            ReadReport(report, reports)
        End Sub

        Private Sub ReadReport(report As XElement, all As List(Of XElement))
            _reportName = CStr(report.Element("Name"))
            Dim source = report.Element("DataSource")
            DataSource.ConnectionString = If(CStr(source?.Element("ConnectionString")), "")
            DataSource.RecordSource = If(CStr(source?.Element("RecordSource")), "")
            DataSource.Filter = If(CStr(source?.Element("Filter")), "")
            Dim orientation = CStr(report.Element("Layout")?.Element("Orientation"))
            ' Anything but "2" or "Landscape", Auto included, becomes Portrait here, whereas the
            ' library's Auto picks landscape when the report is wider than the page.
            Layout.Orientation = If(orientation = "2" OrElse String.Equals(orientation, "Landscape", StringComparison.OrdinalIgnoreCase), OrientationEnum.Landscape, OrientationEnum.Portrait)
            Fields.Clear()
            For Each f In If(report.Element("Fields")?.Elements("Field"), Enumerable.Empty(Of XElement)())
                Dim field As New Field() With {.Name = CStr(f.Element("Name")), .Text = CStr(f.Element("Text"))}
                If String.IsNullOrEmpty(field.Name) OrElse Fields.Contains(field.Name) Then Continue For
                Dim subreport = f.Element("Subreport")
                If subreport IsNot Nothing Then
                    Dim inner = If(subreport.Element("Report"), all.FirstOrDefault(Function(r) String.Equals(CStr(r.Element("Name")), subreport.Value.Trim(), StringComparison.OrdinalIgnoreCase)))
                    If inner IsNot Nothing AndAlso inner IsNot report Then
                        field.Subreport = New C1Report()
                        field.Subreport.ReadReport(inner, all)
                    End If
                End If
                Fields.Add(field)
            Next
        End Sub

        ''' <summary>Runs the record source and lays out the pages.</summary>
        Public Sub Render()
            ' Render lays out plain text: the report name, the set field values, then the record
            ' source's rows as padded columns. The library instead draws the definition's sections
            ' and fields at their designed positions, fonts and sizes, so page breaks and page
            ' counts differ from the real report.
            IsBusy = True
            Cancel = False
            Try
                Dim lines As New List(Of String) From {If(_reportName, ""), New String("="c, Math.Max(10, If(_reportName, "").Length))}
                For Each f In Fields
                    If f.Visible AndAlso f.Value IsNot Nothing AndAlso f.Subreport Is Nothing Then lines.Add(f.Name & ": " & f.Value.ToString())
                Next
                lines.Add("")
                AddRows(lines)
                For Each f In Fields
                    ' Each subreport runs its whole record source once, after every main row, with
                    ' no link to the parent record; the library renders a subreport inside each
                    ' parent record it belongs to.
                    If f.Visible AndAlso f.Subreport IsNot Nothing AndAlso f.Subreport.DataSource.RecordSource <> "" Then
                        lines.Add("")
                        lines.Add("-- " & f.Name & " --")
                        f.Subreport.AddRows(lines)
                    End If
                Next
                lines = lines.SelectMany(Function(l) Enumerable.Range(0, Math.Max(1, (l.Length + LineWidth - 1) \ LineWidth)).Select(Function(i) l.Substring(i * LineWidth, Math.Min(LineWidth, l.Length - i * LineWidth)))).ToList()
                Dim perPage = If(Layout.Orientation = OrientationEnum.Landscape, LinesPerPortraitPage * 2 \ 3, LinesPerPortraitPage)
                _pages = New List(Of String())
                For i = 0 To lines.Count - 1 Step perPage
                    _pages.Add(lines.Skip(i).Take(perPage).ToArray())
                Next
                _renderedFrom = Source()
            Finally
                IsBusy = False
            End Try
        End Sub

        ''' <summary>Adds the rows of the record source as text columns, with the column names on top.</summary>
        Private Sub AddRows(lines As List(Of String))
            Dim table = Fetch()
            If table Is Nothing Then Return
            Dim rows = table.Select()
            If Not String.IsNullOrEmpty(DataSource.Filter) Then
                Try
                    rows = table.Select(System.Text.RegularExpressions.Regex.Replace(DataSource.Filter, "\b[A-Za-z_]\w*\.(?=[A-Za-z_\[])", ""))
                Catch ex As Exception
                    lines.Add("(filter not applied: " & ex.Message & ")")
                End Try
            End If
            Dim cells = rows.Select(Function(r) r.ItemArray.Select(AddressOf CellText).ToArray()).ToList()
            Dim names = table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
            Dim widths = names.Select(Function(n, i) Math.Min(40, Math.Max(n.Length, cells.Select(Function(r) r(i).Length).DefaultIfEmpty(0).Max()))).ToArray()
            Dim shown = Enumerable.Range(0, names.Length).ToList()
            ' A record wider than the page: the columns holding one value in every row go on top as "name: value" lines,
            ' and the others are wrapped onto as many lines a record as the page's width asks.
            If widths.Sum() + 2 * (widths.Length - 1) > LineWidth AndAlso cells.Count > 0 Then
                shown.RemoveAll(Function(i) cells.All(Function(r) r(i) = cells(0)(i)))
                lines.AddRange(Enumerable.Range(0, names.Length).Except(shown).Select(Function(i) names(i) & ": " & cells(0)(i)))
            End If
            Dim bands As New List(Of List(Of Integer))
            For Each i In shown
                If bands.Count = 0 OrElse bands.Last().Sum(Function(j) widths(j) + 2) + widths(i) > LineWidth Then bands.Add(New List(Of Integer))
                bands.Last().Add(i)
            Next
            lines.AddRange(bands.Select(Function(b) String.Join("  ", b.Select(Function(i) names(i).PadRight(widths(i)))).TrimEnd()))
            For Each r In cells
                If Cancel Then Exit For
                lines.AddRange(bands.Select(Function(b) String.Join("  ", b.Select(Function(i) If(r(i).Length > widths(i), r(i).Substring(0, widths(i)), r(i).PadRight(widths(i))))).TrimEnd()))
            Next
            lines.Add(rows.Length & " row(s)")
        End Sub

        Private Shared Function CellText(value As Object) As String
            If IsDBNull(value) OrElse value Is Nothing Then Return ""
            If TypeOf value Is Date Then Return CDate(value).ToString("g")
            If TypeOf value Is Decimal OrElse TypeOf value Is Double Then Return CDbl(value).ToString("0.00")
            Return value.ToString().Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>Runs the record source on the connection; OLE DB only keys of the connection string are left out.</summary>
        Private Function Fetch() As DataTable
            ' The connection goes through SqlClient, and every key that SqlConnectionStringBuilder
            ' rejects, such as an OLE DB Provider, is dropped. The library opens the connection
            ' string through OLE DB, so sources other than SQL Server that it reads fail or go
            ' elsewhere here.
            If String.IsNullOrWhiteSpace(DataSource.RecordSource) OrElse String.IsNullOrWhiteSpace(DataSource.ConnectionString) Then Return Nothing
            Dim given As New DbConnectionStringBuilder() With {.ConnectionString = DataSource.ConnectionString}
            Dim sql As New SqlConnectionStringBuilder()
            For Each key As String In given.Keys
                Try
                    sql(key) = given(key)
                Catch ex As ArgumentException
                End Try
            Next
            Dim query = DataSource.RecordSource.Trim()
            If Not System.Text.RegularExpressions.Regex.IsMatch(query, "^(SELECT|WITH|EXEC)\b", System.Text.RegularExpressions.RegexOptions.IgnoreCase) Then query = "SELECT * FROM " & query
            Dim table As New DataTable()
            Using connection As New SqlConnection(sql.ConnectionString), command As New SqlCommand(query, connection) With {.CommandTimeout = Math.Max(0, DataSource.CommandTimeOut)}
                connection.Open()
                Using reader = command.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            Return table
        End Function

        ' Rendered afresh, so the pages show the data source and field values as they are now.
        Friend Function RenderPages() As List(Of String())
            Render()
            Return _pages
        End Function

        ''' <summary>The pages rendered last (those a preview shows), or new ones when the report has changed since.</summary>
        Private Function RenderedPages() As List(Of String())
            If _pages Is Nothing OrElse _renderedFrom <> Source() Then Render()
            Return _pages
        End Function

        ''' <summary>What the pages are made from: definition, data source, layout and field values.</summary>
        Private Function Source() As String
            Return String.Join(vbLf, {_reportName, _definition, DataSource.ConnectionString, DataSource.RecordSource, DataSource.Filter, Layout.Orientation.ToString()}.Concat(
                               Fields.Select(Function(f) f.Name & ":" & f.Visible & ":" & Convert.ToString(f.Value) & If(f.Subreport Is Nothing, "", vbLf & f.Subreport.Source()))))
        End Function

        ''' <summary>A print document that prints the rendered pages.</summary>
        Public ReadOnly Property Document As PrintDocument
            Get
                If _document Is Nothing Then _document = New PrintDocument()
                Return _document
            End Get
        End Property

        Private Sub Document_BeginPrint(sender As Object, e As PrintEventArgs) Handles _document.BeginPrint
            _document.DefaultPageSettings.Landscape = Layout.Orientation = OrientationEnum.Landscape
            RenderedPages()
            _printPage = 0
        End Sub

        Private Sub Document_PrintPage(sender As Object, e As PrintPageEventArgs) Handles _document.PrintPage
            DrawPage(e.Graphics, _pages(_printPage), e.MarginBounds)
            _printPage += 1
            e.HasMorePages = _printPage < _pages.Count
        End Sub

        Friend Shared Sub DrawPage(g As Graphics, page As String(), bounds As Rectangle)
            Using font As New Font(FontFamily.GenericMonospace, 8)
                Dim y = bounds.Top
                For Each line In page
                    g.DrawString(line, font, Brushes.Black, bounds.Left, y)
                    y += font.Height
                Next
            End Using
        End Sub

        Public Sub Print()
            Document.Print()
        End Sub

        Public Sub PrintDialog()
            Using dialog As New PrintDialog() With {.Document = Document, .UseEXDialog = True}
                If dialog.ShowDialog() = DialogResult.OK Then Document.Print()
            End Using
        End Sub

        ''' <summary>Writes the rendered pages in the given format: text, HTML, PDF, RTF, an Excel XML workbook, or an image.</summary>
        Public Sub RenderToFile(fileName As String, format As FileFormatEnum)
            Dim pages = RenderedPages()
            Dim lines = pages.SelectMany(Function(p) p).ToList()
            Select Case format
                ' Every format receives the same monospaced text lines, while the library writes
                ' the report's drawn layout, fonts and graphics into each format.
                Case FileFormatEnum.HTML To FileFormatEnum.XHTML
                    File.WriteAllText(fileName, "<html><head><meta charset=""utf-8""><title>" & Net.WebUtility.HtmlEncode(_reportName) & "</title></head><body>" &
                                      String.Concat(pages.Select(Function(p) "<pre>" & Net.WebUtility.HtmlEncode(String.Join(vbLf, p)) & "</pre><hr>")) & "</body></html>", Encoding.UTF8)
                Case FileFormatEnum.PDF To FileFormatEnum.TextPdf
                    WritePdf(fileName, pages)
                Case FileFormatEnum.RTF, FileFormatEnum.RTFLabels
                    File.WriteAllText(fileName, "{\rtf1\ansi{\fonttbl{\f0\fmodern Courier New;}}\f0\fs16 " &
                                      String.Join("\page ", pages.Select(Function(p) String.Concat(p.Select(Function(l) RtfText(l) & "\par " & vbCrLf)))) & "}", Encoding.ASCII)
                Case FileFormatEnum.Excel, FileFormatEnum.XLS
                    File.WriteAllText(fileName, "<?xml version=""1.0""?><?mso-application progid=""Excel.Sheet""?><Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet""><Worksheet ss:Name=""Report""><Table>" &
                                      String.Concat(lines.Select(Function(l) "<Row><Cell><Data ss:Type=""String"">" & Security.SecurityElement.Escape(l) & "</Data></Cell></Row>")) & "</Table></Worksheet></Workbook>", Encoding.UTF8)
                Case FileFormatEnum.OpenXml
                    WriteXlsx(fileName, lines)
                ' Both metafile formats are saved as PNG, not as a metafile as in the library.
                ' TIFF and PNG alike come out as one tall image of every line, not one image per
                ' page.
                Case FileFormatEnum.TIFF, FileFormatEnum.CompressedMetafile, FileFormatEnum.MetafileCompressed
                    Using font As New Font(FontFamily.GenericMonospace, 8), bmp As New Bitmap(850, Math.Max(1, lines.Count) * font.Height + 40)
                        Using g = Graphics.FromImage(bmp)
                            g.Clear(Color.White)
                            DrawPage(g, lines.ToArray(), New Rectangle(20, 20, 810, bmp.Height - 40))
                        End Using
                        bmp.Save(fileName, If(format = FileFormatEnum.TIFF, ImageFormat.Tiff, ImageFormat.Png))
                    End Using
                Case Else
                    File.WriteAllText(fileName, String.Join(vbCrLf & vbFormFeed, pages.Select(Function(p) String.Join(vbCrLf, p))), Encoding.UTF8)
            End Select
        End Sub

        ''' <summary>An OpenXml (.xlsx) package with one sheet, one line of text a row.</summary>
        Private Shared Sub WriteXlsx(fileName As String, lines As List(Of String))
            Dim parts As New Dictionary(Of String, String) From {
                {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
                {"_rels/.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
                {"xl/workbook.xml", "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""Report"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
                {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
                {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>" &
                    String.Concat(lines.Select(Function(l) "<row><c t=""inlineStr""><is><t xml:space=""preserve"">" & Security.SecurityElement.Escape(l) & "</t></is></c></row>")) & "</sheetData></worksheet>"}}
            File.Delete(fileName)
            Using zip = IO.Compression.ZipFile.Open(fileName, IO.Compression.ZipArchiveMode.Create)
                For Each part In parts
                    Using w As New StreamWriter(zip.CreateEntry(part.Key).Open(), New UTF8Encoding(False))
                        w.Write(part.Value)
                    End Using
                Next
            End Using
        End Sub

        Private Shared Function RtfText(line As String) As String
            Dim sb As New StringBuilder()
            For Each ch In line
                Select Case ch
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(ch)
                    Case Is > ChrW(127) : sb.Append("\u").Append(AscW(ch)).Append("?"c)
                    Case Else : sb.Append(ch)
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>A PDF 1.4 file with one page per rendered page, set in Courier.</summary>
        Private Shared Sub WritePdf(fileName As String, pages As List(Of String()))
            Dim objects As New List(Of String) From {"<< /Type /Catalog /Pages 2 0 R >>", "", "<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"}
            Dim kids As New List(Of String)
            For Each page In pages
                Dim content As New StringBuilder("BT /F1 9 Tf 11 TL 36 806 Td")
                For Each line In page
                    content.Append(" (").Append(line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")).Append(") Tj T*")
                Next
                content.Append(" ET")
                objects.Add("<< /Length " & Encoding.GetEncoding(1252).GetByteCount(content.ToString()) & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & objects.Count & " 0 R >>")
                kids.Add(objects.Count & " 0 R")
            Next
            objects(1) = "<< /Type /Pages /Kids [" & String.Join(" ", kids) & "] /Count " & kids.Count & " >>"
            Dim enc = Encoding.GetEncoding(1252)
            Using out As New MemoryStream()
                Dim write = Sub(s As String)
                                Dim b = enc.GetBytes(s)
                                out.Write(b, 0, b.Length)
                            End Sub
                write("%PDF-1.4" & vbLf)
                Dim offsets As New List(Of Long)
                For i = 0 To objects.Count - 1
                    offsets.Add(out.Position)
                    write((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = out.Position
                write("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                File.WriteAllBytes(fileName, out.ToArray())
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
