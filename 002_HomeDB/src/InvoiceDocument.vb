' Builds an invoice as a Word document through COM automation, then optionally prints it and saves
' it to a folder. The constructor stores the invoice number, date, export choice and folder, and
' immediately starts Word with a blank document. Callers then set CustomerName and InvoiceLines
' before calling AddValues. AddValues appends a header table, title paragraphs, a line-item table
' with a total row and a page-numbered footer, then prints and saves. Its Finally block closes
' Word whether or not that work succeeds, so each instance yields at most one document.
Imports Microsoft.Office.Interop.Word
Imports Word = Microsoft.Office.Interop.Word
Imports System.Runtime.InteropServices
Namespace HomeDB
Public Class InvoiceDocument

#Region " Declarations "

    ''' <summary>
    ''' Set in OpenDocument; AddValues writes to the same document through ActiveDocument, since the
    ''' newly added document is the active one in this Word instance.
    ''' </summary>
    Private _DocumentContent As Word.Document
    Private _ApplicationInstance As Application
    ''' <summary>
    ''' Each entry must have the form "label||detail~amount", for example "Walk||Monday~12.50";
    ''' AddValues indexes both parts without checking, so an entry missing "~" or "||" throws an
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private _InvoiceLines() As String

    Private _InvoiceNumber As Integer
    Private _InvoiceDate As Date
    Private _CustomerName As String
    ''' <summary>
    ''' Printing happens only for PrintAndSave; whether the file is saved depends on _SaveFolder
    ''' alone.
    ''' </summary>
    Private _Print As RRInvoice.ExportMethod
    ''' <summary>
    ''' An empty string skips saving; a trailing backslash is accepted and trimmed in AddValues.
    ''' </summary>
    Private _SaveFolder As String

#End Region

#Region " Public Properties "
    Public Property CustomerName() As String
        Get
            Return _CustomerName
        End Get
        Set(ByVal value As String)
            _CustomerName = value
        End Set
    End Property
    Public ReadOnly Property DocumentContent() As Word.Document
        Get
            Return _DocumentContent
        End Get
    End Property

    Public ReadOnly Property ApplicationInstance() As Application
        Get
            Return _ApplicationInstance
        End Get
    End Property

    Public Property InvoiceLines() As String()
        Get
            Return _InvoiceLines
        End Get
        Set(ByVal value As String())
            _InvoiceLines = value
        End Set
    End Property

#End Region

    Public Sub New(ByVal InvoiceNo As Integer, ByVal InvoiceDate As Date, ByVal Print As RRInvoice.ExportMethod, ByVal SaveFolder As String)
        _InvoiceNumber = InvoiceNo
        _InvoiceDate = InvoiceDate
        _Print = Print
        _SaveFolder = SaveFolder
        ' Word is started here, so every instance owns a running Word process until CloseDocument
        ' runs.
        Me.OpenDocument()
    End Sub

