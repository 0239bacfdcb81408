Imports HomeDBControls
Imports HomeDB
Imports ComponentFactory.Krypton.Toolkit

''' <summary>
''' The table window as the main window opens it: SuperSubTable2(1, table.Data, all tables, ...)
''' shown modally, then the table read again from its files.
''' </summary>
Public Class TableWindowTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own database in its own
    ''' temp folder and tables from other tests do not appear.
    ''' </summary>
    Private ReadOnly Db As Database

    Public Sub New()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "homedb-tables-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Db = New Database("Test", folder)
    End Sub

    ''' <summary>
    ''' Adds a table by the same path a user takes: the name is supplied before AddTable is called,
    ''' AddTable must report success, and the given columns go into the first table of its data set.
    ''' </summary>
    Private Function AddTable(ByVal name As String, ParamArray columns() As DataColumn) As HomeDB.Table
        Ui.AnswerInput(name)
        Assert.True(Db.AddTable())
        Dim t As HomeDB.Table = Db.Table(name)
        t.Data.Tables(0).Columns.AddRange(columns)
        ' Saving and loading again means the window opens on the table as read from its files, the
        ' way the main window hands it over.
        t.SaveData()
        t.LoadData()
        Return t
    End Function

    ''' <summary>
    ''' The data set of every table in the database, passed to the window as the list of all tables;
    ''' the drop-down and child-table tests need Authors to be in it.
    ''' </summary>
    Private Function AllData() As DataSet()
        Return Db.Tables.Cast(Of HomeDB.Table)().Select(Function(t) t.Data).ToArray()
    End Function

    ''' <summary>Opens the window on Table, runs Act inside it, and reads the table back.</summary>
    Private Sub Open(ByVal table As HomeDB.Table, ByVal act As Action(Of SuperSubTable2), Optional ByVal edition As Integer = 1)
        ' Arranged before ShowDialog because ShowDialog blocks until the window closes, so the
        ' steps inside the window must already be in place.
        Ui.OnForm(Of SuperSubTable2)(act)
        ' Edition defaults to 1; the drop-down, link and child-table tests pass 2.
        Dim view As New SuperSubTable2(edition, table.Data, AllData(), "", "", "", False)
        view.ShowDialog()
        Ui.Check()
        ' Reading the table again from its files drops anything the window did not save, which is
        ' how the close-without-save test sees zero rows.
        table.LoadData()
    End Sub

    Private Sub AnswerNewColumn(ByVal name As String, ByVal type As String, Optional ByVal auto As Boolean = False)
        ' Fills in the new-column dialog and saves it; it has to be arranged before the click that
        ' opens the dialog, since that dialog is modal too.
        Ui.OnForm(Of NewColumn)(Sub(f)
                                    f.tbColumnName.Text = name
                                    f.cboDataType.SelectedItem = type
                                    f.chAuto.Checked = auto
                                    f.btnSave.PerformClick()
                                End Sub)
    End Sub

    ''' <summary>
    ''' Chooses the table and column whose values a drop-down column lists; the drop-down tests
    ''' arrange it just before asking for a Drop Down column.
    ''' </summary>
    Private Sub AnswerDropDown(ByVal table As String, ByVal column As String)
        Ui.OnForm(Of HomeDBControls.DropDown)(Sub(f)
                                                  f.cboTable.SelectedItem = table
                                                  f.cboColumn.SelectedItem = column
                                                  f.btnSelect.PerformClick()
                                              End Sub)
    End Sub

    ''' <summary>
    ''' The record form holds one input control per column, named after that column; a name with no
    ''' such control gives Nothing.
    ''' </summary>
    Private Function FormInput(ByVal grid As HomeGrid, ByVal column As String) As Control
        Return grid.pnlFormControls.Controls(column)
    End Function

    <Fact>
    Public Sub ColumnsOfEachTypeAreAddedAndDeletedAndSaved()
        ' Made with no columns, which is why the window offers to add one as it opens and the
        ' answers for that are arranged first.
        Dim books As HomeDB.Table = AddTable("Books")
        Dim columns As String() = Nothing
        ' A table with no columns offers to add one as the window opens.
        Ui.AnswerMessage("Yes")
        AnswerNewColumn("Title", "Text")
        ' Five more columns are added, one per type, then Shelf is deleted, leaving those four
        ' plus Title from the opening offer.
        Open(books, Sub(w)
                        AnswerNewColumn("Pages", "Number (Integer)", True)
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        AnswerNewColumn("Price", "Number (Decimal)")
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        AnswerNewColumn("Read", "Yes/No")
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        AnswerNewColumn("Bought", "Date")
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        AnswerNewColumn("Shelf", "Text")
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        Ui.OnForm(Of DeleteColumn)(Sub(f)
                                                       f.cboColumns.SelectedItem = "Shelf"
                                                       f.btnDelete.PerformClick()
                                                   End Sub)
                        w.HomeGrid1.btnDeleteColumn.PerformClick()
                        ' Names are read while the window is still open; their grid order is not
                        ' asserted, only the set, so they are sorted before comparing.
                        columns = w.HomeGrid1.grdMain.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name).ToArray()
                        ' A Date column must be shown with the Krypton date-time picker column
                        ' rather than a plain text column.
                        Assert.IsType(Of KryptonDataGridViewDateTimePickerColumn)(w.HomeGrid1.grdMain.Columns("Bought"))
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub)
        Assert.Equal({"Bought", "Pages", "Price", "Read", "Title"}, columns.OrderBy(Function(c) c).ToArray())
        Dim cols As DataColumnCollection = books.Data.Tables(0).Columns
        ' The saved columns keep the order they were added in, each with the type its choice maps
        ' to: Text to String, Number (Integer) to Integer, Number (Decimal) to Decimal, Yes/No to
        ' Boolean and Date to DateTime.
        Assert.Equal({"Title", "Pages", "Price", "Read", "Bought"}, cols.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal({GetType(String), GetType(Integer), GetType(Decimal), GetType(Boolean), GetType(DateTime)}, cols.Cast(Of DataColumn)().Select(Function(c) c.DataType).ToArray())
        ' Pages is the only column added with the auto box ticked, so it alone must
        ' auto-increment.
        Assert.True(cols("Pages").AutoIncrement)
    End Sub

    <Fact>
    Public Sub ColumnWithANameAlreadyInTheTableIsRefused()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)))
        Dim message As Func(Of String) = Nothing
        Open(books, Sub(w)
                        ' The message answer is arranged inside the dialog's callback, so it is in
                        ' place before Save shows the refusal, and Close then leaves the dialog so
                        ' the window can go on.
                        Ui.OnForm(Of NewColumn)(Sub(f)
                                                    message = Ui.AnswerMessage("OK")
                                                    f.tbColumnName.Text = "Title"
                                                    f.cboDataType.SelectedItem = "Text"
                                                    f.btnSave.PerformClick()
                                                    f.btnClose.PerformClick()
                                                End Sub)
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub)
        Assert.Equal("A column with this name already exists", message())
        ' Only the original Title column must remain after the refused add and the save.
        Assert.Equal(1, books.Data.Tables(0).Columns.Count)
    End Sub

    <Fact>
    Public Sub ColumnDeletedFromATableWithRowsLeavesTheWindowAndRows()
        ' Rows are added after the columns have already been through the files, then saved again,
        ' so the window opens on a table that holds data.
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Read", GetType(Boolean)))
        books.Data.Tables(0).Rows.Add("Emma", True)
        books.Data.Tables(0).Rows.Add("Dune", False)
        books.SaveData()
        Dim shown As String() = Nothing
        Open(books, Sub(w)
                        Ui.OnForm(Of DeleteColumn)(Sub(f)
                                                       f.cboColumns.SelectedItem = "Read"
                                                       f.btnDelete.PerformClick()
                                                   End Sub)
                        w.HomeGrid1.btnDeleteColumn.PerformClick()
                        ' The window is repainted and its messages handled before checking that it
                        ' is still open and reading what the grid shows.
                        w.Refresh()
                        Application.DoEvents()
                        Assert.True(w.Visible)
                        ' Each grid row turned into its cell values joined by commas; with only
                        ' Title left, each row gives just its title.
                        shown = w.HomeGrid1.grdMain.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub)
        Assert.Equal({"Emma", "Dune"}, shown)
        Assert.Equal({"Title"}, books.Data.Tables(0).Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(2, books.Data.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub RowsAreAddedEditedAndDeletedThenSaved()
        ' Bought is a Date column: the loop below fills only Title and Pages, and Bought is set
        ' later through its date picker.
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Pages", GetType(Integer)), New DataColumn("Bought", GetType(Date)))
        Open(books, Sub(w)
                        Dim g As HomeGrid = w.HomeGrid1
                        For Each title As String In {"Emma", "Dune", "Ulysses"}
                            ' Each pass opens a blank record in the form, fills two fields and
                            ' saves it as a new row, so three rows exist before editing starts.
                            g.btnNewRecord.PerformClick()
                            FormInput(g, "Title").Text = title
                            FormInput(g, "Pages").Text = "100"
                            g.btnSave.PerformClick()
                        Next
                        ' Double-click opens the selected row in the record form.
                        g.grdMain.Rows(1).Selected = True
                        ' Row 1 holds Dune, the second record saved, so the form is expected to
                        ' open on it.
                        Ui.Raise(g.grdMain, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 30, 0))
                        Assert.Equal("Dune", FormInput(g, "Title").Text)
                        FormInput(g, "Pages").Text = "412"
                        CType(FormInput(g, "Bought"), KryptonDateTimePicker).Value = #3/5/2024#
                        g.btnSave.PerformClick()
                        ' Edit in grid.
                        g.chEditInGrid.Checked = True
                        ' With grid editing on, the cell is changed directly in the grid rather
                        ' than through the form.
                        g.grdMain.Rows(0).Cells("Title").Value = "Emma!"
                        ' Delete Record removes the selected row.
                        g.grdMain.ClearSelection()
                        ' Row 2 holds Ulysses; deleting it leaves Emma! and Dune for the save.
                        g.grdMain.Rows(2).Selected = True
                        g.btnDeleteRecord.PerformClick()
                        g.btnSaveGrid.PerformClick()
                    End Sub)
        Dim rows As DataRowCollection = books.Data.Tables(0).Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({"Emma!", "Dune"}, rows.Cast(Of DataRow)().Select(Function(r) r("Title")).ToArray())
        ' Pages of the second row comes from the edit made in the form, not from the loop's "100".
        Assert.Equal(412, rows(1)("Pages"))
        Assert.Equal(#3/5/2024#, rows(1)("Bought"))
    End Sub

    ''' <summary>Keys as the message loop hands them on, each in turn: characters to the grid's
    ''' editing control, Tab through key preprocessing, which goes to the next cell.</summary>
    Private Sub TypeKeys(ByVal grid As DataGridView, ByVal text As String)
        For Each ch As Char In text
            ' Fetched again for every key, because a Tab can move to another cell and so to a
            ' different editing control.
            Dim c As Control = grid.EditingControl
            ' &H100 is WM_KEYDOWN and &H102 is WM_CHAR; the wParam carries the Tab key code for a
            ' Tab and the character code otherwise.
            Dim m As Message = Message.Create(c.Handle, If(ch = vbTab, &H100, &H102), New IntPtr(If(ch = vbTab, Keys.Tab, AscW(ch))), IntPtr.Zero)
            If ch = vbTab Then
                c.PreProcessControlMessage(m)
            Else
                ' WndProc is protected, so it is reached by reflection.
                c.GetType().GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {m})
            End If
            ' The grid handles each key, such as a move to the next cell, before the next one is
            ' sent.
            Application.DoEvents()
        Next
    End Sub

    <Fact>
    Public Sub RecordTypedIntoTheGridsNewRowIsSavedAndAnEmptyOneIsNot()
        ' ID fills itself in, so new rows need no value typed into it.
        Dim id As New DataColumn("ID", GetType(Integer)) With {.AutoIncrement = True}
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Pages", GetType(Integer)), id)
        books.Data.Tables(0).Rows.Add("Emma", 300)
        books.Data.Tables(0).Rows.Add("Dune", 412)
        books.SaveData()
        Dim shown As Integer
        Open(books, Sub(w)
                        Dim g As HomeGrid = w.HomeGrid1
                        Dim title As Integer = g.grdMain.Columns("Title").Index
                        g.chEditInGrid.Checked = True
                        ' The new row entered from the row above it and left without a value.
                        ClickCell(g.grdMain, title, 1)
                        ClickCell(g.grdMain, title, 2)
                        ClickCell(g.grdMain, title, 0)
                        shown = g.grdMain.Rows.Count
                        ClickCell(g.grdMain, title, 2)
                        ' Typed into the new row: Atlas in Title, Tab, 150 in Pages, Tab, which
                        ' leaves the current cell on ID, the last column.
                        TypeKeys(g.grdMain, "Atlas" & vbTab & "150" & vbTab)
                        ' Tab from the last column goes on to a new record.
                        TypeKeys(g.grdMain, vbTab & "Kiwi")
                        ' Leaving the row commits Kiwi as the fourth record.
                        ClickCell(g.grdMain, title, 0)
                        ' Entered again, and saved without a value.
                        ClickCell(g.grdMain, title, 4)
                        g.btnSaveGrid.PerformClick()
                    End Sub)
        Assert.Equal(3, shown)
        Dim rows As DataRowCollection = books.Data.Tables(0).Rows
        Assert.Equal({"Emma", "Dune", "Atlas", "Kiwi"}, rows.Cast(Of DataRow)().Select(Function(r) r("Title")).ToArray())
        Assert.Equal(150, rows(2)("Pages"))
    End Sub

    <Fact>
    Public Sub ClickOnTheNewRowUnderAFilterThatHidesAnEmptyRecordAddsNone()
        ' The one record has 300 pages, so the filter Pages greater than 100 keeps it while hiding
        ' any record with no Pages.
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Pages", GetType(Integer)))
        books.Data.Tables(0).Rows.Add("Emma", 300)
        books.SaveData()
        Dim shown As Integer
        Open(books, Sub(w)
                        Dim g As HomeGrid = w.HomeGrid1
                        g.Filter.AddFilterItem(books.Data.Tables(0).Columns("Pages"), "Is greater than", "100")
                        g.Filter.SetFilter()
                        g.chEditInGrid.Checked = True
                        ' Row 1 is the new row; an empty record made by this click would be hidden
                        ' by the filter, so the checks are that the current row is back at 0, the
                        ' grid still shows Emma plus the new row, and the saved table keeps one
                        ' row.
                        ClickCell(g.grdMain, 0, 1)
                        Assert.Equal(0, g.grdMain.CurrentCellAddress.Y)
                        Application.DoEvents()
                        shown = g.grdMain.Rows.Count
                        g.btnSaveGrid.PerformClick()
                    End Sub)
        Assert.Equal(2, shown)
        Assert.Equal(1, books.Data.Tables(0).Rows.Count)
    End Sub

    ''' <summary>The mouse events of a user's click in the middle of a cell, in their order.</summary>
    Private Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        ' The cell as drawn on screen; a cell that is not displayed gives an empty rectangle, so
        ' its centre would fall at the grid's corner.
        Dim r As Rectangle = grid.GetCellDisplayRectangle(column, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        ' Raised in the order a real click produces, since the grid's handling of one event can
        ' depend on the ones before it.
        For Each method As String In {"OnMouseDown", "OnClick", "OnMouseClick", "OnMouseUp"}
            Ui.Raise(grid, method, e)
        Next
    End Sub

    <Fact>
    Public Sub ClickOnTheCurrentCellEditsNeitherTheTableNorTheFilterList()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Pages", GetType(Integer)))
        books.Data.Tables(0).Rows.Add("Emma", 300)
        books.Data.Tables(0).Rows.Add("Dune", 412)
        books.SaveData()
        Dim shown As Integer = -1
        Open(books, Sub(w)
                        Dim g As HomeGrid = w.HomeGrid1
                        ' With grid editing off, a click on the current cell must not start an
                        ' edit; a double-click opens the record form instead.
                        ClickCell(g.grdMain, 0, 0)
                        Assert.False(g.grdMain.IsCurrentCellInEditMode)
                        Ui.Raise(g.grdMain, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 30, 0))
                        Assert.Equal("Emma", FormInput(g, "Title").Text)
                        g.btnClose.PerformClick()
                        ' With Edit in grid on, the same click edits the cell.
                        g.chEditInGrid.Checked = True
                        ClickCell(g.grdMain, 0, 0)
                        Assert.True(g.grdMain.IsCurrentCellInEditMode)
                        ' Cancel before ending, so the cell keeps its value and no edit is left
                        ' open when the filter list opens.
                        g.grdMain.CancelEdit()
                        g.grdMain.EndEdit()
                        ' In the filter list, Delete removes the clicked item instead of its text.
                        Ui.OnForm(Of ApplyFilter)(Sub(f)
                                                      ' Pages greater than 350 keeps only Dune and Title
                                                      ' equals Emma keeps only Emma, so both together
                                                      ' would show none; after the second item is deleted,
                                                      ' only Dune should show.
                                                      For Each item As String() In {({"Pages", "Is greater than", "350"}), ({"Title", "Equals", "Emma"})}
                                                          f.cboColumns.SelectedItem = item(0)
                                                          f.cboOperator.SelectedItem = item(1)
                                                          f.pnlControl.Controls(0).Text = item(2)
                                                          f.btnAdd.PerformClick()
                                                      Next
                                                      ' Row 1 is made current first, so the click lands on
                                                      ' the cell that is already current, the case in
                                                      ' which a click could start editing its text.
                                                      f.grdFilter.CurrentCell = f.grdFilter.Rows(1).Cells(0)
                                                      ClickCell(f.grdFilter, 0, 1)
                                                      Assert.False(f.grdFilter.IsCurrentCellInEditMode)
                                                      ' Delete arrives as a KeyDown on the filter grid and
                                                      ' must remove the whole item, leaving one row in the
                                                      ' list.
                                                      Ui.Raise(f.grdFilter, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                                                      Assert.Equal(1, f.grdFilter.Rows.Count)
                                                      f.btnSaveClose.PerformClick()
                                                  End Sub)
                        g.btnFilter.PerformClick()
                        ' Counted on the grid's data source after the filter is applied, not on
                        ' the grid rows.
                        shown = g.DataSource.Count
                        w.Close()
                    End Sub)
        Assert.Equal(1, shown)
    End Sub

    <Fact>
    Public Sub ClosingWithoutSaveKeepsTheFiles()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)))
        Open(books, Sub(w)
                        w.HomeGrid1.btnNewRecord.PerformClick()
                        FormInput(w.HomeGrid1, "Title").Text = "Emma"
                        w.HomeGrid1.btnSave.PerformClick()
                        Assert.Equal(1, w.HomeGrid1.grdMain.Rows.Count)
                        w.Close()
                    End Sub)
        ' No rows, because the window was closed without Save and the table was then read again
        ' from its files.
        Assert.Equal(0, books.Data.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub FilterNarrowsTheRowsAndComesBackWithTheTable()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Pages", GetType(Integer)))
        books.Data.Tables(0).Rows.Add("Emma", 300)
        books.Data.Tables(0).Rows.Add("Dune", 412)
        books.Data.Tables(0).Rows.Add("Ulysses", 700)
        books.SaveData()
        Dim shown As Integer = -1
        Open(books, Sub(w)
                        Ui.OnForm(Of ApplyFilter)(Sub(f)
                                                      f.cboColumns.SelectedItem = "Pages"
                                                      f.cboOperator.SelectedItem = "Is greater than"
                                                      f.pnlControl.Controls(0).Text = "350"
                                                      f.btnAdd.PerformClick()
                                                      f.btnSaveClose.PerformClick()
                                                  End Sub)
                        w.HomeGrid1.btnFilter.PerformClick()
                        ' Greater than 350 keeps Dune (412) and Ulysses (700) but not Emma (300),
                        ' so two rows.
                        shown = w.HomeGrid1.grdMain.Rows.Count
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub)
        Assert.Equal(2, shown)
        ' Reopened without setting a filter, the grid still shows two rows, so the filter was
        ' saved with the table while its data keeps all three rows.
        Open(books, Sub(w)
                        shown = w.HomeGrid1.grdMain.Rows.Count
                        w.Close()
                    End Sub)
        Assert.Equal(2, shown)
        Assert.Equal(3, books.Data.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub EditionTwoDropDownColumnListsTheLinkedTable()
        Dim authors As HomeDB.Table = AddTable("Authors", New DataColumn("Name", GetType(String)))
        authors.Data.Tables(0).Rows.Add("Austen")
        authors.Data.Tables(0).Rows.Add("Herbert")
        authors.SaveData()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)))
        Dim items As Object() = Nothing
        ' Opened as edition 2; the new drop-down column must list the Name values of Authors, in
        ' their row order.
        Open(books, Sub(w)
                        AnswerDropDown("Authors", "Name")
                        AnswerNewColumn("Author", "Drop Down")
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        Dim col = Assert.IsType(Of KryptonDataGridViewComboBoxColumn)(w.HomeGrid1.grdMain.Columns("Author"))
                        items = col.Items.Cast(Of Object)().ToArray()
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub, 2)
        Assert.Equal({"Austen", "Herbert"}, items)
        ' The link is stored in a DropDowns table of the Books data set, naming Authors as the
        ' source table.
        Assert.Equal("Authors", books.Data.Tables("DropDowns").Rows(0)("Table"))
    End Sub

    <Fact>
    Public Sub DropDownChosenAfterAnAutoIncrementNumberStaysText()
        Dim authors As HomeDB.Table = AddTable("Authors", New DataColumn("Name", GetType(String)))
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)))
        Open(books, Sub(w)
                        AnswerDropDown("Authors", "Name")
                        ' Integer with auto ticked, then the type is switched to Drop Down before
                        ' saving; the column must end up as plain text without auto-increment.
                        Ui.OnForm(Of NewColumn)(Sub(f)
                                                    f.tbColumnName.Text = "Author"
                                                    f.cboDataType.SelectedItem = "Number (Integer)"
                                                    f.chAuto.Checked = True
                                                    f.cboDataType.SelectedItem = "Drop Down"
                                                    f.btnSave.PerformClick()
                                                End Sub)
                        w.HomeGrid1.btnAddColumn.PerformClick()
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub, 2)
        Dim author As DataColumn = books.Data.Tables(0).Columns("Author")
        Assert.Equal(GetType(String), author.DataType)
        Assert.False(author.AutoIncrement)
    End Sub

    <Fact>
    Public Sub EditionTwoChildTableButtonOpensTheLinkedRows()
        Dim authors As HomeDB.Table = AddTable("Authors", New DataColumn("Name", GetType(String)))
        authors.Data.Tables(0).Rows.Add("Austen")
        authors.Data.Tables(0).Rows.Add("Herbert")
        authors.SaveData()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Author", GetType(String)))
        books.Data.Tables(0).Rows.Add("Emma", "Austen")
        books.Data.Tables(0).Rows.Add("Dune", "Herbert")
        books.Data.Tables(0).Rows.Add("Persuasion", "Austen")
        ' The link made by hand: Author in Books points to Name in Authors, with Constraints left
        ' empty.
        Dim links As New DataTable("DropDowns")
        links.Columns.AddRange({New DataColumn("Column"), New DataColumn("Table"), New DataColumn("ColLink"), New DataColumn("Constraints")})
        links.Rows.Add("Author", "Authors", "Name")
        books.Data.Tables.Add(links)
        books.SaveData()
        ' Loaded again so the link table comes back through the files, as the window will read it.
        books.LoadData()
        Dim titles As String() = Nothing
        Open(authors, Sub(w)
                          Dim g As HomeGrid = w.HomeGrid1
                          ' Row 0 is Austen; a double-click opens the record form, where a button
                          ' named after the linked table is expected.
                          g.grdMain.Rows(0).Selected = True
                          Ui.Raise(g.grdMain, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 30, 0))
                          Ui.OnForm(Of SuperSubTable2)(Sub(child)
                                                           titles = child.HomeGrid1.grdMain.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Title").Value)).ToArray()
                                                           child.Close()
                                                       End Sub)
                          ' The Books button opens a child window holding only the Books rows
                          ' whose Author is Austen: Emma and Persuasion, not Dune.
                          CType(g.pnlForm.Controls("Books"), Button).PerformClick()
                          w.Close()
                      End Sub, 2)
        Assert.Equal({"Emma", "Persuasion"}, titles)
    End Sub

    <Fact>
    Public Sub EditionTwoLinkColumnSetsAPathThroughTheLinkDialog()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)))
        books.Data.Tables(0).Rows.Add("Emma")
        books.SaveData()
        Open(books, Sub(w)
                        Dim g As HomeGrid = w.HomeGrid1
                        ' A Link column must show as a link column in the grid.
                        AnswerNewColumn("Cover", "Link")
                        g.btnAddColumn.PerformClick()
                        Assert.IsType(Of DataGridViewLinkColumn)(g.grdMain.Columns("Cover"))
                        Ui.OnForm(Of Link)(Sub(f)
                                               f.tbPath.Text = "/tmp/emma.png"
                                               f.btnSave.PerformClick()
                                           End Sub)
                        ' A click on the link cell's content opens the Link dialog, and the path
                        ' saved there becomes the value of the cell in row 0.
                        Ui.Raise(g.grdMain, "OnCellContentClick", New DataGridViewCellEventArgs(g.grdMain.Columns("Cover").Index, 0))
                        g.btnSaveGrid.PerformClick()
                    End Sub, 2)
        Assert.Equal("/tmp/emma.png", books.Data.Tables(0).Rows(0)("Cover"))
        ' The Cover column is also recorded in a Links table of the data set.
        Assert.Equal("Cover", books.Data.Tables("Links").Rows(0)("Column"))
    End Sub

    <Fact>
    Public Sub ColumnWidthsAreKeptBySave()
        Dim books As HomeDB.Table = AddTable("Books", New DataColumn("Title", GetType(String)), New DataColumn("Pages", GetType(Integer)))
        Open(books, Sub(w)
                        ' The width is set in the grid and saved; reading it back in a second
                        ' opening shows it was stored with the table.
                        w.HomeGrid1.grdMain.Columns("Title").Width = 180
                        w.HomeGrid1.btnSaveGrid.PerformClick()
                    End Sub)
        Dim width As Integer
        Open(books, Sub(w)
                        width = w.HomeGrid1.grdMain.Columns("Title").Width
                        w.Close()
                    End Sub)
        Assert.Equal(180, width)
    End Sub
End Class
