' Represents one database as a folder whose subfolders are its tables, and keeps a Collection of
' Table objects in step with that folder on disk. The constructor makes the folder path end in a
' backslash. LoadTables then builds one Table per subfolder without reading any data, so
' LoadTableData must be called afterwards to fill each table's DataSet from its XML files.
' AddTable and DeleteTable change the disk and the collection together, asking for input or
' reporting problems through dialogs. SaveTables writes every table's DataSet back to its files.
Imports System.IO
Namespace HomeDB

Public Class Database

    ' ########################################
    ' ### Class variables and definitions
#Region "Class variables and definitions"
    Private _Name As String
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property
    ''' <summary>
    ''' Holds Table objects; a Microsoft.VisualBasic.Collection is 1-based, which the index loop in
    ''' DeleteTable relies on.
    ''' </summary>
    Private _Tables As Microsoft.VisualBasic.Collection
    Public Property Tables() As Microsoft.VisualBasic.Collection
        Get
            Return _Tables
        End Get
        Set(ByVal value As Microsoft.VisualBasic.Collection)
            _Tables = value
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
    ''' Linear, case-insensitive search by name that returns Nothing when no table matches, so
    ''' callers must check the result; for example, Table("Books") finds a table loaded from a
    ''' folder named books.
    ''' </summary>
    Public Function Table(ByVal TableName As String) As Table       ' This member doesn't back on any data
        For Each TempTable As Table In _Tables
            If TempTable.Name.ToLower = TableName.ToLower Then
                Return TempTable
            End If
        Next
        Return Nothing
    End Function
#End Region

    ' ########################################
    ' ### Class Constructors / Destructors
#Region "Class Constructors / Destructors"
    Public Sub New(ByVal DatabaseName As String, ByVal PathToFolder As String)
        _Name = DatabaseName
        _FolderPath = PathToFolder
        ' Later paths are built by appending a name directly to _FolderPath, so the trailing
        ' backslash is required: C:\Data\Home becomes C:\Data\Home\, and a table named Books is
        ' then found at C:\Data\Home\Books.
        If _FolderPath.EndsWith("\") = False Then
            _FolderPath = _FolderPath & "\"
        End If
        ' The collection must exist before LoadTables runs, because LoadTables begins by clearing
        ' it.
        _Tables = New Collection
        LoadTables()

    End Sub
#End Region

    ' ########################################
    ' ### Class functions and subroutines
#Region "Class functions and subroutines"
    Private Sub LoadTables()
        ' uses _folderpath to fill the collection of _tables
        _Tables.Clear()
        ' A missing folder leaves the collection empty rather than failing; each subfolder name
        ' becomes a table name, and that table's Data stays unset until LoadData runs.
        If Directory.Exists(_FolderPath) Then      ' Load Database table names
            Dim DbInfo As DirectoryInfo = New DirectoryInfo(_FolderPath)
            For Each TbInfo As DirectoryInfo In DbInfo.GetDirectories()
                Dim TableFolderPath As String = TbInfo.FullName
                Dim TableName As String = TbInfo.Name
                Dim NewTable As Table = New Table(TableName, TableFolderPath)
                _Tables.Add(NewTable)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Removes the table's folder recursively, including its .xsd and .xml files, then drops the
    ''' matching entry from the collection; returns False without changing anything if either path
    ''' part is empty or the folder is missing.
    ''' </summary>
    Public Function DeleteTable(ByRef TableToDelete As Table) As Boolean
        ' deletes the table with the specified name and removes it from _tables
        Dim tbName As String = TableToDelete.Name
        If _FolderPath = "" Or tbName = "" Then
            Return False
        End If
        If Directory.Exists(_FolderPath + tbName) Then
            Directory.Delete(_FolderPath + tbName, True)
        Else
            MessageBox.Show("An unexpected error occured while deleting the table.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Remove table from tables collection
        For i = 1 To _Tables.Count
            ' The loop runs from 1 to Count because the Collection is 1-based, and it matches
            ' names case-sensitively, unlike Table(); Exit For stops it right after Remove, before
            ' the shrunken collection is indexed again.
            If (CType(_Tables(i), Table).Name = TableToDelete.Name) Then
                _Tables.Remove(i)
                Exit For
            End If
        Next

        Return True
    End Function
    ''' <summary>
    ''' Asks for a name and rejects empty, existing or invalid-file-name input with a message. It
    ''' then writes an empty schema file and an empty data file for a DataSet holding one DataTable
    ''' named after the table. Finally it reads those files into a new Table, so the table is added
    ''' already loaded.
    ''' </summary>
    Public Function AddTable() As Boolean
        ' Creates the physical table and adds it to the table collection
        Dim ProposedName As String = InputBox("Please enter a name for your new table", "New Table")

        If ProposedName <> "" Then
            If Directory.Exists(_FolderPath + ProposedName) Then
                MessageBox.Show("This table already exists in the database. Please enter a different name.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            ElseIf ProposedName.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
                MessageBox.Show("The table name contains characters that are not allowed. Please enter a different name.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                Dim ds As DataSet = New DataSet
                Dim dt As DataTable
                dt = New DataTable(ProposedName)
                ds.Tables.Add(dt)
                If Directory.Exists(_FolderPath) Then
                    Directory.CreateDirectory(_FolderPath + ProposedName)
                    ds.WriteXmlSchema((_FolderPath + ProposedName + "\" + ProposedName + ".xsd"))
                    ds.WriteXml((_FolderPath + ProposedName + "\" + ProposedName + ".xml"))
                    Dim dbt As Table = New Table(ProposedName, _FolderPath + ProposedName)
                    dbt.LoadData()
                    _Tables.Add(dbt)
                Else
                    MessageBox.Show("An unexpected error occured while creating the new table.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Else
            MessageBox.Show("No table name entered", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If



        Return True
    End Function
    ''' <summary>
    ''' Each table must already have its Data filled by LoadData or AddTable, since SaveData writes
    ''' from that DataSet; any write failure surfaces as an exception rather than a False result.
    ''' </summary>
    Public Function SaveTables() As Boolean
        ' Serialise _tables to xml files
        For Each DbT As Table In _Tables
            DbT.SaveData()
        Next
        Return True
    End Function
    ''' <summary>
    ''' Replaces each table's DataSet with a fresh read of its files, so changes made in memory and
    ''' not yet saved are discarded.
    ''' </summary>
    Public Function LoadTableData() As Boolean
        ' Serialise xml files to _tables
        For Each DbT As Table In _Tables
            DbT.LoadData()
        Next
        Return True
    End Function
#End Region
    ' ########################################
    ' ### Class events
#Region "Class Events"
    ''' <summary>
    ''' HomeDBClient subscribes to this event for each database it loads and passes it on as its own
    ''' TablesChanged.
    ''' </summary>
    Public Event TablesChanged()
#End Region
End Class
End Namespace
