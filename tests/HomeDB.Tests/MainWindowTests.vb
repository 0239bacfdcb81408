Imports HomeDB
Imports HomeDBControls

''' <summary>
''' The main window and the jobs of its menus, on the home folder the tests run with.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
    ''' test gets its own main window and Dispose closes it.
    ''' </summary>
    Private ReadOnly Main As HomeDB.HomeDB

    Public Sub New()
        Main = Ui.StartMainWindow()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    ''' <summary>
    ''' Table names in panel order, read from the text of each Krypton label in the tables panel;
    ''' controls of any other type in the panel are left out.
    ''' </summary>
    Private Function Tables() As String()
        Return Main.pnlTables.Controls.OfType(Of ComponentFactory.Krypton.Toolkit.KryptonLabel)().Select(Function(l) l.Text).ToArray()
    End Function

    <Fact>
    Public Sub NewDatabaseRefusesEmptyAndExistingNames()
        ' Holds, in order, the function handed back for each expected message; each is called
        ' after the dialog has closed, so index 0, 1 and 2 match the first, second and third
        ' message checked.
        Dim messages As New List(Of Func(Of String))
        Ui.OnForm(Of NewDatabase)(Sub(f)
                                      messages.Add(Ui.AnswerMessage("OK"))
                                      ' The name box is still empty on this first click, so the
                                      ' empty-name message is expected; the name is set and Save
                                      ' is clicked again, and that click makes the database.
                                      f.btnSave.PerformClick()
                                      f.tbName.Text = "Library"
                                      f.btnSave.PerformClick()
                                  End Sub)
        Main.tsNewDatabase.PerformClick()
        Ui.Check()
        Assert.Equal("You must enter a name for the database", messages(0)())
        ' A database is a folder named after it under Databases in the root the tests run with.
        Assert.True(IO.Directory.Exists(Ui.Root & "/Databases/Library"))
        Assert.Equal("Library", Main.lblCurrentDatabase.Text)
        Assert.True(Main.pnlTables.Visible)

        ' The second visit tries an existing name, then one holding a slash; both are expected to
        ' be refused, so Close leaves the dialog without making anything.
        Ui.OnForm(Of NewDatabase)(Sub(f)
                                      messages.Add(Ui.AnswerMessage("OK"))
                                      f.tbName.Text = "Library"
                                      f.btnSave.PerformClick()
                                      messages.Add(Ui.AnswerMessage("OK"))
                                      f.tbName.Text = "Library/Old"
                                      f.btnSave.PerformClick()
                                      f.btnClose.PerformClick()
                                  End Sub)
        Main.tsNewDatabase.PerformClick()
        Ui.Check()
        Assert.Equal("This database already exists. Please enter a different name", messages(1)())
        Assert.Equal("The database name contains characters that are not allowed. Please enter a different name", messages(2)())
        ' The slash name must not have made a nested folder inside Library.
        Assert.False(IO.Directory.Exists(Ui.Root & "/Databases/Library/Old"))
    End Sub

    <Fact>
    Public Sub DatabaseWithTwoTablesIsClosedReopenedAndDeleted()
        Ui.NewDatabase(Main, "Library")
        Ui.AddTable(Main, "Books")
        Ui.AddTable(Main, "Authors")
        Assert.Equal({"Books", "Authors"}, Tables())
        ' Each table gets its own folder inside the database folder, holding a schema (.xsd) and a
        ' data (.xml) file named after the table.
        Assert.True(IO.File.Exists(Ui.Root & "/Databases/Library/Books/Books.xsd"))
        Assert.True(IO.File.Exists(Ui.Root & "/Databases/Library/Authors/Authors.xml"))

        ' Three bad names in turn (one already used, an empty one and one with a slash), each
        ' expected to give its own message while the table list stays as it was.
        Dim message As Func(Of String) = Ui.AnswerMessage("OK")
        Ui.AddTable(Main, "Books")
        Assert.Equal("This table already exists in the database. Please enter a different name.", message())
        message = Ui.AnswerMessage("OK")
        Ui.AddTable(Main, "")
        Assert.Equal("No table name entered", message())
        message = Ui.AnswerMessage("OK")
        Ui.AddTable(Main, "Books/Old")
        Assert.Equal("The table name contains characters that are not allowed. Please enter a different name.", message())

        ' Closing clears the current-database label and hides the tables panel; reopening restores
        ' both, though the listed order is then only compared after sorting.
        Main.tsCloseDatabase.PerformClick()
        Assert.Equal("", Main.lblCurrentDatabase.Text)
        Assert.False(Main.pnlTables.Visible)

        Ui.OpenDatabase(Main, "Library")
        Assert.Equal("Library", Main.lblCurrentDatabase.Text)
        Assert.Equal({"Authors", "Books"}, Tables().OrderBy(Function(t) t).ToArray())

        ' The cross beside a table deletes it after Yes.
        Ui.AnswerMessage("Yes")
        ' The cross beside a table is found as the control named "Cancel" followed by the table
        ' name; after Yes, both the label and the table's folder must be gone.
        Ui.Raise(Main.pnlTables.Controls("CancelBooks"), "OnClick", EventArgs.Empty)
        Assert.Equal({"Authors"}, Tables())
        Assert.False(IO.Directory.Exists(Ui.Root & "/Databases/Library/Books"))

        ' No must leave the database folder in place; only the later Yes removes it, clears the
        ' current database and leaves Restore available.
        Ui.AnswerMessage("No")
        Main.tsDeleteDatabase.PerformClick()
        Assert.True(IO.Directory.Exists(Ui.Root & "/Databases/Library"))
        Ui.AnswerMessage("Yes")
        Main.tsDeleteDatabase.PerformClick()
        Assert.False(IO.Directory.Exists(Ui.Root & "/Databases/Library"))
        Assert.Equal("", Main.lblCurrentDatabase.Text)
        Assert.True(Main.tsRestore.Available)
    End Sub

    <Fact>
    Public Sub ClickingATableOpensItsWindowAndReadsItBack()
        Ui.NewDatabase(Main, "Library")
        Ui.AddTable(Main, "Books")
        ' Each table's label in the panel is named after its table, so it can be looked up by that
        ' name.
        Dim label As Control = Main.pnlTables.Controls("Books")
        ' The new table has no columns, so the window offers to add one as it opens; No declines,
        ' and the column and row are instead added straight to the window's data set before
        ' saving.
        Ui.AnswerMessage("No")
        Ui.OnForm(Of SuperSubTable2)(Sub(w)
                                         Dim data As DataSet = w.HomeGrid1.DataObject
                                         data.Tables(0).Columns.Add("Title")
                                         data.Tables(0).Rows.Add("Emma")
                                         w.HomeGrid1.btnSaveGrid.PerformClick()
                                     End Sub)
        Ui.Raise(label, "OnClick", EventArgs.Empty)
        Ui.Check()
        ' Passes only if the table is read again after its window closes, so the saved row is
        ' visible through the main window's current database.
        Assert.Equal("Emma", Main.CurrentDatabase.Table("Books").Data.Tables(0).Rows(0)("Title"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheWelcomeBoxWithoutItsButtons()
        Main.tsAbout.PerformClick()
        ' Single also fails if no such form, or more than one, is open.
        Dim about As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(about.Visible)
        Assert.False(about.btnContinue.Visible)
        Assert.False(about.btnQuit.Visible)
    End Sub
End Class