#Region " Public Methods "

    Public Sub OpenDocument()
        Dim c As String = ""

        ' CreateObject starts a new Word process rather than reusing the caller's, and
        ' Documents.Add gives it one blank document to build into.
        _ApplicationInstance = CType(CreateObject("Word.Application"), Application)
        _DocumentContent = _ApplicationInstance.Documents.Add

        Try


        Catch ex As COMException
        End Try
    End Sub

    Public Sub CloseDocument()
        ' Closes the document and turns off the references to the document
        ' and application.
        _DocumentContent.Close(WdSaveOptions.wdDoNotSaveChanges)
        _DocumentContent = Nothing
        ' Quit ends the Word process; the fields are then Nothing, so any later call to AddValues,
        ' SaveDocument or CloseDocument throws a NullReferenceException.
        _ApplicationInstance.Quit()
        _ApplicationInstance = Nothing
    End Sub

    Public Sub SaveDocument(ByVal Path As String)
        ' Saves the document.
        _DocumentContent.SaveAs(Path)
    End Sub

    ''' <summary>
    ''' CustomerName and InvoiceLines must be set first; a Nothing InvoiceLines throws when its
    ''' Length is read. The Finally block still closes Word, so a failure part-way leaves nothing
    ''' saved.
    ''' </summary>
    Public Sub AddValues(ByVal Discount As Decimal)

        Dim c As Object

        Try

        Dim Paragraphs As Paragraphs = _ApplicationInstance.ActiveDocument.Content.Paragraphs
        ' Adds a Paragraph object.
        Dim MyPara1 As Paragraph = Paragraphs.Add()


        ' Creates a Table object, across which I will enter in info
        Dim TableHeader As Word.Table = _ApplicationInstance.ActiveDocument.Tables.Add(MyPara1.Range, 1, 2)
        ' Sets the spacing after the paragraph.
        TableHeader.Range.ParagraphFormat.SpaceAfter = 6
        ' The logo path is built from the current user's Documents folder; if the file is absent
        ' AddPicture throws and the whole invoice is abandoned.
        Dim shp As InlineShapes = TableHeader.Cell(1, 1).Range.InlineShapes
        Dim FilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\HomeDB\Happy Tails\Resources\HT Logo.bmp"
        shp.AddPicture(FilePath)
        TableHeader.Cell(1, 2).Range.Text = "Invoice No : " & CStr(_InvoiceNumber)
        With TableHeader.Cell(1, 1).Range
            .Font.Name = "Verdana"
            .Font.Size = 8
            .ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphLeft

        End With
        With TableHeader.Cell(1, 2).Range
            .Font.Name = "Verdana"
            .Font.Size = 8
            .ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphRight
        End With

        ' Inserts the new paragraph after the first table.
        TableHeader.Range.InsertParagraphAfter()

        ' Adds a Paragraph object.
        Dim Para2 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        ' Paragraphs.Add appends at the end of the document, and each InsertParagraphAfter keeps
        ' the next added paragraph from sharing this one's text and formatting.
        Para2.Range.Text = "Happy Tails"

        ' Sets the text alignment to the constant wdAlignParagraphCenter.
        Para2.Alignment = WdParagraphAlignment.wdAlignParagraphCenter
        Para2.Range.Font.Name = "Verdana"
        Para2.Range.Font.Size = 12
        Para2.Range.Font.Italic = True
        ' Inserts the new paragraph after the new paragraph and the table.
        Para2.Range.InsertParagraphAfter()
        Dim Para3 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        Para3.Range.Text = "INVOICE"
        Para3.Alignment = WdParagraphAlignment.wdAlignParagraphCenter
        Para3.Range.Font.Name = "Verdana"
        Para3.Range.Font.Size = 12
        Para3.Range.Font.Bold = True
        Para3.Range.Font.Italic = False
        Para3.Range.InsertParagraphAfter()

        Dim Para4 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        Para4.Range.Text = "For: " & _CustomerName
        Para4.Alignment = WdParagraphAlignment.wdAlignParagraphCenter
        Para4.Range.Font.Name = "Verdana"
        Para4.Range.Font.Size = 10
        Para4.Range.Font.Bold = True
        Para4.Range.Font.Italic = False
        Para4.Range.InsertParagraphAfter()

        Dim Para5 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        ' Blank paragraph used only as vertical spacing before the item table.
        Para5.Range.Text = ""
        Para5.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
        Para5.Range.Font.Name = "Verdana"
        Para5.Range.Font.Size = 8
        Para5.Range.Font.Bold = True
        Para5.Range.Font.Italic = False
        Para5.Range.InsertParagraphAfter()

        Dim Para6 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()

        ' Creates a Table object, across which I will enter in info
        Dim TableDet As Word.Table = _ApplicationInstance.ActiveDocument.Tables.Add(Para6.Range, _InvoiceLines.Length + 1, 2)
        ' Sets the spacing after the paragraph.
        TableDet.Range.ParagraphFormat.SpaceAfter = 6
        ' Splits the table's full width 1:3. For example, columns of 225 and 225 give W = 450,
        ' column 2 = 112.5 and column 1 = 337.5.
        Dim W As Integer = CInt(TableDet.Columns(1).Width + TableDet.Columns(2).Width)
        TableDet.Columns(2).Width = W / 4
        TableDet.Columns(1).Width = W - TableDet.Columns(2).Width
        Dim total As Decimal
        ' Row r holds entry r - 1; the extra row after the loop holds the total.
        For r As Integer = 1 To _InvoiceLines.Length
            ' For "Walk||Monday~12.50", ItemValue is {"Walk||Monday", "12.50"} and ItemText is
            ' {"Walk", "Monday"}, so the row reads "Walk :  Monday" and 12.50 in currency format.
            Dim ItemValue() As String = Split(_InvoiceLines(r - 1), "~", , vbBinaryCompare)
            Dim ItemText() As String = Split(ItemValue(0), "||")
            TableDet.Cell(r, 1).Range.Text = ItemText(0) & " :  " & ItemText(1)
            ' Case-insensitive match; "Discount Applied||10%" is written as "Discount Applied10%",
            ' without the " :  " separator.
            If ItemText(0).ToLower.Contains("discount applied") = True Then
                TableDet.Cell(r, 1).Range.Text = ItemText(0) & ItemText(1)
            End If
            ' Format treats the numeric string as a number and renders it in the current culture's
            ' currency format.
            TableDet.Cell(r, 2).Range.Text = Format(ItemValue(1), "Currency")
            With TableDet.Cell(r, 1).Range
                .Font.Name = "Verdana"
                .Font.Bold = False
                .Font.Size = 10
                .ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
            End With
            With TableDet.Cell(r, 2).Range
                .Font.Name = "Verdana"
                .Font.Bold = False
                .Font.Size = 10
                .ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphRight
            End With
            ' The bottom border is drawn only on the last item row, separating the items from the
            ' total row below it.
            If r = _InvoiceLines.Length Then
                TableDet.Cell(r, 1).Borders(WdBorderType.wdBorderBottom).Visible = True
                TableDet.Cell(r, 1).Borders(WdBorderType.wdBorderBottom).LineStyle = WdLineStyle.wdLineStyleSingle
                TableDet.Cell(r, 2).Borders(WdBorderType.wdBorderBottom).Visible = True
                TableDet.Cell(r, 2).Borders(WdBorderType.wdBorderBottom).LineStyle = WdLineStyle.wdLineStyleSingle
            End If
            ' The amount string is converted implicitly to Decimal, so a non-numeric amount throws
            ' here. A discount line adds to the total only with whatever sign its amount carries.
            total += ItemValue(1)
        Next
        ' With an empty InvoiceLines array the table has one row, the loop is skipped, and this
        ' row shows a total of zero.
        TableDet.Cell(_InvoiceLines.Length + 1, 1).Range.Text = ""
        TableDet.Cell(_InvoiceLines.Length + 1, 2).Range.Text = "Total : " & Format(total, "Currency")
        With TableDet.Cell(_InvoiceLines.Length + 1, 1).Range
            .Font.Name = "Verdana"
            .Font.Bold = True
            .Font.Size = 10
            .ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
        End With
        With TableDet.Cell(_InvoiceLines.Length + 1, 2).Range
            .Font.Name = "Verdana"
            .Font.Bold = True
            .Font.Size = 10
            .ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphRight
        End With
        ' Inserts the new paragraph after the table.
        TableDet.Range.InsertParagraphAfter()

        ' Adds a Paragraph object.
        Dim Para7 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        Para7.Range.Text = "Please make cheques payable to J Smith"

        Para7.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
        Para7.Range.Font.Name = "Verdana"
        Para7.Range.Font.Size = 8
        Para7.Range.Font.Bold = True
        Para7.Range.Font.Italic = False
        ' Inserts the new paragraph after the new paragraph and the table.
        Para7.Range.InsertParagraphAfter()
        Dim Para8 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        Para8.Range.Text = ""
        Para8.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
        Para8.Range.Font.Name = "Verdana"
        Para8.Range.Font.Size = 8
        Para8.Range.Font.Bold = True
        Para8.Range.Font.Italic = False
        Para8.Range.InsertParagraphAfter()

        Dim Para9 As Paragraph = _ApplicationInstance.ActiveDocument.Content.Paragraphs.Add()
        Para9.Range.Text = "Notes"
        Para9.Alignment = WdParagraphAlignment.wdAlignParagraphLeft
        Para9.Range.Font.Name = "Verdana"
        Para9.Range.Font.Size = 8
        Para9.Range.Font.Bold = True
        Para9.Range.Font.Italic = False
        Para9.Range.InsertParagraphAfter()

        ' Right-aligns the primary footer of the first section, where the page numbering below is
        ' typed.
        Dim myHeaderRange As Range = _ApplicationInstance.ActiveDocument.Sections(1).Footers(WdHeaderFooterIndex.wdHeaderFooterPrimary).Range
        myHeaderRange.ParagraphFormat.Alignment = WdParagraphAlignment.wdAlignParagraphRight
        ' Insert page number and page total.
        _ApplicationInstance.ActiveWindow.ActivePane.View.SeekView = WdSeekView.wdSeekCurrentPageFooter
        ' SeekView has moved the selection into the footer, so the alignment, font and typed text
        ' below land there and not in the body.
        _ApplicationInstance.Selection.Paragraphs.Alignment = WdParagraphAlignment.wdAlignParagraphRight
        _ApplicationInstance.ActiveWindow.Selection.Font.Name = "Arial"
        _ApplicationInstance.ActiveWindow.Selection.Font.Size = 8
        _ApplicationInstance.ActiveWindow.Selection.TypeText(vbTab)
        _ApplicationInstance.ActiveWindow.Selection.TypeText(vbTab)
        _ApplicationInstance.ActiveWindow.Selection.TypeText("Page ")
        ' The PAGE and NUMPAGES fields make the footer read, for example, "Page 2 of 3" and update
        ' as pages change.
        c = WdFieldType.wdFieldPage
        _ApplicationInstance.ActiveWindow.Selection.Fields.Add(_ApplicationInstance.Selection.Range, c)
        _ApplicationInstance.ActiveWindow.Selection.TypeText(" of ")
        c = WdFieldType.wdFieldNumPages
        _ApplicationInstance.ActiveWindow.Selection.Fields.Add(_ApplicationInstance.Selection.Range, c)
        ' Returns the selection to the body so later operations target the main document.
        _ApplicationInstance.ActiveWindow.ActivePane.View.SeekView = WdSeekView.wdSeekMainDocument

        If _Print = RRInvoice.ExportMethod.PrintAndSave Then
            ' Prints to Word's default printer before any save.
            _ApplicationInstance.PrintOut()
        End If
        If _SaveFolder <> "" Then
            ' Removes one trailing backslash so the join below adds exactly one. For example,
            ' "C:\Invoices\" becomes "C:\Invoices".
            If _SaveFolder.EndsWith("\") Then _SaveFolder = _SaveFolder.Substring(0, _SaveFolder.Length - 1)
            If IO.Directory.Exists(_SaveFolder) = False Then IO.Directory.CreateDirectory(_SaveFolder)
            ' The file name combines the culture-dependent long date and the customer name.
            ' Characters in either that are invalid in file names make SaveAs throw, which skips
            ' the save but still closes Word.
            _ApplicationInstance.ActiveDocument.SaveAs(_SaveFolder & "\" & _InvoiceDate.ToLongDateString & "_" & _CustomerName & ".doc")
        End If
        Finally
        ' Runs on success and on failure; CloseDocument discards unsaved changes and quits Word,
        ' ending this instance's use.
        CloseDocument()
        End Try
    End Sub

#End Region

End Class
End Namespace
