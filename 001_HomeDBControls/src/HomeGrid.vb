Imports Microsoft.Office
Imports Microsoft.Office.Interop

Partial Public Class HomeGrid
    ''' <summary>
    ''' NewRecord makes OpenForm start with empty inputs and SaveForm append a row. ExistingRecord
    ''' loads from and writes to the selected grid row.
    ''' </summary>
    Public Enum FormMode
        NewRecord = 0
        ExistingRecord = 1
    End Enum

    'The data, including all child tables, with related "Dropdowns" table filled in
    Private _DataObject As DataSet

    'Are we creating a new record?
    Private _FormMode As FormMode

    'Array of dataset tables, to hold any child data for this parent table
    Private _SubTables() As DataSet

    Private _SubTableBindings() As BindingSource

    'The form that shows this grid, owner of the dialogs it opens
    Private _Owner As Form

    'Column and value that link this grid's rows to the parent record, when it shows a child table
    Public _LinkColumn As String
    Public _LinkValue As String

    'Write the table's files when the record form is saved
    Public SaveToSource_OnFormSave As Boolean

    'The conditions narrowing the rows shown, kept in the "Filters" table of DataObject
    Public Filter As New Filter(Nothing)

    'Columns whose cells hold a path opened through the Link dialog
    Private _LinkColumns As New List(Of String)

    'Records added by AddNewRow, in the order added, until a row above is entered or Save drops them
    Private _NewRows As New List(Of DataRow)

    ''' <summary>
    ''' Each dataset's Tables(0) is its main table. A "DropDowns" table in it links columns to other
    ''' tables by name.
    ''' </summary>
    Private _AllTables() As DataSet

    Public Property AllTables() As DataSet()
        Set(ByVal value As DataSet())
            Dim i, j As Integer

            _AllTables = value

            ' _SubTables always keeps one spare slot at the end. Each match fills the spare slot
            ' and then grows the array by one. With two matches the array goes from length 1 to 3,
            ' and the trim below cuts it to 2.
            ReDim _SubTables(0)
            If IsNothing(_AllTables) Then Exit Property

            'The "all tables" array will hold all of the connected tables
            '(except itself), so we must now check to see if this one
            'controls are connected to the "Dropdowns" table, so
            'we know which ones to try to load data to
            For i = 0 To _AllTables.Length - 1
                ' A dataset without a "DropDowns" table gives Nothing from Tables("DropDowns") and
                ' the loop throws. The catch skips just that dataset.
                Try
                    For j = 0 To _AllTables(i).Tables("DropDowns").Rows.Count - 1
                        ' This reads _DataObject, so DataObject must be set before AllTables.
                        ' Otherwise the exception is swallowed below and no sub tables are found.
                        ' A dataset whose "DropDowns" row names this table is taken as a child of
                        ' it.
                        If _DataObject.Tables(0).TableName = _AllTables(i).Tables("DropDowns").Rows(j).Item("Table") Then
                            'The "table.name" index of the array is found within
                            'the one needing to be edited, so this is a child
                            'of our followed table. 
                            _SubTables(_SubTables.Length - 1) = _AllTables(i)

                            'Keep a spare spot available as we must
                            'resize a dataset array dynamically
                            'up to the amount used
                            ReDim Preserve _SubTables(_SubTables.Length)
                        End If
                    Next
                Catch ex As Exception
                    'Most likely a database that doesn't contain
                    'the desired table in question
                End Try
            Next

            'The last value of the array is blank which is no good to use in 
            'a matter of looping the array to place buttons later on that
            'represent subtables, so let's strip off the ending spot on the array
            'if it exists
            If _SubTables.Length >= 2 Then
                ' With no match the array stays at length 1 holding Nothing, which
                ' AddSubTableButtons skips.
                ReDim Preserve _SubTables(_SubTables.Length - 2)
            End If

            AddSubTableButtons()
        End Set
        Get
            Return _AllTables
        End Get
    End Property

    'The full primary table, plus all data necessary to edit record
    Public Property DataObject() As DataSet
        Get
            Return _DataObject
        End Get
        Set(ByVal value As DataSet)
            ' The setter only stores the reference. DataSource must be set afterwards for the
            ' saved column layout to apply.
            _DataObject = value
        End Set
    End Property

    'The data specifically to be displayed in the grid, you should
    'always bind this from a BindingObject - NOT bindingobject.datasource (which
    'is the dataset again) in order to get the current row
    Public Property DataSource() As BindingSource
        Get
            Return Grid.DataSource
        End Get
        Set(ByVal value As BindingSource)
            Grid.DataSource = value
            ' The event fires after the grid is bound, so the layout handler sees the new columns.
            ' Set DataObject before this property, as BindDataToSubTable does, or no saved layout
            ' is found.
            RaiseEvent DataSourceChanged(Me, value)
        End Set
    End Property

    'Array of dataset tables, to hold any child data for this parent table
    Public Property SubTables() As DataSet()
        Get
            Return _SubTables
        End Get
        Set(ByVal value As DataSet())
            _SubTables = value
        End Set
    End Property

    Public ReadOnly Property Grid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Get
            Return grdMain
        End Get
    End Property

    Public Sub New(Optional ByVal Owner As Form = Nothing)
        InitializeComponent()
        _Owner = Owner

        ' Both panels fill the control. Switching Visible between them flips from the grid view to
        ' the entry form.
        pnlGrid.Dock = DockStyle.Fill
        pnlGrid.Visible = True

        pnlForm.Dock = DockStyle.Fill
        pnlForm.Visible = False

        ' The designer starts this box checked, so clearing it here raises CheckedChanged. That
        ' puts the grid in form-edit mode: no typing in cells, no new grid rows, and New Record
        ' enabled.
        chEditInGrid.Checked = False
    End Sub

    Private Function BindDataToSubTable(ByRef Target As HomeGrid, _
                                        ByRef BindingObject As BindingSource, _
                                        ByVal DataObject As DataSet) As Boolean

        'Create a new bindingobject and link it to the sourcetable containing the
        'selected (linked) value and it's child table specifically
        BindingObject = New BindingSource
        ' Only the child dataset's first table is bound. The caller gets the new BindingSource
        ' back through the ByRef argument.
        BindingObject.DataSource = DataObject.Tables(0)

        'Give the datagrid public properties so outside code can 
        'access it
        Target.DataObject = DataObject

        'Link it to the bindingsource object to get the current
        'row information
        Target.DataSource = BindingObject

    End Function

    'Does the requested column have a dropdown list attached?
    Private Function HasDropDown(ByVal ColName As String) As Boolean

        Dim i As Integer

        Try
            ' A missing "DropDowns" table throws and is caught as False. If no row names the
            ' column, the loop ends and the function returns its default, False.
            For i = 0 To _DataObject.Tables("DropDowns").Rows.Count - 1
                If _DataObject.Tables("DropDowns").Rows(i).Item("Column") = ColName Then
                    Return True
                End If
            Next
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Sub AddSubTableButtons()
        Dim i As Integer
        ' 115 is the right edge of the Close button (x 58, width 57), so the first sub table
        ' button starts just after Save and Close.
        Dim xLoc As Integer = 115
        Dim b As ComponentFactory.Krypton.Toolkit.KryptonButton

        'begin layouts on subs table buttons
        If Not IsNothing(_SubTables) Then

            For i = 0 To _SubTables.Length - 1
                If Not IsNothing(_SubTables(i)) Then
                    b = New ComponentFactory.Krypton.Toolkit.KryptonButton
                    ' The name has its spaces removed; the shown text keeps the table name as is.
                    PrepareButton(b, _SubTables(i).Tables(0).TableName.Replace(" ", ""), _SubTables(i).Tables(0).TableName)

                    ' Turning AutoSize on sizes the button to its text. Turning it off again keeps
                    ' that width while letting Height be fixed at 25.
                    b.AutoSize = True
                    b.AutoSize = False

                    b.Location = New Point(xLoc, 3)
                    b.Height = 25

                    ' Each next button starts 2 pixels past the right edge of the previous one.
                    xLoc += b.Width + 2

                    ' The buttons are added to pnlForm, so they show only while the entry form is
                    ' open. Their Text is the table name, which SubTable_Click uses to find the
                    ' dataset.
                    Me.pnlForm.Controls.Add(b)
                    AddHandler b.Click, AddressOf SubTable_Click
                End If
            Next
        End If

    End Sub

    Private Sub GetDropDownSourceData(ByVal ColName As String, ByVal DropDown As IList)
        Dim i As Integer
        Dim DisplayCol As String
        Dim tblName As String
        Dim tblIndex As Integer
        Dim colIndex As Integer

        Try
            ' This looks up which table and which "ColLink" column feed this column's list. It
            ' then takes the first dataset in AllTables whose main table has that name.
            For i = 0 To _DataObject.Tables("DropDowns").Rows.Count - 1

                If _DataObject.Tables("DropDowns").Rows(i).Item("Column") = ColName Then
                    tblName = _DataObject.Tables("DropDowns").Rows(i).Item("Table")
                    DisplayCol = _DataObject.Tables("DropDowns").Rows(i).Item("ColLink")

                    For tblIndex = 0 To AllTables.Length - 1
                        'Is the current array's table the one we are looking for to populate
                        'the dropdown?
                        If AllTables(tblIndex).Tables(0).TableName = tblName Then

                            ' Items are cleared only once the source table is found. If none
                            ' matches, or a lookup throws, the combo keeps what it had, which is
                            ' empty for a new one.
                            DropDown.Clear()

                            'Loop through the array table's rows for the specified data source column, but
                            'from the correct table
                            For colIndex = 0 To AllTables(tblIndex).Tables(0).Rows.Count - 1
                                DropDown.Add(AllTables(tblIndex).Tables(0).Rows(colIndex)(DisplayCol))
                            Next

                            ' This stops at the first matching source table, so later "DropDowns"
                            ' rows for the same column are not read.
                            Exit Sub

                        End If
                    Next
                End If

            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each column is written from the control whose Name equals the column name. Labels carry a
    ''' "lbl" prefix, so the lookup finds the input and not its label.
    ''' </summary>
    Private Sub SaveForm()
        Dim i As Integer
        Dim p As Control
        Dim masterCol As String
        Dim newrow As DataRow

        'If creating a new record, add a blank row
        'to the primary datatable
        If _FormMode = FormMode.NewRecord Then
            ' Rows.Add with no values appends the row at once, with column defaults and any
            ' auto-increment value. The loop below fills it in.
            newrow = _DataObject.Tables(0).Rows.Add
        End If

        'Go through rows, and based on the row's name, find
        'the control in the primary table and query it's value
        'to save in the appropriate column based on that row's index in the primary datatable
        For i = 0 To _DataObject.Tables(0).Columns.Count - 1

            For Each p In pnlFormControls.Controls

                'Find the control to read the text from based on the row order in the DataObject table
                If p.Name = _DataObject.Tables(0).Columns(i).ColumnName Then

                    'Read the data type of the column, and behave appropriately 
                    masterCol = _DataObject.Tables(0).Columns(i).DataType.ToString

                    If masterCol = "System.String" Then

                        If _FormMode = FormMode.ExistingRecord Then
                            'Editing existing row
                            If TypeOf p Is ComponentFactory.Krypton.Toolkit.KryptonTextBox Then
                                ' ExistingRecord writes go through the selected grid row's cells.
                                ' A row must still be selected, and the grid passes the values on
                                ' to the bound table.
                                grdMain.SelectedRows(0).Cells(p.Name).Value = CType(p, ComponentFactory.Krypton.Toolkit.KryptonTextBox).Text
                            ElseIf TypeOf p Is ComponentFactory.Krypton.Toolkit.KryptonComboBox Then
                                grdMain.SelectedRows(0).Cells(p.Name).Value = CType(p, ComponentFactory.Krypton.Toolkit.KryptonComboBox).Text
                            End If
                        Else
                            'Editing new row
                            If TypeOf p Is ComponentFactory.Krypton.Toolkit.KryptonTextBox Then
                                newrow.Item(p.Name) = CType(p, ComponentFactory.Krypton.Toolkit.KryptonTextBox).Text
                            ElseIf TypeOf p Is ComponentFactory.Krypton.Toolkit.KryptonComboBox Then
                                newrow.Item(p.Name) = CType(p, ComponentFactory.Krypton.Toolkit.KryptonComboBox).Text
                            End If
                        End If

                    ElseIf masterCol = "System.Int32" Then
                        'As long as the column in the table actually is auto incrementing and not settable 
                        'do not try to set the value
                        If DataObject.Tables(0).Columns(p.Name).AutoIncrement = False Then

                            'Editing existing row
                            If _FormMode = FormMode.ExistingRecord Then
                                ' The box must hold numeric text; CInt throws on empty or
                                ' non-numeric text.
                                grdMain.SelectedRows(0).Cells(p.Name).Value = CInt(CType(p, SuperNumberBox).Text)
                            Else
                                'Editing new row
                                newrow.Item(p.Name) = CInt(CType(p, SuperNumberBox).Text)
                            End If
                        End If

                    ElseIf masterCol = "System.Decimal" Then
                        'Editing existing row
                        If _FormMode = FormMode.ExistingRecord Then
                            grdMain.SelectedRows(0).Cells(p.Name).Value = CDec(CType(p, SuperNumberBox).Text)
                        Else
                            'Editing new row
                            newrow.Item(p.Name) = CDec(CType(p, SuperNumberBox).Text)
                        End If
                    ElseIf masterCol = "System.Boolean" Then
                        'Editing existing row
                        If _FormMode = FormMode.ExistingRecord Then
                            grdMain.SelectedRows(0).Cells(p.Name).Value = CType(p, ComponentFactory.Krypton.Toolkit.KryptonCheckBox).Checked
                        Else
                            'Editing new row
                            newrow.Item(p.Name) = CType(p, ComponentFactory.Krypton.Toolkit.KryptonCheckBox).Checked
                        End If
                    ElseIf masterCol = "System.DateTime" Then
                        'Editing existing row
                        If _FormMode = FormMode.ExistingRecord Then
                            grdMain.SelectedRows(0).Cells(p.Name).Value = CType(p, ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker).Value
                        Else
                            'Editing new row
                            newrow.Item(p.Name) = CType(p, ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker).Value
                        End If
                    End If

                End If

            Next
        Next

        ' This switches back to the grid view. Only one of the two docked panels is visible at a
        ' time.
        pnlForm.Visible = False
        pnlGrid.Visible = True
        DataObject.GetChanges()

        grdMain.Refresh()

    End Sub

    Private Sub OpenForm(ByVal Mode As FormMode)
        Dim i As Integer
        Dim tmpWidth As Integer
        Dim yLoc As Integer = 20
        Dim l As ComponentFactory.Krypton.Toolkit.KryptonLabel
        Dim cmb As ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Dim tb As ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Dim nb As SuperNumberBox
        Dim chk As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Dim dtp As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker

        _FormMode = Mode

        pnlFormControls.Controls.Clear()

        tmpWidth = 0

        ' The first pass creates every label to learn the widest one. Inputs go in a second pass
        ' at that width plus 10, so they all start in one column.
        For i = 0 To _DataObject.Tables(0).Columns.Count - 1

            'Create a label for each column and track the widest one
            l = New ComponentFactory.Krypton.Toolkit.KryptonLabel
            l.Text = _DataObject.Tables(0).Columns(i).ColumnName & " :"
            l.Name = "lbl" & _DataObject.Tables(0).Columns(i).ColumnName
            l.Location = New Point(0, yLoc)
            yLoc += 30
            Me.pnlFormControls.Controls.Add(l)

            If l.Width > tmpWidth Then
                tmpWidth = l.Width
            End If

        Next

        ' Both passes start at 20 and step 30 pixels for each control they add.
        yLoc = 20

        For i = 0 To _DataObject.Tables(0).Columns.Count - 1

            'For string data, examine the "DropDowns" table of the _DataObject.  
            'If a textbox needs to exist, there will be no row in the table.
            'If a dropdown is needed, there will be a row specifying that this
            'table's column is made into a dropdown list, filled from the
            '"ColLink" column of the linked table
            Select Case _DataObject.Tables(0).Columns(i).DataType.ToString
                Case "System.String"
                    If HasDropDown(_DataObject.Tables(0).Columns(i).ColumnName) Then
                        cmb = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
                        cmb.Name = _DataObject.Tables(0).Columns(i).ColumnName
                        cmb.Location = New Point(tmpWidth + 10, yLoc)
                        cmb.Width = 200
                        cmb.DropDownStyle = ComboBoxStyle.DropDownList
                        yLoc += 30
                        pnlFormControls.Controls.Add(cmb)
                        ' Items must be loaded before Text is set below, so that the stored value
                        ' can be selected.
                        GetDropDownSourceData(cmb.Name, cmb.Items)
                        If Mode = FormMode.ExistingRecord Then
                            'Grab existing value
                            If Not IsDBNull(grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value) Then
                                cmb.Text = grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value
                            End If
                        End If
                    Else
                        'No dropdown, create a textbox for string data
                        tb = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
                        tb.Name = _DataObject.Tables(0).Columns(i).ColumnName
                        tb.Location = New Point(tmpWidth + 10, yLoc)
                        tb.Width = 200
                        yLoc += 30
                        Me.pnlFormControls.Controls.Add(tb)
                        If Mode = FormMode.ExistingRecord Then
                            'Grab existing value
                            If Not IsDBNull(grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value) Then
                                tb.Text = grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value
                            End If
                        End If
                    End If
                Case "System.Int32"
                    nb = New SuperNumberBox
                    nb.Name = _DataObject.Tables(0).Columns(i).ColumnName
                    nb.Location = New Point(tmpWidth + 10, yLoc)
                    nb.Width = 100
                    yLoc += 30
                    Me.pnlFormControls.Controls.Add(nb)

                    'Grab existing value
                    If Mode = FormMode.ExistingRecord Then
                        If Not IsDBNull(grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value) Then
                            nb.Text = grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value
                        End If
                    End If

                    'If the column in question is for an autoincrementing column, disable the fields
                    'so the user can't set it manually
                    If _DataObject.Tables(0).Columns(i).AutoIncrement Then
                        nb.Enabled = False

                        'Show the word "{Auto}" in the textbox for a new record
                        If Mode = FormMode.NewRecord Then
                            nb.Text = "{Auto}"
                        End If
                    End If

                Case "System.Decimal"
                    nb = New SuperNumberBox
                    nb.Name = _DataObject.Tables(0).Columns(i).ColumnName
                    nb.Location = New Point(tmpWidth + 10, yLoc)
                    nb.Width = 100
                    yLoc += 30
                    Me.pnlFormControls.Controls.Add(nb)

                    'Grab existing value
                    If Mode = FormMode.ExistingRecord Then
                        If Not IsDBNull(grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value) Then
                            nb.Text = grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value
                        End If
                    End If
                Case "System.Boolean"
                    chk = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
                    chk.Checked = False
                    chk.Name = _DataObject.Tables(0).Columns(i).ColumnName
                    chk.Location = New Point(tmpWidth + 10, yLoc)
                    yLoc += 30
                    Me.pnlFormControls.Controls.Add(chk)

                    'Grab existing value
                    If Mode = FormMode.ExistingRecord Then
                        If Not IsDBNull(grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value) Then
                            chk.Checked = grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value
                        End If
                    End If
                Case "System.DateTime"
                    dtp = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
                    dtp.Value = dtp.MinDate
                    dtp.Name = _DataObject.Tables(0).Columns(i).ColumnName
                    dtp.Location = New Point(tmpWidth + 10, yLoc)
                    dtp.Width = 200
                    yLoc += 30
                    Me.pnlFormControls.Controls.Add(dtp)

                    'Grab existing value
                    If Mode = FormMode.ExistingRecord Then
                        If Not IsDBNull(grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value) Then
                            dtp.Value = grdMain.SelectedRows(0).Cells(_DataObject.Tables(0).Columns(i).ColumnName).Value
                        End If
                    End If
                ' Columns of other types get a label but no input, and SaveForm leaves them
                ' unchanged.
                Case Else
                    'Not a valid column type to be edited
            End Select

        Next

        pnlForm.Visible = True
        pnlGrid.Visible = False

    End Sub

    ''' <summary>
    ''' This uses the same colors, borders and size as the designer's New Record button, so
    ''' generated buttons match the toolbar.
    ''' </summary>
    Private Sub PrepareButton(ByRef btn As ComponentFactory.Krypton.Toolkit.KryptonButton, ByVal Name As String, ByVal Text As String)
        btn.Cursor = Cursors.Hand
        btn.Location = New Point(3, 3)
        btn.Name = Name

        btn.OverrideDefault.Back.Color1 = System.Drawing.Color.LightSteelBlue
        btn.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        btn.OverrideDefault.Border.Color1 = System.Drawing.Color.DarkGray
        btn.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        btn.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        btn.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        btn.OverrideFocus.Back.Color1 = System.Drawing.Color.LightSteelBlue
        btn.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        btn.OverrideFocus.Border.Color1 = System.Drawing.Color.DarkGray
        btn.OverrideFocus.Border.Color2 = System.Drawing.Color.Transparent
        btn.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        btn.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        btn.Size = New System.Drawing.Size(87, 25)
        btn.StateCommon.Back.Color1 = System.Drawing.Color.LightSteelBlue
        btn.StateCommon.Back.Color2 = System.Drawing.Color.White
        btn.StateCommon.Border.Color1 = System.Drawing.Color.DarkGray
        btn.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        btn.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        btn.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
        btn.StateNormal.Back.Color2 = System.Drawing.Color.White
        btn.StateNormal.Border.Color1 = System.Drawing.Color.DarkGray
        btn.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        btn.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        btn.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        btn.StatePressed.Back.Color1 = System.Drawing.Color.LightSteelBlue
        btn.StatePressed.Back.Color2 = System.Drawing.Color.White
        btn.StatePressed.Border.Color1 = System.Drawing.Color.DarkGray
        btn.StatePressed.Border.Color2 = System.Drawing.Color.Transparent
        btn.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        btn.StateTracking.Back.Color1 = System.Drawing.Color.White
        btn.StateTracking.Back.Color2 = System.Drawing.Color.LightSteelBlue
        btn.StateTracking.Border.Color1 = System.Drawing.Color.DarkGray
        btn.StateTracking.Border.Color2 = System.Drawing.Color.Transparent
        btn.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        btn.TabIndex = 0
        btn.TabStop = False
        btn.Values.Text = Text
    End Sub

    ''' <summary>
    ''' Returns the full type name of a column of the first table, such as "System.DateTime", or ""
    ''' when no column has this name.
    ''' </summary>
    Function GetColumnDataType(ByVal Name As String) As String
        For Each col As DataColumn In _DataObject.Tables(0).Columns
            If col.ColumnName = Name Then
                Return col.DataType.ToString
            End If
        Next

        Return ""
    End Function

    'Puts NewCol in place of any grid column of that name, so calling a CheckFor method again adds
    'no duplicate
    Private Sub ReplaceColumn(ByVal NewCol As DataGridViewColumn, ByVal Name As String)
        NewCol.Name = Name
        NewCol.DataPropertyName = Name
        NewCol.HeaderText = Name
        If grdMain.Columns.Contains(Name) Then grdMain.Columns.Remove(Name)
        grdMain.Columns.Add(NewCol)
    End Sub

    ''' <summary>
    ''' Modifies table to have DateTimePickers for Date fields
    ''' </summary>
    Public Sub CheckForDateColumn()
        For Each col As DataColumn In _DataObject.Tables(0).Columns
            If GetColumnDataType(col.ColumnName) = "System.DateTime" Then
                Dim c As New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewDateTimePickerColumn
                ' The check box allows a date cell to be left without a value.
                c.ShowCheckBox = True
                ReplaceColumn(c, col.ColumnName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Modifies table to have ComboBoxes for the columns named in the "DropDowns" table, listing the
    ''' values of the linked table in AllTables
    ''' </summary>
    Public Sub CheckForDropDowns()
        If Not WorldClass.FindTable("DropDowns", _DataObject) Then Exit Sub
        For Each row As DataRow In _DataObject.Tables("DropDowns").Rows
            If _DataObject.Tables(0).Columns.Contains(row.Item("Column")) Then
                Dim NewCol As New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewComboBoxColumn
                ' DropDownList limits entry to the listed values.
                NewCol.DropDownStyle = ComboBoxStyle.DropDownList
                GetDropDownSourceData(row.Item("Column"), NewCol.Items)
                ReplaceColumn(NewCol, row.Item("Column"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Modifies table to have link cells, opening the Link dialog, for the columns named in the
    ''' "Links" table
    ''' </summary>
    Public Sub CheckForLinks()
        _LinkColumns.Clear()
        If Not WorldClass.FindTable("Links", _DataObject) Then Exit Sub
        For Each row As DataRow In _DataObject.Tables("Links").Rows
            If _DataObject.Tables(0).Columns.Contains(row.Item("Column")) Then
                _LinkColumns.Add(row.Item("Column"))
                ReplaceColumn(New DataGridViewLinkColumn, row.Item("Column"))
            End If
        Next
    End Sub

    'Offers the NewColumn dialog and shows the new column
    Public Sub AddColumn()
        Dim dlg As New NewColumn(_DataObject, _AllTables)
        If dlg.ShowDialog(_Owner) = DialogResult.OK Then Rebind()
    End Sub

    'Binds the grid again, so that the columns added to or deleted from DataObject show
    Private Sub Rebind()
        Dim bs As BindingSource = DataSource
        DataSource = Nothing
        grdMain.Columns.Clear()
        CheckForDropDowns()
        CheckForLinks()
        CheckForDateColumn()
        DataSource = bs
    End Sub

    'Writes DataObject to the table's files, whose path without extension is its DataSetName
    Private Sub SaveToSource()
        grdMain.EndEdit()
        DataSource.EndEdit()
        If _NewRows.Count > 0 Then grdMain.CurrentCell = Nothing
        DropNewRows(0)
        SaveColumnWidths()
        SaveColumnOrder()
        _DataObject.WriteXmlSchema(_DataObject.DataSetName & ".xsd")
        _DataObject.WriteXml(_DataObject.DataSetName & ".xml")
    End Sub

    Public Sub SaveColumnWidths()
        Dim i As Integer
        Dim ColumnWidthTable As New DataTable("ColumnWidths")
        Dim c1 As New DataColumn
        Dim c2 As New DataColumn

        c1.ColumnName = "Name"
        c2.ColumnName = "Width"
        ColumnWidthTable.Columns.Add(c1)
        ColumnWidthTable.Columns.Add(c2)

        For i = 0 To grdMain.Columns.Count - 1
            ColumnWidthTable.Rows.Add()
            ' Entries are keyed by header text, not column name, so columns that share a header
            ' share an entry on restore.
            ColumnWidthTable.Rows(ColumnWidthTable.Rows.Count - 1).Item("Name") = grdMain.Columns(i).HeaderText
            ColumnWidthTable.Rows(ColumnWidthTable.Rows.Count - 1).Item("Width") = grdMain.Columns(i).Width
        Next

        Try
            ' Remove throws when no earlier "ColumnWidths" table exists. The catch lets the first
            ' save go through, and later saves replace the old table.
            DataObject.Tables.Remove("ColumnWidths")
        Catch ex As Exception

        End Try

        DataObject.Tables.Add(ColumnWidthTable)
    End Sub

    Public Sub SaveColumnOrder()
        Dim i As Integer
        Dim j As Integer
        Dim ColumnOrderTable As New DataTable("ColumnOrder")
        Dim c1 As New DataColumn
        Dim c2 As New DataColumn

        c1.ColumnName = "Name"
        c2.ColumnName = "Index"
        ColumnOrderTable.Columns.Add(c1)
        ColumnOrderTable.Columns.Add(c2)

        ' The outer loop walks display positions 0, 1, 2 and so on, and the inner loop finds the
        ' column shown there. Rows therefore come out sorted by DisplayIndex, which is the order
        ' the restore code relies on.
        For i = 0 To grdMain.Columns.Count - 1
            For j = 0 To grdMain.Columns.Count - 1
                If grdMain.Columns(j).DisplayIndex = i Then
                    ColumnOrderTable.Rows.Add()
                    ColumnOrderTable.Rows(ColumnOrderTable.Rows.Count - 1).Item("Name") = grdMain.Columns(j).HeaderText
                    ColumnOrderTable.Rows(ColumnOrderTable.Rows.Count - 1).Item("Index") = grdMain.Columns(j).DisplayIndex
                End If
            Next
        Next

        Try
            DataObject.Tables.Remove("ColumnOrder")
        Catch ex As Exception

        End Try

        DataObject.Tables.Add(ColumnOrderTable)
    End Sub

#Region "+++++++++++ Events ++++++++++++++++"
    Public Event DataSourceChanged(ByVal sender As Object, ByVal bs As BindingSource)
#End Region

#Region "++++++++++++++++Super Table events+++++++++++++++++"
    ''' <summary>
    ''' This runs each time DataSource is set, after the grid has its new columns. DataObject must
    ''' already hold the saved layout by then.
    ''' </summary>
    Private Sub Me_DataSourceChanged(ByVal sender As Object, ByVal bs As BindingSource) Handles Me.DataSourceChanged
        Dim i As Integer
        Dim c As Integer

        Try
            ' A DataObject without a "ColumnWidths" table throws here, and the widths stay as the
            ' grid made them. The same holds for "ColumnOrder" below. Columns are matched by
            ' header text, so a saved name with no matching column is ignored.
            For i = 0 To Me.DataObject.Tables("ColumnWidths").Rows.Count - 1
                For c = 0 To grdMain.Columns.Count - 1
                    If grdMain.Columns(c).HeaderText = Me.DataObject.Tables("ColumnWidths").Rows(i).Item("Name") Then
                        ' The saved columns were created without a DataType, so they hold strings.
                        ' The width comes back as text and CInt makes it a number again.
                        grdMain.Columns(c).Width = CInt(Me.DataObject.Tables("ColumnWidths").Rows(i).Item("Width"))
                    End If
                Next
            Next
        Catch ex As Exception

        End Try

        Try
            For i = 0 To Me.DataObject.Tables("ColumnOrder").Rows.Count - 1
                For c = 0 To grdMain.Columns.Count - 1
                    If grdMain.Columns(c).HeaderText = Me.DataObject.Tables("ColumnOrder").Rows(i).Item("Name") Then
                        ' Rows are applied in ascending Index, the order SaveColumnOrder wrote
                        ' them in. Setting DisplayIndex shifts the other columns, so placing the
                        ' lowest index first keeps each earlier column where it was put. With C=0,
                        ' A=1, B=2 saved, C is placed first, then A, then B.
                        grdMain.Columns(c).DisplayIndex = CInt(Me.DataObject.Tables("ColumnOrder").Rows(i).Item("Index"))
                    End If
                Next
            Next
        Catch ex As Exception

        End Try

        'The filter kept in the "Filters" table is applied again
        If Not IsNothing(bs) Then
            Filter.BindingObject = bs
            If Filter.FilterItems.Count = 0 AndAlso WorldClass.FindTable("Filters", DataObject) Then
                For Each r As DataRow In DataObject.Tables("Filters").Rows
                    If DataObject.Tables(0).Columns.Contains(r("Column")) Then Filter.AddFilterItem(DataObject.Tables(0).Columns(r("Column")), r("Operator"), r("Value"))
                Next
            End If
            If Filter.FilterItems.Count > 0 Then Filter.SetFilter()
        End If
    End Sub

#End Region

#Region "+++++++++++++Page UI Events++++++++++++++++"
    Private Sub HomeGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The grid may make its columns again when it is first shown, so the saved layout is applied
        ' once more.
        Me_DataSourceChanged(Me, DataSource)
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click

        OpenForm(FormMode.NewRecord)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing drops the generated inputs without writing anything back.
        pnlFormControls.Controls.Clear()
        pnlForm.Visible = False
        pnlGrid.Visible = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveForm()
        If SaveToSource_OnFormSave Then SaveToSource()
    End Sub

    Private Sub btnSaveGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGrid.Click
        SaveToSource()
    End Sub

    Private Sub btnAddColumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddColumn.Click
        AddColumn()
    End Sub

    Private Sub btnDeleteColumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteColumn.Click
        Dim dlg As New DeleteColumn(_DataObject)
        ' Mono paints the grid as the dialog closes, before ShowDialog returns, so the grid is bound
        ' again as soon as the column goes: it never paints a column that is gone.
        Dim removed As System.ComponentModel.CollectionChangeEventHandler = Sub() Rebind()
        AddHandler _DataObject.Tables(0).Columns.CollectionChanged, removed
        dlg.ShowDialog(_Owner)
        RemoveHandler _DataObject.Tables(0).Columns.CollectionChanged, removed
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        Dim dlg As New ApplyFilter(DataSource, _DataObject, Filter, Me)
        If dlg.ShowDialog(_Owner) = DialogResult.OK Then
            Filter.SetFilter()
            'The items are kept in the "Filters" table, so the filter comes back with the table
            _DataObject.Tables("Filters").Rows.Clear()
            For Each item As FilterItem In Filter.FilterItems
                _DataObject.Tables("Filters").Rows.Add(item.Column.ColumnName, item.OperatorString, item.Value)
            Next
        End If
    End Sub

    'A click on a link cell opens the Link dialog, where its path is set or opened
    Private Sub grdMain_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdMain.CellContentClick
        If e.RowIndex < 0 OrElse Not _LinkColumns.Contains(grdMain.Columns(e.ColumnIndex).Name) Then Exit Sub
        Dim cell As DataGridViewCell = grdMain.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Dim dlg As New Link(If(IsDBNull(cell.Value), "", cell.Value))
        If dlg.ShowDialog(_Owner) = DialogResult.OK Then cell.Value = dlg.Path
    End Sub

    Private Sub chEditInGrid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chEditInGrid.CheckedChanged
        ' In-grid editing adds rows through the grid's new row, so New Record is disabled.
        ' Deleting through the grid itself is off in both modes, which leaves row removal to
        ' Delete Record. Mono edits the clicked current cell even with EditProgrammatically, so
        ' the grid is also read-only while in-grid editing is off.
        grdMain.ReadOnly = Not chEditInGrid.Checked
        If chEditInGrid.Checked Then
            grdMain.EditMode = DataGridViewEditMode.EditOnEnter
            grdMain.AllowUserToAddRows = True
            grdMain.AllowUserToDeleteRows = False
            btnNewRecord.Enabled = False
        Else
            grdMain.EditMode = DataGridViewEditMode.EditProgrammatically
            grdMain.AllowUserToAddRows = False
            grdMain.AllowUserToDeleteRows = False
            btnNewRecord.Enabled = True
        End If

    End Sub

    ' Mono's grid, bound to a data source, loses its new row once that row is entered, and the next
    ' edit ends the program. So a click on the new row, or a key that goes on to it from the last
    ' record, adds the record to the table first, and the grid goes to that record, above its new
    ' row. Where the filter hides an empty record, there is none to go to: the new row is taken
    ' away meanwhile.
    Private Sub AddNewRow()
        Dim count As Integer = grdMain.RowCount
        _NewRows.Add(_DataObject.Tables(0).Rows.Add())
        If grdMain.RowCount > count Then Exit Sub
        DropNewRows(0)
        grdMain.AllowUserToAddRows = False
        grdMain.BeginInvoke(New MethodInvoker(Sub() grdMain.AllowUserToAddRows = chEditInGrid.Checked))
    End Sub

    Private Sub grdMain_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdMain.MouseDown
        If grdMain.NewRowIndex >= 0 AndAlso grdMain.HitTest(e.X, e.Y).RowIndex = grdMain.NewRowIndex Then AddNewRow()
    End Sub

    ' The keys come to the control that edits the current cell, where there is one.
    Private Sub grdMain_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles grdMain.EditingControlShowing
        RemoveHandler e.Control.PreviewKeyDown, AddressOf grdMain_PreviewKeyDown
        AddHandler e.Control.PreviewKeyDown, AddressOf grdMain_PreviewKeyDown
    End Sub

    ' Down, Enter, and Tab from the last column go on from the last record to the new row.
    Private Sub grdMain_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles grdMain.PreviewKeyDown
        Dim cell As Point = grdMain.CurrentCellAddress
        If cell.Y < 0 OrElse cell.Y <> grdMain.NewRowIndex - 1 Then Exit Sub
        If e.KeyData = Keys.Down OrElse e.KeyData = Keys.Enter OrElse (e.KeyData = Keys.Tab AndAlso grdMain.Columns(cell.X).DisplayIndex = grdMain.ColumnCount - 1) Then AddNewRow()
    End Sub

    ' A record added that way goes again if it has no value when a row above it is entered.
    Private Sub grdMain_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdMain.RowEnter
        Dim entered As DataRowView = TryCast(grdMain.Rows(e.RowIndex).DataBoundItem, DataRowView)
        DropNewRows(If(entered Is Nothing, 0, _NewRows.IndexOf(entered.Row) + 1))
    End Sub

    'Of the records added after the first Keep of them, deletes those that still have no value
    Private Sub DropNewRows(ByVal Keep As Integer)
        For Each r As DataRow In _NewRows.Skip(Keep).ToList()
            _NewRows.Remove(r)
            If r.Table.Columns.Cast(Of DataColumn)().All(Function(c) c.AutoIncrement OrElse r(c).ToString() = "") Then r.Delete()
        Next
    End Sub

    Private Sub grdMain_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMain.Leave
        ' The layout is captured whenever focus leaves the grid. It is stored in tables of
        ' DataObject, so it is restored on the next bind.
        SaveColumnWidths()
        SaveColumnOrder()
    End Sub

    Private Sub grdMain_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdMain.MouseDoubleClick
        ' The form opens on double-click only when in-grid editing is off, so the two edit paths
        ' are never active together.
        If chEditInGrid.Checked = False Then
            OpenForm(FormMode.ExistingRecord)
        End If
    End Sub

    Private Sub btnDeleteRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteRecord.Click

        For Each r As DataGridViewRow In grdMain.SelectedRows
            ' Removing the bound item through the binding source deletes the matching row in the
            ' bound table, and the grid drops its row.
            DataSource.Remove(r.DataBoundItem)
        Next

    End Sub
#End Region

#Region "+++++++++++++Events for "
    'When the button is clicked for the subtable from the child-edit UI, raise the
    'parent event that allows the calling module to open the child's UI
    Private Sub SubTable_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim fld As String = ""
        Dim QueryLink As String = ""
        Dim lookvalue As String = ""
        Dim subTable As DataSet
        Dim i As Integer
        Dim j As Integer

        'get the button clicked
        'search all the sub tables for the ones table== clicked button
        'then look up the link column between the 2 sub tables and get
        'the appropriate link parameters

        For i = 0 To _SubTables.Length - 1
            ' Buttons are matched by their Text, which AddSubTableButtons set to the table name.
            If _SubTables(i).Tables(0).TableName = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Text Then
                subTable = _SubTables(i)

                For j = 0 To _SubTables(i).Tables("DropDowns").Rows.Count - 1
                    If _SubTables(i).Tables("DropDowns").Rows(j).Item("Table") = _DataObject.Tables(0).TableName Then
                        fld = _SubTables(i).Tables("DropDowns").Rows(j).Item("Column")
                        QueryLink = _SubTables(i).Tables("DropDowns").Rows(j).Item("ColLink")
                        ' This needs a selected row in this grid. The last "DropDowns" row that
                        ' links back to this table decides the values.
                        lookvalue = CType(grdMain.SelectedRows(0).Cells(QueryLink).Value, String)
                    End If
                Next
            End If
        Next

        'The child table opens showing only the rows linked to the selected record
        If Not IsNothing(subTable) Then
            Dim child As New SuperSubTable2(WorldClass.Edition, subTable, _AllTables, fld, lookvalue, WorldClass.FormCachePath, SaveToSource_OnFormSave)
            child.SetBindingFilter(lookvalue, fld)
            child.ShowDialog(_Owner)
        End If

    End Sub

#End Region

End Class
