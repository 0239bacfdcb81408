Imports HomeDB
Imports HomeDBControls

''' <summary>
''' The main window and the jobs of its menus, on the home folder the tests run with.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private Shared ReadOnly Root As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/HomeDB"
    Private ReadOnly Main As HomeDB.HomeDB

    Public Sub New()
        If IO.Directory.Exists(Root) Then IO.Directory.Delete(Root, True)
        IO.Directory.CreateDirectory(Root & "/Configuration")
        IO.File.WriteAllText(Root & "/Configuration/Launch.txt", "False")
        Main = New HomeDB.HomeDB()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    Private Function Tables() As String()
        Return Main.pnlTables.Controls.OfType(Of ComponentFactory.Krypton.Toolkit.KryptonLabel)().Select(Function(l) l.Text).ToArray()
    End Function

    Private Sub NewDatabase(ByVal name As String)
        Ui.OnForm(Of NewDatabase)(Sub(f)
                                      f.tbName.Text = name
                                      f.btnSave.PerformClick()
                                  End Sub)
        Main.tsNewDatabase.PerformClick()
        Ui.Check()
    End Sub

    Private Sub AddTable(ByVal name As String)
        Ui.AnswerInput(name)
        Main.tsNewTable.PerformClick()
    End Sub

    Private Sub OpenDatabase(ByVal name As String)
        Ui.OnForm(Of DatabaseSelector)(Sub(f)
                                           f.cboDatabases.SelectedItem = name
                                           f.btnOpen.PerformClick()
                                       End Sub)
        Main.tsOpenDatabase.PerformClick()
        Ui.Check()
    End Sub

    <Fact>
    Public Sub NewDatabaseRefusesEmptyAndExistingNames()
        Dim messages As New List(Of Func(Of String))
        Ui.OnForm(Of NewDatabase)(Sub(f)
                                      messages.Add(Ui.AnswerMessage("OK"))
                                      f.btnSave.PerformClick()
                                      f.tbName.Text = "Library"
                                      f.btnSave.PerformClick()
                                  End Sub)
        Main.tsNewDatabase.PerformClick()
        Ui.Check()
        Assert.Equal("You must enter a name for the database", messages(0)())
        Assert.True(IO.Directory.Exists(Root & "/Databases/Library"), "#1")
        Assert.Equal("Library", Main.lblCurrentDatabase.Text)
        Assert.True(Main.pnlTables.Visible, "#2")

        Ui.OnForm(Of NewDatabase)(Sub(f)
                                      messages.Add(Ui.AnswerMessage("OK"))
                                      f.tbName.Text = "Library"
                                      f.btnSave.PerformClick()
                                      f.btnClose.PerformClick()
                                  End Sub)
        Main.tsNewDatabase.PerformClick()
        Ui.Check()
        Assert.Equal("This database already exists. Please enter a different name", messages(1)())
    End Sub

    <Fact>
    Public Sub DatabaseWithTwoTablesIsClosedReopenedAndDeleted()
        NewDatabase("Library")
        AddTable("Books")
        AddTable("Authors")
        Assert.Equal({"Books", "Authors"}, Tables())
        Assert.True(IO.File.Exists(Root & "/Databases/Library/Books/Books.xsd"), "#3")
        Assert.True(IO.File.Exists(Root & "/Databases/Library/Authors/Authors.xml"), "#4")

        Dim message As Func(Of String) = Ui.AnswerMessage("OK")
        AddTable("Books")
        Assert.Equal("This table already exists in the database. Please enter a different name.", message())
        message = Ui.AnswerMessage("OK")
        AddTable("")
        Assert.Equal("No table name entered", message())

        Main.tsCloseDatabase.PerformClick()
        Assert.Equal("", Main.lblCurrentDatabase.Text)
        Assert.False(Main.pnlTables.Visible, "#5")

        OpenDatabase("Library")
        Assert.Equal("Library", Main.lblCurrentDatabase.Text)
        Assert.Equal({"Authors", "Books"}, Tables().OrderBy(Function(t) t).ToArray())

        ' The cross beside a table deletes it after Yes.
        Ui.AnswerMessage("Yes")
        Ui.Raise(Main.pnlTables.Controls("CancelBooks"), "OnClick", EventArgs.Empty)
        Assert.Equal({"Authors"}, Tables())
        Assert.False(IO.Directory.Exists(Root & "/Databases/Library/Books"), "#6")

        Ui.AnswerMessage("No")
        Main.tsDeleteDatabase.PerformClick()
        Assert.True(IO.Directory.Exists(Root & "/Databases/Library"), "#7")
        Ui.AnswerMessage("Yes")
        Main.tsDeleteDatabase.PerformClick()
        Assert.False(IO.Directory.Exists(Root & "/Databases/Library"), "#8")
        Assert.Equal("", Main.lblCurrentDatabase.Text)
        Assert.True(Main.tsRestore.Available, "#9")
    End Sub

    <Fact>
    Public Sub ClickingATableOpensItsWindowAndReadsItBack()
        NewDatabase("Library")
        AddTable("Books")
        Dim label As Control = Main.pnlTables.Controls("Books")
        Ui.AnswerMessage("No")
        Ui.OnForm(Of SuperSubTable2)(Sub(w)
                                         Dim data As DataSet = w.HomeGrid1.DataObject
                                         data.Tables(0).Columns.Add("Title")
                                         data.Tables(0).Rows.Add("Emma")
                                         w.HomeGrid1.btnSaveGrid.PerformClick()
                                     End Sub)
        Ui.Raise(label, "OnClick", EventArgs.Empty)
        Ui.Check()
        Assert.Equal("Emma", Main.CurrentDatabase.Table("Books").Data.Tables(0).Rows(0)("Title"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheWelcomeBoxWithoutItsButtons()
        Main.tsAbout.PerformClick()
        Dim about As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(about.Visible, "#10")
        Assert.False(about.btnContinue.Visible, "#11")
        Assert.False(about.btnQuit.Visible, "#12")
    End Sub
End Class
