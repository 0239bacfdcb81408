' Manages the root folder that holds all databases, one subfolder per database, and keeps an array
' of Database objects built from that folder. LoadDatabases runs in the constructor and again
' after every add or delete, so the array is rebuilt from disk rather than patched in place.
' Creating and opening databases go through dialog forms. Each loaded database's TablesChanged
' event is forwarded as this class's own TablesChanged.
Imports System.IO
Namespace HomeDB

Public Class HomeDBClient
    ' The container for all the databases in the library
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
    ''' Stays Nothing when the root folder is missing or has no subfolders, so callers that
    ''' enumerate it must allow for that.
    ''' </summary>
    Private _Databases() As Database
    Public Property Databases() As Database()
        Get
            Return _Databases
        End Get
        Set(ByVal value As Database())
            _Databases = value
        End Set
    End Property
    Public Sub New(ByVal PathToFolder As String)
        _FolderPath = PathToFolder
        If _FolderPath.EndsWith("\") = False Then
            _FolderPath = _FolderPath & "\"
        End If
        LoadDatabases()
    End Sub
    Public Sub LoadDatabases()
        ' The reset makes AddToArray_Database start a fresh array; each Database constructor reads
        ' its table folders but no table data.
        _Databases = Nothing
        If Directory.Exists(_FolderPath) Then
            Dim DbInfo As DirectoryInfo = New DirectoryInfo(_FolderPath)
            For Each DatabaseInfo As DirectoryInfo In DbInfo.GetDirectories()
                Dim DbFolderPath As String = DatabaseInfo.FullName
                Dim DbName As String = DatabaseInfo.Name
                Dim TempDb As Database = New Database(DbName, DbFolderPath)
                GlobalClass.AddToArray_Database(TempDb, _Databases)
                AddHandler TempDb.TablesChanged, AddressOf Database_TablesChanged
            Next
        End If
    End Sub

    ' Create a new database and writes it on disk. MakeActive receives the new database if successful
    Public Function AddDatabase(Optional ByRef MakeActive As Database = Nothing) As Boolean
        ' The dialog itself creates the folder, and this method only reloads and looks up the new
        ' name; MakeActive is left unchanged if no loaded database name matches exactly.
        Dim NewDbDlg As NewDatabase
        Dim NewDbName As String = ""
        NewDbDlg = New NewDatabase(_FolderPath, NewDbName)
        If NewDbDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NewDbName = NewDbDlg.NewDatabaseName
            LoadDatabases()
            For Each Db As Database In _Databases
                If Db.Name = NewDbName Then
                    MakeActive = Db
                End If
            Next
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' On OK, the current database is closed through c before the reference switches to the
    ''' selected one and all its tables are read from XML; on cancel nothing changes and the result
    ''' is False.
    ''' </summary>
    Public Function OpenDatabase(ByRef CurrentDatabaseReference As Database, ByRef c As HomeDB) As Boolean
        Dim TempDb As DatabaseSelector = New DatabaseSelector(_FolderPath, _Databases)
        If TempDb.ShowDialog() = Windows.Forms.DialogResult.OK Then
            c.CloseDatabase()
            CurrentDatabaseReference = TempDb.SelectedDatabase
            CurrentDatabaseReference.LoadTableData()        ' xml to database
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Deletes the database folder and all its tables recursively, then rebuilds the array so the
    ''' deleted entry disappears; a caller still holding the Database object keeps a reference to
    ''' the removed database.
    ''' </summary>
    Public Function DeleteDatabase(ByRef DatabaseToDelete As Database) As Boolean
        ' deletes the Database with the specified name and reloads _Databases
        Dim DbName As String = DatabaseToDelete.Name
        If _FolderPath = "" Or DbName = "" Then
            Return False
        End If
        If Directory.Exists(_FolderPath + DbName) Then
            Directory.Delete(_FolderPath + DbName, True)
        Else
            MessageBox.Show("An unexpected error occured while creating the new table.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        LoadDatabases()
        Return True
    End Function
    ''' <summary>
    ''' Attached in LoadDatabases; it re-raises with no arguments, so listeners cannot tell which
    ''' database changed.
    ''' </summary>
    Private Sub Database_TablesChanged()
        RaiseEvent TablesChanged()
    End Sub
    Public Event TablesChanged()
End Class
End Namespace
