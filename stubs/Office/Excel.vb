' Stand-in for the Excel interop library, written from the project's callers (XLExport.vb):
' workbooks, sheets and cell values are kept in memory, and SaveAs writes them as SpreadsheetML
' 2003 XML.
Namespace Microsoft.Office.Interop.Excel

    Public Enum XlFileFormat
        xlExcel8
        xlOpenXMLWorkbook
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
            Workbooks._List.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend _List As New List(Of Workbook)

        ''' <summary>
        ''' A new workbook holds one empty sheet, "Sheet1".
        ''' </summary>
        Public Function Add() As Workbook
            Dim Book As New Workbook
            Book.Sheets.Add()
            _List.Add(Book)
            Return Book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Sheets As New Sheets

        ''' <summary>
        ''' Writes every sheet, in order, as a Worksheet with one Row per sheet row and one Cell
        ''' per column, up to the last row and column that hold a value, whatever the FileFormat.
        ''' </summary>
        Public Sub SaveAs(ByVal Filename As Object, Optional ByVal FileFormat As Object = Nothing)
            Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
            ' The default namespace is declared last, so that the elements are written without a prefix.
            Dim Book As New XElement(ss + "Workbook", New XAttribute(XNamespace.Xmlns + "ss", ss), New XAttribute("xmlns", ss),
                From Sheet In Sheets._List Select New XElement(ss + "Worksheet", New XAttribute(ss + "Name", Sheet.Name),
                    New XElement(ss + "Table",
                        From R In Enumerable.Range(1, Sheet.LastRow) Select New XElement(ss + "Row",
                            From C In Enumerable.Range(1, Sheet.LastColumn) Select New XElement(ss + "Cell",
                                If(Sheet._Cells.ContainsKey((R, C)), New XElement(ss + "Data", New XAttribute(ss + "Type", "String"), CStr(Sheet._Cells((R, C)))), Nothing))))))
            Book.Save(CStr(Filename))
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable

        Friend _List As New List(Of Worksheet)
        Private _Made As Integer

        ''' <summary>
        ''' Adds a sheet after the others, named "Sheet" and the count of sheets made so far in
        ''' this workbook.
        ''' </summary>
        Public Function Add() As Worksheet
            _Made += 1
            Dim Sheet As New Worksheet(Me) With {.Name = "Sheet" & _Made}
            _List.Add(Sheet)
            Return Sheet
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _List.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Private _Sheets As Sheets
        ' Cell values by (row, column), both counted from 1.
        Friend _Cells As New Dictionary(Of (Integer, Integer), Object)

        Friend Sub New(ByVal Sheets As Sheets)
            _Sheets = Sheets
        End Sub

        Public Property Name As String

        ''' <summary>
        ''' The cells of an address such as "A1:C6" or "B2", or those from the first cell of Cell1
        ''' to the last of Cell2.
        ''' </summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                If Cell2 IsNot Nothing Then Return New Range(Me, DirectCast(Cell1, Range)._First, DirectCast(Cell2, Range)._Last)
                Dim Corners() As String = CStr(Cell1).Split(":"c)
                Return New Range(Me, Cell(Corners(0)), Cell(Corners(Corners.Length - 1)))
            End Get
        End Property

        ''' <summary>
        ''' The cell at Row and Column, both counted from 1.
        ''' </summary>
        Public ReadOnly Property Cells(ByVal Row As Integer, ByVal Column As Integer) As Range
            Get
                Return New Range(Me, (Row, Column), (Row, Column))
            End Get
        End Property

        Public Sub Delete()
            _Sheets._List.Remove(Me)
        End Sub

        Friend ReadOnly Property LastRow As Integer
            Get
                Return If(_Cells.Count = 0, 0, _Cells.Keys.Max(Function(K) K.Item1))
            End Get
        End Property

        Friend ReadOnly Property LastColumn As Integer
            Get
                Return If(_Cells.Count = 0, 0, _Cells.Keys.Max(Function(K) K.Item2))
            End Get
        End Property

        ' "C6" gives (6, 3): the letters count columns from A = 1, the digits are the row.
        Private Function Cell(ByVal Address As String) As (Integer, Integer)
            Dim Column As Integer
            Dim i As Integer
            Do While Char.IsLetter(Address(i))
                Column = Column * 26 + Asc(Char.ToUpper(Address(i))) - 64
                i += 1
            Loop
            Return (CInt(Address.Substring(i)), Column)
        End Function
    End Class

    Public Class Range
        Private _Sheet As Worksheet
        Friend _First As (Integer, Integer)
        Friend _Last As (Integer, Integer)

        Friend Sub New(ByVal Sheet As Worksheet, ByVal First As (Integer, Integer), ByVal Last As (Integer, Integer))
            _Sheet = Sheet
            _First = First
            _Last = Last
        End Sub

        ''' <summary>
        ''' A 2-D array fills the range from its top left cell, row by row; the parts of the array
        ''' that lie outside the range are left out.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(ByVal value As Object)
                Dim Values As Array = value
                For R As Integer = 0 To Math.Min(Values.GetLength(0), _Last.Item1 - _First.Item1 + 1) - 1
                    For C As Integer = 0 To Math.Min(Values.GetLength(1), _Last.Item2 - _First.Item2 + 1) - 1
                        _Sheet._Cells((_First.Item1 + R, _First.Item2 + C)) = Values.GetValue(Values.GetLowerBound(0) + R, Values.GetLowerBound(1) + C)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return Me
            End Get
        End Property

        ' The saved form keeps no column widths, so there is nothing to fit.
        Public Sub AutoFit()
        End Sub
    End Class

End Namespace
