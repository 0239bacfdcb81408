' Represents one table stored as a folder holding Name.xsd and Name.xml, with its contents kept in
' a DataSet. The constructor only records the name and path, so LoadData must run before Data or
' SaveData is used.
Namespace HomeDB
Public Class Table
    Private _Name As String
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    Private _Data As DataSet
    Public Property Data() As DataSet
        Get
            Return _Data
        End Get
        Set(ByVal value As DataSet)
            _Data = value
        End Set
    End Property
    Private _RelatedTables() As DataSet
    Public Property RelatedTables() As DataSet()
        Get
            Return _RelatedTables
        End Get
        Set(ByVal value As DataSet())
            _RelatedTables = value
        End Set
    End Property
    Private _FolderPath As String
    Public Property FolderPath() As String
        Get
            Return _FolderPath
        End Get
        Set(ByVal value As String)
            _FolderPath = value
        End Set
    End Property
    ''' <summary>
    ''' Appends a trailing backslash so that file paths can be built as FolderPath &amp; name.
    ''' </summary>
    Public Sub New(ByVal TableName As String, ByVal PathToFolder As String)
        _Name = TableName
        _FolderPath = PathToFolder
        If _FolderPath.EndsWith("\") = False Then
            _FolderPath = _FolderPath & "\"
        End If
    End Sub
    ''' <summary>
    ''' The schema is read before the data so that columns get their declared types. DataSetName is
    ''' then set to the full path without extension, e.g. C:\Data\Home\Books\Books.
    ''' </summary>
    Public Sub LoadData()
        ' Deserialise XML to data
        _Data = New DataSet
        _Data.ReadXmlSchema(FolderPath & _Name & ".xsd")
        _Data.ReadXml(FolderPath & _Name & ".xml")
        _Data.DataSetName = FolderPath & _Name
    End Sub
    ''' <summary>
    ''' Overwrites both files with the current DataSet, writing the schema first, so the pair
    ''' matches what LoadData reads back.
    ''' </summary>
    Public Sub SaveData()
        ' Serialise data to xml
        _Data.WriteXmlSchema(FolderPath & _Name & ".xsd")
        _Data.WriteXml(FolderPath & _Name & ".xml")
    End Sub
End Class
End Namespace
