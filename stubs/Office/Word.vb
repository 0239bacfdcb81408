' Stand-in for the Word interop library, written from the project's callers (Document.vb in both
' parts, InvoiceDocument.vb): a document is plain text, read by Documents.Open and written by
' SaveAs; paragraphs, tables and cells add their text to it, and the layout members hold what is
' set.
Namespace Microsoft.Office.Interop.Word

    Public Enum WdAlertLevel
        wdAlertsNone
    End Enum

    Public Enum WdSaveOptions
        wdDoNotSaveChanges
    End Enum

    Public Enum WdFindWrap
        wdFindContinue
    End Enum

    Public Enum WdReplace
        wdReplaceAll
    End Enum

    Public Enum WdParagraphAlignment
        wdAlignParagraphLeft
        wdAlignParagraphCenter
        wdAlignParagraphRight
    End Enum

    Public Enum WdBorderType
        wdBorderBottom
    End Enum

    Public Enum WdLineStyle
        wdLineStyleSingle
    End Enum

    Public Enum WdHeaderFooterIndex
        wdHeaderFooterPrimary
    End Enum

    Public Enum WdSeekView
        wdSeekMainDocument
        wdSeekCurrentPageFooter
    End Enum

    Public Enum WdFieldType
        wdFieldPage
        wdFieldNumPages
    End Enum

    Public Class Application
        Private _Documents As Documents
        Private _Window As Window
        Friend _ActiveDocument As Document

        Public Sub New()
            _Documents = New Documents(Me)
            _Window = New Window(Me)
        End Sub

        Public ReadOnly Property Documents As Documents
            Get
                Return _Documents
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                Return _ActiveDocument
            End Get
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return _Window
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return _Window.Selection
            End Get
        End Property

        Public Property DisplayAlerts As WdAlertLevel

        ' There is no printer behind this stand-in.
        Public Sub PrintOut()
        End Sub

        ''' <summary>
        ''' Closes every document without saving it.
        ''' </summary>
        Public Sub Quit()
            _Documents._List.Clear()
            _ActiveDocument = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' What CreateObject("Word.Application") makes.
    ''' </summary>
    <System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Documents
        Private _Application As Application
        Friend _List As New List(Of Document)

        Friend Sub New(ByVal Application As Application)
            _Application = Application
        End Sub

        ''' <summary>
        ''' A new empty document, which becomes the active one.
        ''' </summary>
        Public Function Add() As Document
            Dim Doc As New Document(_Application)
            _List.Add(Doc)
            Doc.Activate()
            Return Doc
        End Function

        ''' <summary>
        ''' A document holding the file's text, each line a paragraph; it becomes the active one.
        ''' </summary>
        Public Function Open(ByVal FileName As Object) As Document
            If Not IO.File.Exists(FileName) Then Throw New System.Runtime.InteropServices.COMException("Cannot open " & FileName)
            Dim Doc As Document = Add()
            Doc.Content.Text = IO.File.ReadAllText(FileName).Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
            Return Doc
        End Function
    End Class

    Public Class Document
        Private _Application As Application
        Private _Content As Range
        Private _Tables As New Tables
        Private _Sections As New Sections(Me)
        ' The ranges whose texts, in order, make up the document: paragraphs and tables.
        Friend Pieces As New List(Of Range)

        Friend Sub New(ByVal Application As Application)
            _Application = Application
            _Content = New Range(Me) With {._Whole = True}
        End Sub

        Public ReadOnly Property Content As Range
            Get
                Return _Content
            End Get
        End Property

        Public Function Range() As Range
            Return _Content
        End Function

        Public ReadOnly Property Tables As Tables
            Get
                Return _Tables
            End Get
        End Property

        Public ReadOnly Property Sections As Sections
            Get
                Return _Sections
            End Get
        End Property

        Public Sub Activate()
            _Application._ActiveDocument = Me
        End Sub

        ''' <summary>
        ''' Writes the text of the document, one line for each paragraph.
        ''' </summary>
        Public Sub SaveAs(ByVal FileName As Object)
            IO.File.WriteAllText(FileName, _Content.Text.Replace(vbCr, vbCrLf))
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            ' SaveChanges is ignored, so closing never writes anything, whereas Word saves the
            ' document first when it is passed wdSaveChanges.
            _Application.Documents._List.Remove(Me)
            If _Application._ActiveDocument Is Me Then _Application._ActiveDocument = _Application.Documents._List.LastOrDefault()
        End Sub
    End Class

    ''' <summary>
    ''' A part of a document: the whole of it, a table, or a piece of text of its own (a paragraph,
    ''' a cell, a footer). vbCr ends a paragraph.
    ''' </summary>
    Public Class Range
        Friend _Document As Document
        Friend _Whole As Boolean
        Friend _Table As Table
        Friend _Text As String = ""
        Private _Font As New Font
        Private _ParagraphFormat As New ParagraphFormat
        Private _InlineShapes As New InlineShapes

        Friend Sub New(ByVal Document As Document)
            _Document = Document
        End Sub

        Public Property Text As String
            Get
                ' A document with no pieces gives an empty string here, whereas in Word a document
                ' always ends with a paragraph mark, so its Content.Text is never shorter than
                ' vbCr.
                If _Whole Then Return String.Concat(_Document.Pieces.Select(Function(P) P.Text))
                If _Table IsNot Nothing Then Return _Table.Text
                Return _Text
            End Get
            Set(ByVal value As String)
                If _Whole Then
                    _Document.Pieces.Clear()
                    _Document.Pieces.Add(New Range(_Document) With {._Text = value})
                Else
                    _Text = value
                End If
            End Set
        End Property

        ' The pieces of own text that this range covers.
        Friend Function Parts() As IEnumerable(Of Range)
            If _Whole Then Return _Document.Pieces.SelectMany(Function(P) P.Parts())
            If _Table IsNot Nothing Then Return _Table.Cells.Select(Function(C) C.Range)
            Return {Me}
        End Function

        ' Text after the range: added to its own text, or as a new piece after a table or at the
        ' end of the document.
        Friend Sub InsertAfter(ByVal Text As String)
            If _Whole Then
                _Document.Pieces.Add(New Range(_Document) With {._Text = Text})
            ElseIf _Table IsNot Nothing Then
                _Document.Pieces.Insert(_Document.Pieces.IndexOf(Me) + 1, New Range(_Document) With {._Text = Text})
            Else
                _Text &= Text
            End If
        End Sub

        Public Sub InsertParagraphAfter()
            InsertAfter(vbCr)
        End Sub

        Public ReadOnly Property Find As New Find(Me)

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return New Paragraphs(Me)
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return _Font
            End Get
        End Property

        Public ReadOnly Property ParagraphFormat As ParagraphFormat
            Get
                Return _ParagraphFormat
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return _InlineShapes
            End Get
        End Property
    End Class

    Public Class Find
        Private _Range As Range

        Friend Sub New(ByVal Range As Range)
            _Range = Range
        End Sub

        Public Property Text As String
        Public ReadOnly Property Replacement As New Replacement
        Public Property Forward As Boolean = True
        Public Property Wrap As WdFindWrap
        Public Property Format As Boolean
        Public Property MatchCase As Boolean
        Public Property MatchWholeWord As Boolean
        Public Property MatchWildcards As Boolean
        Public Property MatchSoundsLike As Boolean
        Public Property MatchAllWordForms As Boolean

        ' No formatting is searched for, so there is none to clear.
        Public Sub ClearFormatting()
        End Sub

        ''' <summary>
        ''' Looks for Text in the range, honouring MatchCase and MatchWholeWord; with
        ''' Replace:=wdReplaceAll every occurrence becomes Replacement.Text. Returns whether Text
        ''' was found. The arguments given are kept in the properties.
        ''' </summary>
        Public Function Execute(Optional ByVal FindText As Object = Nothing, Optional ByVal MatchCase As Object = Nothing, Optional ByVal MatchWholeWord As Object = Nothing,
                                Optional ByVal MatchWildcards As Object = Nothing, Optional ByVal MatchSoundsLike As Object = Nothing, Optional ByVal MatchAllWordForms As Object = Nothing,
                                Optional ByVal Forward As Object = Nothing, Optional ByVal Wrap As Object = Nothing, Optional ByVal Format As Object = Nothing,
                                Optional ByVal ReplaceWith As Object = Nothing, Optional ByVal Replace As Object = Nothing) As Boolean
            ' Only FindText, MatchCase, MatchWholeWord and ReplaceWith are kept. MatchWildcards,
            ' MatchSoundsLike, MatchAllWordForms, Forward, Wrap and Format are ignored, and the
            ' text is always matched literally, whereas Word reads wildcards when MatchWildcards
            ' is True.
            If FindText IsNot Nothing Then Me.Text = FindText
            If MatchCase IsNot Nothing Then Me.MatchCase = MatchCase
            If MatchWholeWord IsNot Nothing Then Me.MatchWholeWord = MatchWholeWord
            If ReplaceWith IsNot Nothing Then Replacement.Text = ReplaceWith

            Dim Pattern As String = System.Text.RegularExpressions.Regex.Escape(Me.Text)
            If Me.MatchWholeWord Then Pattern = "(?<!\w)" & Pattern & "(?!\w)"
            Dim Finder As New System.Text.RegularExpressions.Regex(Pattern, If(Me.MatchCase, System.Text.RegularExpressions.RegexOptions.None, System.Text.RegularExpressions.RegexOptions.IgnoreCase))
            Dim Found As Boolean
            ' Each piece of text is searched on its own, so a match cannot span two paragraphs or
            ' cells. The range is never moved onto the match, whereas Word's Execute redefines the
            ' range to the first match it finds.
            For Each Part As Range In _Range.Parts()
                If Finder.IsMatch(Part._Text) Then
                    Found = True
                    If Replace IsNot Nothing AndAlso Replace = WdReplace.wdReplaceAll Then Part._Text = Finder.Replace(Part._Text, Function(M) Replacement.Text)
                End If
            Next
            Return Found
        End Function
    End Class

    Public Class Replacement
        Public Property Text As String = ""

        Public Sub ClearFormatting()
        End Sub
    End Class

    Public Class Font
        Public Property Name As String
        Public Property Size As Single
        Public Property Bold As Boolean
        Public Property Italic As Boolean
    End Class

    Public Class ParagraphFormat
        Public Property Alignment As WdParagraphAlignment
        Public Property SpaceAfter As Single
    End Class

    ''' <summary>
    ''' The paragraphs of a range. Add starts a new paragraph at the end of the document.
    ''' </summary>
    Public Class Paragraphs
        Private _Range As Range

        Friend Sub New(ByVal Range As Range)
            _Range = Range
        End Sub

        Public Function Add() As Paragraph
            Dim Doc As Document = _Range._Document
            If Doc.Content.Text <> "" AndAlso Not Doc.Content.Text.EndsWith(vbCr) Then Doc.Content.InsertParagraphAfter()
            Dim Para As New Paragraph(New Range(Doc))
            Doc.Pieces.Add(Para.Range)
            Return Para
        End Function

        Public Property Alignment As WdParagraphAlignment
            Get
                Return _Range.ParagraphFormat.Alignment
            End Get
            Set(ByVal value As WdParagraphAlignment)
                _Range.ParagraphFormat.Alignment = value
            End Set
        End Property
    End Class

    Public Class Paragraph
        Private _Range As Range

        Friend Sub New(ByVal Range As Range)
            _Range = Range
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _Range
            End Get
        End Property

        Public Property Alignment As WdParagraphAlignment
            Get
                Return _Range.ParagraphFormat.Alignment
            End Get
            Set(ByVal value As WdParagraphAlignment)
                _Range.ParagraphFormat.Alignment = value
            End Set
        End Property
    End Class

    Public Class Tables
        Private _List As New List(Of Table)

        ''' <summary>
        ''' A table in the place of Range (a paragraph of the document), or at the document's end.
        ''' </summary>
        Public Function Add(ByVal Range As Range, ByVal NumRows As Integer, ByVal NumColumns As Integer) As Table
            Dim Doc As Document = Range._Document
            Dim NewTable As New Table(Doc, NumRows, NumColumns)
            Dim i As Integer = Doc.Pieces.IndexOf(Range)
            If i >= 0 Then Doc.Pieces(i) = NewTable.Range Else Doc.Pieces.Add(NewTable.Range)
            _List.Add(NewTable)
            Return NewTable
        End Function
    End Class

    ''' <summary>
    ''' Its text is its rows, one paragraph each, with a tab between cells.
    ''' </summary>
    Public Class Table
        ' The usable width of the page, in points, shared evenly by a new table's columns.
        Private Const PageWidth As Single = 432
        Private _Range As Range
        Private _Cells(,) As Cell
        Private _Columns As New Columns

        Friend Sub New(ByVal Doc As Document, ByVal NumRows As Integer, ByVal NumColumns As Integer)
            _Range = New Range(Doc) With {._Table = Me}
            ReDim _Cells(NumRows - 1, NumColumns - 1)
            For R As Integer = 0 To NumRows - 1
                For C As Integer = 0 To NumColumns - 1
                    _Cells(R, C) = New Cell(New Range(Doc))
                Next
            Next
            For C As Integer = 1 To NumColumns
                _Columns._List.Add(New Column With {.Width = PageWidth / NumColumns})
            Next
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _Range
            End Get
        End Property

        Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
            ' A row or column outside the table raises IndexOutOfRangeException here, where Word
            ' raises a COMException.
            Return _Cells(Row - 1, Column - 1)
        End Function

        Public ReadOnly Property Columns As Columns
            Get
                Return _Columns
            End Get
        End Property

        Friend ReadOnly Property Cells As IEnumerable(Of Cell)
            Get
                Return _Cells.Cast(Of Cell)()
            End Get
        End Property

        Friend ReadOnly Property Text As String
            Get
                Dim Rows As New List(Of String)
                For R As Integer = 0 To _Cells.GetLength(0) - 1
                    Dim Row As New List(Of String)
                    For C As Integer = 0 To _Cells.GetLength(1) - 1
                        Row.Add(_Cells(R, C).Range.Text)
                    Next
                    Rows.Add(String.Join(vbTab, Row))
                Next
                Return String.Join(vbCr, Rows)
            End Get
        End Property
    End Class

    Public Class Cell
        Private _Range As Range
        Private _Borders As New Borders

        Friend Sub New(ByVal Range As Range)
            _Range = Range
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _Range
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return _Borders
            End Get
        End Property
    End Class

    Public Class Columns
        Friend _List As New List(Of Column)

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Column
            Get
                Return _List(Index - 1)
            End Get
        End Property
    End Class

    Public Class Column
        Public Property Width As Single
    End Class

    Public Class Borders
        Private _Borders As New Dictionary(Of WdBorderType, Border)

        Default Public ReadOnly Property Item(ByVal Index As WdBorderType) As Border
            Get
                If Not _Borders.ContainsKey(Index) Then _Borders(Index) = New Border
                Return _Borders(Index)
            End Get
        End Property
    End Class

    Public Class Border
        Public Property Visible As Boolean
        Public Property LineStyle As WdLineStyle
    End Class

    ''' <summary>
    ''' The pictures added to a range. A picture file that does not exist fails.
    ''' </summary>
    Public Class InlineShapes
        Private _Files As New List(Of String)

        Public Sub AddPicture(ByVal FileName As String)
            If Not IO.File.Exists(FileName) Then Throw New System.Runtime.InteropServices.COMException("Cannot find " & FileName)
            ' The picture is only recorded: it adds no text to the range and nothing is returned,
            ' unlike Word's AddPicture, which also takes link, save and range arguments and
            ' returns the new InlineShape.
            _Files.Add(FileName)
        End Sub
    End Class

    ''' <summary>
    ''' A document has one section.
    ''' </summary>
    Public Class Sections
        Private _Section As Section

        Friend Sub New(ByVal Doc As Document)
            _Section = New Section(Doc)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Section
            Get
                ' Any index but 1 raises ArgumentOutOfRangeException, where Word raises a
                ' COMException for a section that does not exist.
                If Index <> 1 Then Throw New ArgumentOutOfRangeException("Index")
                Return _Section
            End Get
        End Property
    End Class

    Public Class Section
        Private _Footers As HeadersFooters

        Friend Sub New(ByVal Doc As Document)
            _Footers = New HeadersFooters(Doc)
        End Sub

        Public ReadOnly Property Footers As HeadersFooters
            Get
                Return _Footers
            End Get
        End Property
    End Class

    Public Class HeadersFooters
        Private _Doc As Document
        Private _Items As New Dictionary(Of WdHeaderFooterIndex, HeaderFooter)

        Friend Sub New(ByVal Doc As Document)
            _Doc = Doc
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As WdHeaderFooterIndex) As HeaderFooter
            Get
                If Not _Items.ContainsKey(Index) Then _Items(Index) = New HeaderFooter(New Range(_Doc))
                Return _Items(Index)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A footer's text is its own; it is not part of the text that SaveAs writes.
    ''' </summary>
    Public Class HeaderFooter
        Private _Range As Range

        Friend Sub New(ByVal Range As Range)
            _Range = Range
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _Range
            End Get
        End Property
    End Class

    Public Class Window
        Private _ActivePane As New Pane
        Private _Selection As Selection

        Friend Sub New(ByVal Application As Application)
            _Selection = New Selection(Application, Me)
        End Sub

        Public ReadOnly Property ActivePane As Pane
            Get
                Return _ActivePane
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return _Selection
            End Get
        End Property
    End Class

    Public Class Pane
        Public ReadOnly Property View As New View
    End Class

    Public Class View
        Public Property SeekView As WdSeekView
    End Class

    ''' <summary>
    ''' Where typing goes: the end of the active document's first footer while the view is on
    ''' the footer, else the end of the active document.
    ''' </summary>
    Public Class Selection
        Private _Application As Application
        Private _Window As Window

        Friend Sub New(ByVal Application As Application, ByVal Window As Window)
            _Application = Application
            _Window = Window
        End Sub

        Public ReadOnly Property Range As Range
            Get
                If _Window.ActivePane.View.SeekView = WdSeekView.wdSeekCurrentPageFooter Then
                    Return _Application.ActiveDocument.Sections(1).Footers(WdHeaderFooterIndex.wdHeaderFooterPrimary).Range
                End If
                Return _Application.ActiveDocument.Content
            End Get
        End Property

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return Range.Paragraphs
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return Range.Font
            End Get
        End Property

        Public ReadOnly Property Fields As New Fields

        Public Sub TypeText(ByVal Text As String)
            ' The text always goes after the end of the range, whatever was selected, whereas Word
            ' types at the insertion point and replaces any selected text.
            Range.InsertAfter(Text)
        End Sub
    End Class

    ''' <summary>
    ''' A field is written as its code in braces, such as "{ PAGE }".
    ''' </summary>
    Public Class Fields
        Public Sub Add(ByVal Range As Range, ByVal Type As WdFieldType)
            Range.InsertAfter("{ " & Type.ToString().Substring("wdField".Length).ToUpper() & " }")
        End Sub
    End Class

End Namespace
