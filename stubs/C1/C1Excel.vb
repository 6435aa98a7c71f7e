' Stand-in for ComponentOne Excel (C1.C1Excel): a workbook of sheets of cells, loaded from .xls/.xlsx files by the ExcelDataReader package (found by name at run time); only the members the project calls.
Imports System.ComponentModel
Imports System.IO

Namespace C1.C1Excel

    Public Enum XLAlignHorzEnum
        General
        Left
        Center
        Right
    End Enum

    Public Enum XLAlignVertEnum
        Top
        Center
        Bottom
    End Enum

    ''' <summary>Cell formatting, kept as values.</summary>
    Public Class XLStyle
        Public Sub New(book As C1XLBook)
        End Sub

        Public Property AlignHorz As XLAlignHorzEnum
        Public Property AlignVert As XLAlignVertEnum = XLAlignVertEnum.Bottom
        Public Property WordWrap As Boolean
        Public Property Format As String = ""
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Transparent
        Public Property BackColor As Color = Color.Transparent
        Public Property Rotation As Integer

        Private Shared ReadOnly Formats As String(,) = {{"C", "$#,##0.00"}, {"C2", "$#,##0.00"}, {"N", "#,##0.00"}, {"N2", "#,##0.00"}, {"P", "0.00%"}, {"d", "m/d/yyyy"}}

        ''' <summary>A .NET format string as an Excel number format.</summary>
        Public Shared Function FormatDotNetToXL(format As String) As String
            For i = 0 To Formats.GetLength(0) - 1
                If format = Formats(i, 0) Then Return Formats(i, 1)
            Next
            Return If(format, "")
        End Function

        ''' <summary>An Excel number format as a .NET format string.</summary>
        Public Shared Function FormatXLToDotNet(format As String) As String
            If String.Equals(format, "General", StringComparison.OrdinalIgnoreCase) Then Return ""
            For i = 0 To Formats.GetLength(0) - 1
                If format = Formats(i, 1) Then Return Formats(i, 0)
            Next
            Return If(format, "")
        End Function
    End Class

    Public Class XLCell
        Public Property Value As Object
        Public Property Style As XLStyle
    End Class

    ''' <summary>A row; a negative Height means the sheet's default height.</summary>
    Public Class XLRow
        Public Property Height As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Style As XLStyle
    End Class

    ''' <summary>A column; a negative Width means the sheet's default width.</summary>
    Public Class XLColumn
        Public Property Width As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Style As XLStyle
    End Class

    ''' <summary>Rows or columns of a sheet; reaching past the end adds new ones.</summary>
    Public Class XLCollection(Of T As New)
        Inherits ObjectModel.Collection(Of T)

        Friend Sub Reach(index As Integer)
            While Count <= index
                Add(New T())
            End While
        End Sub
    End Class

    Public Class XLSheet
        Private ReadOnly _cells As New Dictionary(Of Long, XLCell)

        Friend Sub New(book As C1XLBook, name As String)
            Me.Book = book
            Me.Name = name
        End Sub

        Public ReadOnly Property Book As C1XLBook
        Public Property Name As String
        Public ReadOnly Property Rows As New XLCollection(Of XLRow)
        Public ReadOnly Property Columns As New XLCollection(Of XLColumn)
        ''' <summary>In twips.</summary>
        Public Property DefaultRowHeight As Integer = 300
        ''' <summary>In twips.</summary>
        Public Property DefaultColumnWidth As Integer = 1440

        ''' <summary>The cell at (row, col), made when missing.</summary>
        Default Public ReadOnly Property Item(row As Integer, col As Integer) As XLCell
            Get
                Dim cell = GetCell(row, col)
                If cell Is Nothing Then
                    cell = New XLCell()
                    _cells(CLng(row) << 16 Or col) = cell
                    Rows.Reach(row)
                    Columns.Reach(col)
                End If
                Return cell
            End Get
        End Property

        ''' <summary>The cell at (row, col), or Nothing when it was never set.</summary>
        Public Function GetCell(row As Integer, col As Integer) As XLCell
            Dim cell As XLCell = Nothing
            _cells.TryGetValue(CLng(row) << 16 Or col, cell)
            Return cell
        End Function
    End Class

    Public Class XLSheetCollection
        Inherits ObjectModel.Collection(Of XLSheet)
        Public Property SelectedIndex As Integer
    End Class

    Public Class C1XLBook
        Inherits Component

        Public ReadOnly Property Sheets As New XLSheetCollection()
        Public Property DefaultFont As New Font("Arial", 10)

        Public Shared Function TwipsToPixels(twips As Double) As Integer
            Return CInt(twips / 15)
        End Function

        Public Sub Clear()
            Sheets.Clear()
            Sheets.SelectedIndex = 0
        End Sub

        ''' <summary>Reads every sheet's cell values from an .xls or .xlsx file.</summary>
        Public Sub Load(fileName As String)
            Dim factory = Type.GetType("ExcelDataReader.ExcelReaderFactory, ExcelDataReader", False)
            If factory Is Nothing Then Throw New NotSupportedException("Reading spreadsheets needs the ExcelDataReader package.")
            Clear()
            Using stream = File.OpenRead(fileName)
                Dim reader As Object = factory.GetMethod("CreateReader").Invoke(Nothing, New Object() {stream, Nothing})
                Try
                    Do
                        Dim sheet As New XLSheet(Me, CStr(reader.Name))
                        Dim row = 0
                        While reader.Read()
                            For col = 0 To CInt(reader.FieldCount) - 1
                                Dim value As Object = reader.GetValue(col)
                                If value IsNot Nothing Then sheet(row, col).Value = value
                            Next
                            row += 1
                        End While
                        Sheets.Add(sheet)
                    Loop While reader.NextResult()
                Finally
                    reader.Dispose()
                End Try
            End Using
        End Sub
    End Class
End Namespace
