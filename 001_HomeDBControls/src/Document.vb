''' <summary>
''' Drives Word through COM interop to fill a template document. OpenDocument starts a new Word
''' instance and opens and activates the file. If Word raises a COMException, OpenDocument quits
''' that instance with alerts turned off, clears both references and rethrows. AddValues replaces
''' each "{Param}" placeholder in the active document with the value at the same index, so Values
''' needs at least as many entries as Params. SaveDocument writes the file to a new path, closes it
''' and quits Word silently. OpenDocument must run before AddValues or SaveDocument, and again after
''' each save, since those methods need the instance.
''' </summary>
Public Class Document


    Private _DocumentContent As Microsoft.Office.Interop.Word.Document
    Public ReadOnly Property DocumentContent() As Microsoft.Office.Interop.Word.Document
        Get
            Return _DocumentContent
        End Get
    End Property

    Private _ApplicationInstance As Microsoft.Office.Interop.Word.Application
    Public ReadOnly Property ApplicationInstance() As Microsoft.Office.Interop.Word.Application
        Get
            Return _ApplicationInstance
        End Get
    End Property

    Public Sub OpenDocument(ByVal Path As String)
        _ApplicationInstance = New Microsoft.Office.Interop.Word.ApplicationClass()

        Try
            _DocumentContent = _ApplicationInstance.Documents.Open(Path)
            _DocumentContent.Activate()
        Catch ex As System.Runtime.InteropServices.COMException
            _DocumentContent = Nothing
            _ApplicationInstance.DisplayAlerts = Microsoft.Office.Interop.Word.WdAlertLevel.wdAlertsNone
            _ApplicationInstance.Quit()
            _ApplicationInstance = Nothing
            Throw
        End Try

    End Sub

    Public Sub SaveDocument(ByVal Path As String)
        _DocumentContent.SaveAs(Path)
        _DocumentContent.Close()
        _DocumentContent = Nothing

        _ApplicationInstance.DisplayAlerts = Microsoft.Office.Interop.Word.WdAlertLevel.wdAlertsNone
        _ApplicationInstance.Quit()
        _ApplicationInstance = Nothing
    End Sub

    Public Sub AddValues(ByVal Params() As String, ByVal Values() As String)
        Dim range As Microsoft.Office.Interop.Word.Range = _ApplicationInstance.ActiveDocument.Range()

        Dim i As Integer
        For i = 0 To Params.Length - 1
            With range.Find
                .Text = "{" & Params(i) & "}"
                .Replacement.Text = Values(i)
                .Wrap = Microsoft.Office.Interop.Word.WdFindWrap.wdFindContinue

                .Execute(, , , , , , , , , , Microsoft.Office.Interop.Word.WdReplace.wdReplaceAll)
            End With

        Next
    End Sub
End Class
