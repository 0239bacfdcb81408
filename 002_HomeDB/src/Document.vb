' Drives Word through COM interop to fill in a document. OpenDocument starts a fresh Word instance
' and opens and activates a file, AddValues swaps placeholder words for values in the active
' document, and SaveDocument writes the result to a path and shuts Word down. The calls must come
' in that order, since AddValues and SaveDocument use the instance and document that OpenDocument
' stored.
Imports Microsoft.Office.Interop
Namespace HomeDB
Public Class Document
    Private _DocumentContent As Word.Document
    Public ReadOnly Property DocumentContent() As Word.Document
        Get
            Return _DocumentContent
        End Get
    End Property

    Private _ApplicationInstance As Word.Application
    Public ReadOnly Property ApplicationInstance() As Word.Application
        Get
            Return _ApplicationInstance
        End Get
    End Property
    Public Sub OpenDocument(ByVal Path As String)
        Dim strPath As String = ""

        _ApplicationInstance = New Word.Application
        Try
            _DocumentContent = _ApplicationInstance.Documents.Open(Path)
            _DocumentContent.Activate()
        Catch ex As System.Runtime.InteropServices.COMException
            ' On a COM failure the new Word instance keeps running and the document field keeps
            ' its earlier value.
            MessageBox.Show("Error accessing Word document.")
        End Try
    End Sub

    Public Sub SaveDocument(ByVal Path As String)
        _DocumentContent.SaveAs(Path)
        _DocumentContent.Close()
        _DocumentContent = Nothing
        ' Alerts are switched off so that Quit does not stop on a prompt.
        _ApplicationInstance.DisplayAlerts = Word.WdAlertLevel.wdAlertsNone
        _ApplicationInstance.Quit()
        _ApplicationInstance = Nothing
    End Sub

    Public Sub AddValues(ByVal Params() As String, ByVal Values() As String)
        Dim objRange As Word.Range
        Dim intX As Integer

        objRange = _ApplicationInstance.ActiveDocument.Range

        ' Params(i) is replaced by Values(i), so Values needs at least as many entries as Params.
        For intX = 0 To Params.Length - 1
            With objRange.Find
                .ClearFormatting()
                .Replacement.ClearFormatting()
                .Text = Params(intX)
                .Replacement.Text = Values(intX)
                .Forward = True
                .Wrap = Word.WdFindWrap.wdFindContinue
                .Format = False
                .MatchCase = True
                ' Case-sensitive whole-word matching means a placeholder "Name" is not replaced
                ' inside "Names" or in "name".
                .MatchWholeWord = True
                .MatchWildcards = False
                .MatchSoundsLike = False
                .MatchAllWordForms = False
                .Execute(Replace:=Word.WdReplace.wdReplaceAll)
            End With
        Next intX

    End Sub
End Class
End Namespace
