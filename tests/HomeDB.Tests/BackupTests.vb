Imports HomeDB

''' <summary>
''' Options > Backup Database (copy to a folder, export to Excel) and Options > Restore Database,
''' driven through the main window on the home folder the tests run with.
''' </summary>
Public Class BackupTests
    Implements IDisposable

    Private Shared ReadOnly Home As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    Private Shared ReadOnly Backups As String = Home & "/Backups"
    Private Shared ReadOnly BackupFolder As String = Backups & "/Home - HomeDB Backup"
    Private ReadOnly Main As HomeDB.HomeDB
    ' Closes a window that nobody answers for 10 seconds, so that a test whose job shows an
    ' unexpected box fails through Check instead of waiting for ever.
    Private ReadOnly Watch As New Timer With {.Interval = 1000}
    Private Waiting As Form
    Private Since As Date

    Public Sub New()
        AddHandler Watch.Tick, Sub()
                                   Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f IsNot Main)
                                   If top IsNot Waiting Then
                                       Waiting = top
                                       Since = Now
                                   ElseIf top IsNot Nothing AndAlso Now - Since > TimeSpan.FromSeconds(10) Then
                                       If Ui.Failure Is Nothing Then Ui.Failure = New Exception("Nobody answered the window " & top.GetType().Name & " """ & top.Text & """")
                                       top.Close()
                                   End If
                               End Sub
        Watch.Start()
        If IO.Directory.Exists(Backups) Then IO.Directory.Delete(Backups, True)
        IO.Directory.CreateDirectory(Backups)
        ' Mono's file dialog opens in the Desktop folder when the folder it last used is gone.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Main = Ui.StartMainWindow()
        ' The database "Home": Books with two rows and Friends with one.
        Ui.NewDatabase(Main, "Home")
        AddTable("Books", {"Title", "Pages"}, {"Emma", 474}, {"Dune", 412})
        AddTable("Friends", {"Name", "Age"}, {"Ann", 31})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Dispose()
        Ui.CloseAll()
    End Sub

    Private Sub AddTable(ByVal name As String, ByVal columns As String(), ParamArray rows As Object()())
        Ui.AddTable(Main, name)
        Dim t As HomeDB.Table = Main.CurrentDatabase.Table(name)
        t.Data.Tables(0).Columns.Add(columns(0), GetType(String))
        t.Data.Tables(0).Columns.Add(columns(1), GetType(Integer))
        For Each r As Object() In rows
            t.Data.Tables(0).Rows.Add(r)
        Next
        t.SaveData()
    End Sub

    ''' <summary>Each table of the open database: its name, then its rows as text.</summary>
    Private Function Contents() As String()
        Return Main.CurrentDatabase.Tables.Cast(Of HomeDB.Table)().OrderBy(Function(t) t.Name).Select(
            Function(t) t.Name & ": " & String.Join("; ", t.Data.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(", ", r.ItemArray)))).ToArray()
    End Function

    ''' <summary>Picks the backup type in the Backup dialog and presses OK.</summary>
    Private Sub AnswerBackup(ByVal type As String)
        Ui.OnForm(Of Backup)(Sub(f)
                                 f.cboBackupType.SelectedItem = type
                                 f.btnOK.PerformClick()
                             End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next folder dialog (Mono's dialog form holding a folder tree): selects Path in
    ''' the tree, as clicking through its nodes does, and presses OK.
    ''' </summary>
    Private Sub AnswerFolder(ByVal path As String)
        Ui.OnForm(Function(f) f.GetType().Name = "DialogForm" AndAlso Ui.AllControls(f).OfType(Of TreeView)().Any(),
                  Sub(f)
                      Dim tree As TreeView = Ui.AllControls(f).OfType(Of TreeView)().First()
                      tree.GetType().GetProperty("SelectedPath", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(tree, path)
                      Ui.ClickButton(f, "OK")
                  End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next open or save dialog (Mono's dialog form with a file list): types Path in
    ''' its file name box and presses Button.
    ''' </summary>
    Private Sub AnswerFile(ByVal path As String, ByVal button As String)
        Ui.OnForm(Function(f) f.GetType().Name = "DialogForm" AndAlso Not Ui.AllControls(f).OfType(Of TreeView)().Any(),
                  Sub(f)
                      Ui.AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = path
                      Ui.ClickButton(f, button)
                  End Sub)
    End Sub

    ''' <summary>Backs the database up into Backups; gives back the closing message.</summary>
    Private Function CopyBackup() As Func(Of String)
        AnswerBackup("Copy Database")
        AnswerFolder(Backups)
        Dim message As Func(Of String) = Ui.AnswerMessage("OK")
        Main.tsBackup.PerformClick()
        Ui.Check()
        Return message
    End Function

    <Fact>
    Public Sub BackupThenRestoreGivesTheSameTablesAndRows()
        Dim before As String() = Contents()
        Assert.Equal("Backup completed!", CopyBackup()())
        Assert.True(IO.File.Exists(BackupFolder & "/Home.hbak"))

        ' The database goes away, and comes back from its .hbak.
        Ui.AnswerMessage("Yes")
        Main.tsDeleteDatabase.PerformClick()
        Assert.False(IO.Directory.Exists(Ui.Root & "/Databases/Home"))
        Dim message As Func(Of String) = Nothing
        Ui.OnForm(Of Restore)(Sub(f)
                                  AnswerFile(BackupFolder & "/Home.hbak", "Open")
                                  f.btnDB.PerformClick()
                                  message = Ui.AnswerMessage("OK")
                                  f.btnOK.PerformClick()
                              End Sub)
        Main.tsRestore.PerformClick()
        Ui.Check()
        Assert.Equal("Database restored successfully", message())
        Assert.True(IO.File.Exists(Ui.Root & "/Databases/Home/Books/Books.xml"))
        Assert.Contains("Home", Main.HomeDBMain.Databases.Select(Function(d) d.Name))

        ' A path typed in, not browsed to, restores into the same folder.
        Ui.OpenDatabase(Main, "Home")
        Ui.AnswerMessage("Yes")
        Main.tsDeleteDatabase.PerformClick()
        Ui.OnForm(Of Restore)(Sub(f)
                                  f.tbDatabase.Text = BackupFolder & "/Home.hbak"
                                  Ui.AnswerMessage("OK")
                                  f.btnOK.PerformClick()
                              End Sub)
        Main.tsRestore.PerformClick()
        Ui.Check()
        Assert.True(IO.File.Exists(Ui.Root & "/Databases/Home/Books/Books.xml"))

        Ui.OpenDatabase(Main, "Home")
        Assert.Equal("Home", Main.lblCurrentDatabase.Text)
        Assert.Equal({"Books: Emma, 474; Dune, 412", "Friends: Ann, 31"}, before)
        Assert.Equal(before, Contents())
    End Sub

    ''' <summary>Exports the database to File; gives back each sheet's rows as text.</summary>
    Private Function ExportSheets(ByVal file As String) As Dictionary(Of String, String())
        AnswerBackup("Export to Microsoft Excel")
        AnswerFile(file, "Save")
        Main.tsBackup.PerformClick()
        Ui.Check()

        Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
        Return XDocument.Load(file).Root.Elements(ss + "Worksheet").ToDictionary(
            Function(s) s.Attribute(ss + "Name").Value,
            Function(s) s.Descendants(ss + "Row").Select(Function(r) String.Join(", ", r.Elements(ss + "Cell").Select(Function(c) c.Value))).ToArray())
    End Function

    <Fact>
    Public Sub ExcelExportHoldsOneSheetPerTable()
        Dim sheets As Dictionary(Of String, String()) = ExportSheets(Backups & "/Home.xls")
        Assert.Equal({"Books", "Friends"}, sheets.Keys.OrderBy(Function(k) k).ToArray())
        Assert.Equal({"Title, Pages", "Emma, 474", "Dune, 412"}, sheets("Books"))
        Assert.Equal({"Name, Age", "Ann, 31"}, sheets("Friends"))
    End Sub

    <Fact>
    Public Sub ExcelExportKeepsTheColumnsPastZ()
        Ui.AddTable(Main, "Wide")
        Dim wide As HomeDB.Table = Main.CurrentDatabase.Table("Wide")
        Dim names As String() = Enumerable.Range(1, 27).Select(Function(c) "C" & c).ToArray()
        For Each n As String In names
            wide.Data.Tables(0).Columns.Add(n)
        Next
        wide.SaveData()
        Assert.Equal({String.Join(", ", names)}, ExportSheets(Backups & "/Wide.xls")("Wide"))
    End Sub

    <Fact>
    Public Sub ExistingBackupIsReplacedOnlyAfterYes()
        IO.Directory.CreateDirectory(BackupFolder)
        IO.File.WriteAllText(BackupFolder & "/old.txt", "old")

        AnswerBackup("Copy Database")
        AnswerFolder(Backups)
        Dim message As Func(Of String) = Ui.AnswerMessage("No")
        Main.tsBackup.PerformClick()
        Ui.Check()
        Assert.StartsWith("There is already a backup folder for 'Home'", message())
        Assert.Equal({"old.txt"}, IO.Directory.GetFileSystemEntries(BackupFolder).Select(Function(p) IO.Path.GetFileName(p)).ToArray())

        ' Yes to the same question; the message after it is answered by a timer started then.
        Dim done As Func(Of String) = Nothing
        AnswerBackup("Copy Database")
        AnswerFolder(Backups)
        Ui.OnForm(Function(f) f.GetType().Name = "MessageBoxForm",
                  Sub(f)
                      done = Ui.AnswerMessage("OK")
                      Ui.ClickButton(f, "Yes")
                  End Sub)
        Main.tsBackup.PerformClick()
        Ui.Check()
        Assert.Equal("Backup completed!", done())
        Assert.Equal({"Books", "Friends", "Home.hbak"}, IO.Directory.GetFileSystemEntries(BackupFolder).Select(Function(p) IO.Path.GetFileName(p)).OrderBy(Function(n) n).ToArray())
    End Sub
End Class
