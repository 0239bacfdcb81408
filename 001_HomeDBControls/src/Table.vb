Public Class Table : Inherits ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Private _TableData As DataSet
    Private _Bind As BindingSource
    Private _XMLPath As String
    Private _XSDPath As String
    Private _CFGPath As String
    Private _ctxColumnHead As ContextMenuStrip = New ContextMenuStrip
    Private _ctxRowHead As ContextMenuStrip = New ContextMenuStrip
    Private _RowHeight As Integer
    Private _ColumnsSortChanged As Boolean = False
    Private _DateFormat As String
    Private DBConfig() As String

    Public Property DateFormat() As String
        Get
            Return _DateFormat
        End Get
        Set(ByVal Value As String)
            _DateFormat = Value
        End Set
    End Property
    Public ReadOnly Property Bind() As BindingSource
        Get
            Return _Bind
        End Get
    End Property
    Public Property ColumnHeader_ContextMenuStrip() As ContextMenuStrip
        Get
            Return _ctxColumnHead
        End Get
        Set(ByVal value As ContextMenuStrip)
            _ctxColumnHead = value
        End Set
    End Property
    Public Property RowHeader_ContextMenuStrip() As ContextMenuStrip
        Get
            Return _ctxRowHead
        End Get
        Set(ByVal value As ContextMenuStrip)
            _ctxRowHead = value
        End Set
    End Property
    Public Property RowHeight() As Integer
        Get
            Return _RowHeight
        End Get
        Set(ByVal value As Integer)
            _RowHeight = value
        End Set
    End Property
    Public ReadOnly Property UnderlyingGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Get
            Return Me
        End Get
    End Property
    ReadOnly Property TableData() As DataSet
        Get
            Return _TableData
        End Get
    End Property
    Property TableName() As String
        Get
            Return Me.Name
        End Get
        Set(ByVal value As String)
            Me.Name = value
        End Set
    End Property
    Public ReadOnly Property HasDataSource() As Boolean
        Get
            Return Not IsNothing(DataSource)
        End Get
    End Property

    Public Sub New()
        MyBase.StateNormal.Background.Color1 = Drawing.Color.White
        _RowHeight = 20
        'Header Column
        MyBase.StateNormal.Background.Color1 = Drawing.Color.White
        CType(MyBase.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Back.Color1 = Drawing.Color.LightSteelBlue
        CType(MyBase.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Back.Color2 = Drawing.Color.White
        CType(MyBase.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        'Header Row
        CType(MyBase.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderRow.Back.Color1 = Drawing.Color.White
        CType(MyBase.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderRow.Back.Color2 = Drawing.Color.White
        CType(MyBase.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        'All Tracking Cells
        MyBase.StateTracking.HeaderColumn.Back.Color1 = Drawing.Color.White
        MyBase.StateTracking.HeaderColumn.Back.Color2 = Drawing.Color.LightSteelBlue
        MyBase.StateTracking.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        MyBase.StateTracking.HeaderRow.Back.Color1 = Drawing.Color.LightSteelBlue
        MyBase.StateTracking.HeaderRow.Back.Color2 = Drawing.Color.White
        MyBase.StateTracking.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        'All Pressed Cells
        MyBase.StatePressed.HeaderColumn.Back.Color1 = Drawing.Color.White
        MyBase.StatePressed.HeaderColumn.Back.Color2 = Drawing.Color.LightSteelBlue
        MyBase.StatePressed.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        MyBase.StatePressed.HeaderRow.Back.Color1 = Drawing.Color.LightSteelBlue
        MyBase.StatePressed.HeaderRow.Back.Color2 = Drawing.Color.White
        MyBase.StatePressed.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        'Common
        MyBase.StateCommon.HeaderColumn.Back.Color1 = Drawing.Color.White
        MyBase.StateCommon.HeaderColumn.Back.Color2 = Drawing.Color.LightSteelBlue
        MyBase.StateCommon.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        MyBase.StateCommon.HeaderRow.Back.Color1 = Drawing.Color.LightSteelBlue
        MyBase.StateCommon.HeaderRow.Back.Color2 = Drawing.Color.White
        MyBase.StateCommon.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        'Selected
        MyBase.StateSelected.HeaderColumn.Back.Color1 = Drawing.Color.White
        MyBase.StateSelected.HeaderColumn.Back.Color2 = Drawing.Color.LightSteelBlue
        MyBase.StateSelected.HeaderColumn.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        MyBase.StateSelected.HeaderRow.Back.Color1 = Drawing.Color.LightSteelBlue
        MyBase.StateSelected.HeaderRow.Back.Color2 = Drawing.Color.White
        MyBase.StateSelected.HeaderRow.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        'Change selected highlight
        MyBase.StateSelected.DataCell.Back.Color1 = Drawing.Color.LightGray
        MyBase.StateSelected.DataCell.Back.Color2 = Drawing.Color.White
        MyBase.StateSelected.DataCell.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical

        ' Cells enter edit mode as soon as they are selected.
        MyBase.EditMode = DataGridViewEditMode.EditOnEnter
    End Sub
    Private Sub cAddColumn_Click()
    End Sub

    ''' <summary>
    ''' Saves the data in a schedule
    ''' </summary>
    ''' <param name="Name">The name to associate with the schedule</param>
    ''' <param name="Schedules">An array of Schedule objects to save</param>
    ''' <remarks></remarks>
    Private Sub cfgSaveSchedules(ByVal Name As String, ByRef Schedules() As Schedule)
        ' The name is checked upper-cased against the prefix, and an empty name is refused.
        If Name.ToUpper = "SCHEDULES_" Or Name = "" Then
            MessageBox.Show("Invalid schedule name", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            'first check if there is already a schedule with this name
            Try
                ' A missing name gives Nothing here, so reading TableName throws. The Catch treats
                ' that as "no schedule yet", and the overwrite prompt appears only when the table
                ' exists.
                Dim temp As String = _TableData.Tables("Schedules_" & Name).TableName

                If MessageBox.Show("Are you sure you wish to overwrite this schedule?", "Stop", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.No Then
                    Exit Sub
                End If
            Catch ex As Exception
                'good, it doesn't exist
            End Try

            ' The replacement table is filled completely before the old one is removed. If filling
            ' throws, the exception leaves this method and the old schedule stays in place.
            Dim NewTable As New Data.DataTable("Schedules_" & Name)
            Dim dcName As Data.DataColumn = New Data.DataColumn, _
                dcValue As Data.DataColumn = New Data.DataColumn, _
                dcStartDate As Data.DataColumn = New Data.DataColumn, _
                dcEndDate As Data.DataColumn = New Data.DataColumn, _
                dcRepeat As Data.DataColumn = New Data.DataColumn, _
                dcMonday As Data.DataColumn = New Data.DataColumn, _
                dcTuesday As Data.DataColumn = New Data.DataColumn, _
                dcWednesday As Data.DataColumn = New Data.DataColumn, _
                dcThursday As Data.DataColumn = New Data.DataColumn, _
                dcFriday As Data.DataColumn = New Data.DataColumn, _
                dcSaturday As Data.DataColumn = New Data.DataColumn, _
                dcSunday As Data.DataColumn = New Data.DataColumn

            'initialize the columns
            dcName.ColumnName = "Name"
            dcValue.ColumnName = "Value"
            dcStartDate.ColumnName = "StartDate"
            dcEndDate.ColumnName = "EndDate"
            dcRepeat.ColumnName = "Repeat"
            dcMonday.ColumnName = "Monday"
            dcTuesday.ColumnName = "Tuesday"
            dcWednesday.ColumnName = "Wednesday"
            dcThursday.ColumnName = "Thursday"
            dcFriday.ColumnName = "Friday"
            dcSaturday.ColumnName = "Saturday"
            dcSunday.ColumnName = "Sunday"

            'add columns to table
            NewTable.Columns.Add(dcName)
            NewTable.Columns.Add(dcValue)
            NewTable.Columns.Add(dcStartDate)
            NewTable.Columns.Add(dcEndDate)
            NewTable.Columns.Add(dcRepeat)
            NewTable.Columns.Add(dcMonday)
            NewTable.Columns.Add(dcTuesday)
            NewTable.Columns.Add(dcWednesday)
            NewTable.Columns.Add(dcThursday)
            NewTable.Columns.Add(dcFriday)
            NewTable.Columns.Add(dcSaturday)
            NewTable.Columns.Add(dcSunday)

            'load schedule data
            For i = 0 To Schedules.Length - 1
                NewTable.Rows.Add()
                ' The columns keep the default String type, so every value is stored as text and
                ' converted back when read.
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Name") = Schedules(i).Column
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Value") = Schedules(i).Value
                NewTable.Rows(NewTable.Rows.Count - 1).Item("StartDate") = Schedules(i).StartDate
                NewTable.Rows(NewTable.Rows.Count - 1).Item("EndDate") = Schedules(i).EndDate
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Repeat") = Schedules(i).Repeat
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Monday") = Schedules(i).Monday
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Tuesday") = Schedules(i).Tuesday
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Wednesday") = Schedules(i).Wednesday
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Thursday") = Schedules(i).Thursday
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Friday") = Schedules(i).Friday
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Saturday") = Schedules(i).Saturday
                NewTable.Rows(NewTable.Rows.Count - 1).Item("Sunday") = Schedules(i).Sunday
            Next

            'remove old schedules table
            Try
                ' Remove throws when the table is absent, so the Catch lets a first save through.
                ' Removal must come before Add, because the DataSet refuses a second table with
                ' the same name.
                _TableData.Tables.Remove("Schedules_" & Name)
            Catch ex As Exception

            End Try

            'add schedules table
            _TableData.Tables.Add(NewTable)
        End If
    End Sub
    ''' <summary>
    ''' Backs up details about column order
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cfgSaveColumnOrder()
        Dim NewTable As New Data.DataTable("ColumnOrder")
        Dim dcName As Data.DataColumn = New Data.DataColumn, _
            dcIndex As Data.DataColumn = New Data.DataColumn

        'initialize the columns
        dcName.ColumnName = "Name"
        dcIndex.ColumnName = "Index"

        'add columns to table
        NewTable.Columns.Add(dcName)
        NewTable.Columns.Add(dcIndex)

        'load data
        For i = 0 To _
            Columns.Count - 1
            ' The outer loop walks display positions and the inner loop finds the column at that
            ' position, so rows come out in on-screen order. For example, DisplayIndex values 2,
            ' 0, 1 for columns 0, 1, 2 give rows for column 1, then 2, then 0. The restore step
            ' relies on this ascending order.
            For j = 0 To _
                Columns.Count - 1
                If Columns(j).DisplayIndex = i Then
                    NewTable.Rows.Add()
                    NewTable.Rows(NewTable.Rows.Count - 1).Item("Name") = Columns(j).HeaderText
                    NewTable.Rows(NewTable.Rows.Count - 1).Item("Index") = Columns(j).DisplayIndex
                End If
            Next
        Next

        'remove old column order table
        Try
            _TableData.Tables.Remove("ColumnOrder")
        Catch ex As Exception

        End Try

        'add column order table
        _TableData.Tables.Add(NewTable)
    End Sub
    ''' <summary>
    ''' Backs up details about column widths
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cfgSaveColumnWidths()
        Dim NewTable As New Data.DataTable("ColumnWidths")
        Dim dcName As Data.DataColumn = New Data.DataColumn, _
            dcWidth As Data.DataColumn = New Data.DataColumn

        'initialize the columns
        dcName.ColumnName = "Name"
        dcWidth.ColumnName = "Width"

        'add columns to table
        NewTable.Columns.Add(dcName)
        NewTable.Columns.Add(dcWidth)

        'load data
        For i = 0 To Columns.Count - 1
            NewTable.Rows.Add()
            NewTable.Rows(NewTable.Rows.Count - 1).Item("Name") = Columns(i).HeaderText
            NewTable.Rows(NewTable.Rows.Count - 1).Item("Width") = Columns(i).Width
        Next

        'remove old column widths table
        Try
            _TableData.Tables.Remove("ColumnWidths")
        Catch ex As Exception

        End Try

        'add column widths table
        _TableData.Tables.Add(NewTable)
    End Sub

    ''' <summary>
    ''' The saved width and order tables are matched on HeaderText, so a renamed header loses its
    ''' saved layout.
    ''' </summary>
    Private Sub DataSource_Changed()
        'This procedure sees if there are any specified column order or widths,
        'if so, it sets them.

        'check for dates
        For i = 0 To _TableData.Tables(0).Columns.Count - 1
            ' Date detection relies on the full type name returned by GetColumnDataType.
            If GetColumnDataType(_TableData.Tables(0).Columns(i).ColumnName) = "System.DateTime" Then
                Columns(_TableData.Tables(0).Columns(i).ColumnName).DefaultCellStyle.Format = _DateFormat
            End If
        Next

        ' With no ColumnWidths table the lookup gives Nothing and Rows throws into this Catch.
        ' Widths already applied before a failing row stay applied.
        Try
            'set column widths
            For i = 0 To _TableData.Tables("ColumnWidths").Rows.Count - 1
                For j = 0 To Columns.Count - 1
                    If Columns(j).HeaderText = _TableData.Tables("ColumnWidths").Rows(i).Item("Name") Then
                        ' The stored width is assigned through implicit conversion. A non-numeric
                        ' value throws and skips the remaining widths.
                        Columns(j).Width = _TableData.Tables("ColumnWidths").Rows(i).Item("Width")
                    End If
                Next
            Next
        Catch ex As Exception
            'no column widths table
        End Try

        ' Order is applied after widths and in row order. The rows were written in ascending
        ' Index, so each assignment only shifts columns that have not yet been placed. For
        ' example, placing A at 0, then B at 1, then C at 2 ends as A, B, C whatever the start
        ' order.
        Try
            'set column orders
            For i = 0 To _TableData.Tables("ColumnOrder").Rows.Count - 1
                For j = 0 To Columns.Count - 1
                    If Columns(j).HeaderText = _TableData.Tables("ColumnOrder").Rows(i).Item("Name") Then
                        Columns(j).DisplayIndex = _TableData.Tables("ColumnOrder").Rows(i).Item("Index")
                    End If
                Next
            Next
        Catch ex As Exception
            'no column orders table
        End Try

        ScrollBars = ScrollBars.Both

        'Get config
        GetConfig()

        'Add right-click context menu to column headers
        For i = 0 To Columns.Count - 1
            ' Menus are set per header cell, so they must be attached again after every rebuild.
            ' GetData(Boolean) clears all columns.
            Columns(i).HeaderCell.ContextMenuStrip = _ctxColumnHead
        Next
    End Sub
    Public Sub ColumnOrderChanged()
    End Sub

    ''' <summary>
    ''' Gets the value of an item in the config
    ''' </summary>
    ''' <param name="Index">Index of the item to get</param>
    ''' <returns>String value of config item</returns>
    ''' <remarks></remarks>
    Function GetConfigItem(ByVal Index As Integer) As String
        ' An index outside the loaded items throws. Before GetConfig has run, DBConfig is Nothing.
        Return DBConfig(Index)
    End Function
    ''' <summary>
    ''' Updates the value of an config item
    ''' </summary>
    ''' <param name="Index">String representation of the index to set</param>
    ''' <param name="Value">New value</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function UpdateConfigItem(ByVal Index As String, ByVal Value As String) As Boolean
        ' The string index is converted to Integer implicitly, and every update rewrites the whole
        ' config file.
        DBConfig(Index) = Value
        SaveConfig()
    End Function

    ''' <summary>
    ''' Adds the selected row to a given Word document.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ExportRowToDocument()
        Dim names(Columns.Count - 1) As String
        Dim data(Columns.Count - 1) As String

        'get stuff
        For i = 0 To Columns.Count - 1
            names(i) = Columns(i).HeaderText
            ' At least one selected row is required, or SelectedRows.Item(0) throws. Values are
            ' read in column collection order, not display order.
            data(i) = Convert.ToString(SelectedRows.Item(0).Cells(i).Value)
        Next

        'open document
        Dim d As Document = New Document
        Dim OpenDoc As OpenFileDialog = New OpenFileDialog
        If OpenDoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen document is opened and then saved back to the same path.
            d.OpenDocument(OpenDoc.FileName)

            'add values
            d.AddValues(names, data)

            'save doc
            d.SaveDocument(OpenDoc.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Changes properties of a column. Exports data, deletes column, adds new column, imports data. If changing string -> int, conversion can fail -> could be data loss. May need to warn user to save their work before proceeding.
    ''' </summary>
    ''' <param name="Name">Name of column to modify</param>
    ''' <param name="DataType">New data type for column</param>
    ''' <param name="Autoincrement">True if autoincrement is to be on, False if not</param>
    ''' <returns>Index of the changed column, 0 for failure</returns>
    ''' <remarks></remarks>
    Function ModifyColumn(ByVal Name As String, ByVal DataType As String, ByVal autoincrement As Boolean) As Integer
        ' If several columns matched, the last one would win. If no column has this name, the
        ' function ends without Return and yields 0.
        Dim ColToChange As Integer
        For i = 0 To _TableData.Tables(0).Columns.Count - 1
            If _TableData.Tables(0).Columns(i).ColumnName = Name Then
                ColToChange = i
            End If
        Next

        ' The Return inside the loop ends the For Each right after Columns.Remove. Continuing to
        ' enumerate a collection after removing from it would throw.
        For Each col As DataColumn In _TableData.Tables(0).Columns
            If col.ColumnName = Name Then
                Try
                    ' Every value is captured as a string, and DBNull becomes "".
                    Dim temp_storage(_TableData.Tables(0).Rows.Count - 1) As String
                    For j = 0 To _TableData.Tables(0).Rows.Count - 1
                        If Not IsDBNull(_TableData.Tables(0).Rows(j).Item(ColToChange)) Then
                            temp_storage(j) = _TableData.Tables(0).Rows(j).Item(ColToChange)
                        Else
                            temp_storage(j) = ""
                        End If
                    Next
                    _TableData.Tables(0).Columns.Remove(col)
                    ' AddColumn appends the new column, which is why the restore loop writes to
                    ' the last column index.
                    Dim newcol As DataColumn = AddColumn(Name, DataType, autoincrement)
                    For i = 0 To temp_storage.Length - 1
                        Try
                            ' A value that cannot convert to the new type leaves that cell null,
                            ' and the loop moves on. For example, "abc" or "" into Number
                            ' (Integer) gives DBNull.
                            _TableData.Tables(0).Rows(i).Item(_TableData.Tables(0).Columns.Count - 1) = temp_storage(i)
                        Catch ex As Exception
                            'can't convert value or is null value or something
                        End Try
                    Next

                    'update everywhere
                    SaveExisting(False)
                    Return _TableData.Tables(0).Columns.Count - 1
                Catch ex As Exception
                    MessageBox.Show("An error occured while converting the data.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return 0
                End Try
            End If
        Next
    End Function

    ''' <summary>
    ''' A name that is not found ends without Return and yields False.
    ''' </summary>
    Function GetColumnAutoIncrement(ByVal Name As String) As Boolean
        For Each col As DataColumn In _TableData.Tables(0).Columns
            If col.ColumnName = Name Then
                Return col.AutoIncrement
            End If
        Next
    End Function
    ''' <summary>
    ''' This returns the full type name, such as "System.DateTime", or "" when the name is not
    ''' found.
    ''' </summary>
    Function GetColumnDataType(ByVal Name As String) As String
        For Each col As DataColumn In _TableData.Tables(0).Columns
            If col.ColumnName = Name Then
                Return col.DataType.ToString
            End If
        Next

        Return ""
    End Function
    ''' <summary>
    ''' Creates a column with the given settings.
    ''' </summary>
    ''' <param name="Name">Name of column</param>
    ''' <param name="DataType">Type of data</param>
    ''' <param name="AutoIncrement">Whether or not the column autoincrements</param>
    ''' <param name="LinkTable">Table to link to</param>
    ''' <param name="LinkColumn">Column in table to link to</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AddColumn(ByVal Name As String, ByVal DataType As String, ByVal AutoIncrement As Boolean, Optional ByVal LinkTable As String = "", Optional ByVal LinkColumn As String = "") As DataColumn

        Dim NewCol As DataColumn = New DataColumn
        'Properties
        NewCol.Caption = Name
        NewCol.ColumnName = Name
        ' The DataType values are display labels. An unlisted label leaves the default String type
        ' and writes no DropDowns or Links row.
        Select Case DataType
            Case "Text"
                NewCol.DataType = Type.GetType("System.String")
            Case "Number (Integer)"
                NewCol.DataType = Type.GetType("System.Int32")
            Case "Number (Decimal)"
                NewCol.DataType = Type.GetType("System.Decimal")
            Case "Yes/No"
                NewCol.DataType = Type.GetType("System.Boolean")
            Case "Date"
                NewCol.DataType = Type.GetType("System.DateTime")
            Case "Drop Down"
                NewCol.DataType = Type.GetType("System.String")
                ' This needs the DropDowns table that CheckForDropDowns creates. Otherwise the
                ' lookup gives Nothing and throws.
                _TableData.Tables("DropDowns").Rows.Add()
                _TableData.Tables("DropDowns").Rows(_TableData.Tables("DropDowns").Rows.Count - 1).Item("Column") = Name
                _TableData.Tables("DropDowns").Rows(_TableData.Tables("DropDowns").Rows.Count - 1).Item("Table") = LinkTable
                _TableData.Tables("DropDowns").Rows(_TableData.Tables("DropDowns").Rows.Count - 1).Item("ColLink") = LinkColumn
            Case "Link"
                NewCol.DataType = Type.GetType("System.String")
                ' The Links table must already be in the DataSet, or this line throws.
                _TableData.Tables("Links").Rows.Add()
                _TableData.Tables("Links").Rows(_TableData.Tables("Links").Rows.Count - 1).Item("Column") = Name
        End Select
        If AutoIncrement = True Then
            NewCol.AutoIncrement = True
            ' With seed 1 and step 1, generated values run 1, 2, 3 and so on.
            NewCol.AutoIncrementSeed = 1
            NewCol.AutoIncrementStep = 1
        End If

        'write to memory to save for later
        _TableData.Tables(0).Columns.Add(NewCol)
        ' The schema is written because the column set changed.
        SaveExisting(True)

        'return added column so can modify further
        Return NewCol
    End Function
    ''' <summary>
    ''' Deletes a column
    ''' </summary>
    ''' <param name="Name">Column name</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteColumn(ByVal Name As String)
        ' Remove throws if no column has this name, before any DropDowns rows are touched.
        _TableData.Tables(0).Columns.Remove(Name)

        ' Select() returns an array copy of the rows, which is what allows rows to be removed
        ' inside the loop. Looping over Rows directly would throw once a row was removed.
        For Each row As DataRow In _TableData.Tables("DropDowns").Select()
            If row.Item("Column") = Name Then
                _TableData.Tables("DropDowns").Rows.Remove(row)
            End If
        Next

        SaveExisting(True)
    End Function

    ''' <summary>
    ''' Destroys table. Deletes files etc.
    ''' </summary>
    ''' <remarks></remarks>
    Public Function DeleteTable()
        Try
            'delete files
            If Not _XMLPath = "" Then IO.File.Delete(_XMLPath)
            If Not _XSDPath = "" Then IO.File.Delete(_XSDPath)

            Return True
        Catch ex As Exception
            'can't delete
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Modifies table to have DateTimePickers for Date fields
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckForDateColumn()
        For Each col As DataColumn In _TableData.Tables(0).Columns
            If GetColumnDataType(col.ColumnName) = "System.DateTime" Then
                'replace with new date picker type
                Dim c As ComponentFactory.Krypton.Toolkit.KryptonDataGridViewDateTimePickerColumn = New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewDateTimePickerColumn
                c.Name = col.ColumnName
                c.DataPropertyName = col.ColumnName
                c.HeaderText = col.ColumnName
                ' The check box allows a date cell to be left without a value.
                c.ShowCheckBox = True
                columns.add(c)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Modifies table to have ComboBoxes for Drop Down fields
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckForDropDowns()
        ' The DropDowns table is created only when the data table is the sole table. If other
        ' tables exist but DropDowns does not, the lookup below throws and the outer Catch skips
        ' every drop-down.
        If _TableData.Tables.Count = 1 Then
            'no DropDown table, create one
            Dim NewTable As New Data.DataTable("DropDowns")
            Dim dcColumn As Data.DataColumn = New Data.DataColumn, _
                dcTable As Data.DataColumn = New Data.DataColumn, _
                dcColLink As Data.DataColumn = New Data.DataColumn

            'initialize the columns
            dcColumn.ColumnName = "Column"
            dcTable.ColumnName = "Table"
            dcColLink.ColumnName = "ColLink"

            'add columns to table
            NewTable.Columns.Add(dcColumn)
            NewTable.Columns.Add(dcTable)
            NewTable.Columns.Add(dcColLink)

            'add drop downs table
            _TableData.Tables.Add(NewTable)
        End If

        Try
            For Each col As DataColumn In _TableData.Tables(0).Columns
                'look in table each column - does it have a dropdown?
                For Each row As DataRow In _TableData.Tables("DropDowns").Rows
                    If row.Item("Column") = col.ColumnName Then
                        Dim NewCol As ComponentFactory.Krypton.Toolkit.KryptonDataGridViewComboBoxColumn = New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewComboBoxColumn
                        'found one, modify column so become combobox
                        NewCol.Name = col.ColumnName
                        NewCol.DataPropertyName = col.ColumnName
                        NewCol.HeaderText = col.ColumnName
                        ' DropDownList limits entry to the listed values.
                        NewCol.DropDownStyle = ComboBoxStyle.DropDownList

                        'load values from table
                        Try
                            Dim TempSet As DataSet = New DataSet

                            'build path by removeing current file name and replcaing with drop down's file name
                            Dim temp1 As String, temp2 As String, temp3 As String
                            temp1 = _TableData.Tables(0).TableName & ".XML"
                            temp2 = row.Item("Table") & ".XML"
                            ' The linked file path is made by swapping the current file name for
                            ' the linked one in an upper-cased path. For example, data\Books.xml
                            ' with linked table Authors gives DATA\AUTHORS.XML. Replace changes
                            ' every occurrence of the name, and the first table's name must match
                            ' its file name.
                            temp3 = _XMLPath.ToUpper.Replace(temp1.ToUpper, temp2.ToUpper)
                            TempSet.ReadXml(temp3)
                            '1 read table data
                            '2 compare returned table to see if column there
                            '3 if not, add
                            'loop this to add all items
                            For Each thisrow As DataRow In TempSet.Tables(0).Rows
                                ' The linked value goes through implicit conversion to String. A
                                ' failure here stops collecting further values for this column,
                                ' but the column is still added.
                                Dim ToCheck As String = thisrow.Item(row.Item("ColLink"))
                                Dim foundval As Boolean = False

                                'loop through all items already added
                                For i = 0 To NewCol.Items.Count - 1
                                    If ToCheck = NewCol.Items(i) Then
                                        foundval = True
                                        Exit For
                                    End If
                                Next
                                If foundval = False Then
                                    'item not already added, so add
                                    NewCol.Items.Add(ToCheck)
                                End If
                            Next
                        Catch ex As Exception
                            'reading xml stuff didn't work
                        End Try

                        'replace with new combobox type
                        Me.Columns.Add(NewCol)
                    End If
                Next
            Next

        Catch ex As Exception
            'no drop-down table
        End Try
    End Sub

    ''' <summary>
    ''' Gets data from XML files and initializes the datagridview. CONSTRUCTOR
    ''' </summary>
    ''' <param name="Path">Path to the XML file.</param>
    ''' <param name="WithSchema">Whether or not to use the XSD as well as the XML file.</param>
    ''' <param name="PathToConfig">Path to a configuration file. If none, should be ""</param>
    ''' <returns></returns>
    ''' <remarks>When opening a table, this should always be called first.</remarks>
    Function GetData(ByVal Path As String, ByVal WithSchema As Boolean, ByVal PathToConfig As String)
        Try
            Me.AllowUserToOrderColumns = True

            'set path to files and config files
            _XMLPath = Path & ".xml"
            _XSDPath = Path & ".xsd"
            _CFGPath = PathToConfig

            'open to data/bind
            _TableData = New DataSet
            If WithSchema = True Then
                ' Reading the schema first gives the columns their real types. Without it ReadXml
                ' infers the columns, and the DateTime check in DataSource_Changed may then find
                ' no date columns.
                _TableData.ReadXmlSchema(_XSDPath)
            End If
            _TableData.ReadXml(_XMLPath)

            'check if drop downs or datetimepickers (need to modify these columns)
            CheckForDropDowns()
            CheckForDateColumn()

            'bind to table
            _Bind = New BindingSource
            _Bind.DataSource = _TableData.Tables(0)
            Me.DataSource = _Bind

            'connect to methods / configure data
            DataSource_Changed()

            Return True
        Catch ex As Exception
            'probably failed to load file
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Gets data from XML file and displays after clearing the table first. Still uses the existing XSD schema.
    ''' </summary>
    ''' <param name="WithSchema">Whether or not to use the XSD as well as the XML file.</param>
    ''' <returns>True or False indicating success/failure.</returns>
    ''' <remarks>This function can be used if data is being added to the XML file externally.</remarks>
    Function GetData(ByVal WithSchema As Boolean)
        Try
            ' Clearing stops the picker and combo columns from a previous load piling up. The
            ' paths from the three-argument GetData are reused, so that overload must have run
            ' first.
            Columns.Clear()

            'open to data/bind
            _TableData = New DataSet
            If WithSchema = True Then
                _TableData.ReadXmlSchema(_XSDPath)
            End If
            _TableData.ReadXml(_XMLPath)
            CheckForDropDowns()
            CheckForDateColumn()
            _Bind = New BindingSource
            _Bind.DataSource = _TableData.Tables(0)
            Me.DataSource = _Bind

            DataSource_Changed()

            Return True
        Catch ex As Exception
            'probably failed to load file
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a filter
    ''' </summary>
    ''' <param name="Name">Name to save filter as</param>
    ''' <param name="Filters">Array of Filter objects to save</param>
    ''' <returns>True for success, False for failure</returns>
    ''' <remarks></remarks>
    Function AddFilter(ByVal Name As String, ByRef Filters() As Filter)
        Try
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Gets the name of every saved filter
    ''' </summary>
    ''' <returns>String array of names of saved filters</returns>
    ''' <remarks></remarks>
    Function GetFilters() As String()
        Try
            Dim counter As Integer = 0

            Dim FilterNames(0) As String
            For i = 0 To _TableData.Tables.Count - 1
                If _TableData.Tables(i).TableName.StartsWith("Filters_") Then
                    ' Names are returned with the "Filters_" prefix still on.
                    FilterNames(FilterNames.Length - 1) = _TableData.Tables(i).TableName
                    ' The array grows by one slot per match, and the final ReDim drops the unused
                    ' trailing slot. For example, two matches give length 3, trimmed to 2. No
                    ' matches trims to an empty array rather than Nothing.
                    ReDim Preserve FilterNames(FilterNames.Length)
                End If
            Next
            ReDim Preserve FilterNames(FilterNames.Length - 2)

            Return FilterNames
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Saves a schedule
    ''' </summary>
    ''' <param name="Name">Name to save schedule as</param>
    ''' <param name="Schedules">Array of Schedule objects to save</param>
    ''' <returns>True for successs, False for failure</returns>
    ''' <remarks></remarks>
    Function AddSchedule(ByVal Name As String, ByRef Schedules() As Schedule)
        Try
            cfgSaveSchedules(Name, Schedules)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Gets schedule data by name
    ''' </summary>
    ''' <param name="Name">Name of schedule to get</param>
    ''' <returns>Schedule object or nothing for failure</returns>
    ''' <remarks></remarks>
    Function GetSchedule(ByVal Name As String) As Schedule()
        Try
            ' This uses the same grow-then-trim pattern: one slot is added per row, and the extra
            ' slot is dropped after the loop. A missing schedule table throws and returns Nothing.
            Dim retvar(0) As Schedule
            For i = 0 To _TableData.Tables("Schedules_" & Name).Rows.Count - 1
                retvar(i) = New Schedule(Me, "")

                retvar(i).Column = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Name")
                retvar(i).Value = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Value")
                retvar(i).StartDate = _TableData.Tables("Schedules_" & Name).Rows(i).Item("StartDate")
                retvar(i).EndDate = _TableData.Tables("Schedules_" & Name).Rows(i).Item("EndDate")
                ' A stored Repeat text other than these three leaves Repeat at its default.
                Select Case _TableData.Tables("Schedules_" & Name).Rows(i).Item("Repeat")
                    Case "Run Once"
                        retvar(i).Repeat = Schedule.RepeatType.RunOnce
                    Case "Daily"
                        retvar(i).Repeat = Schedule.RepeatType.Daily
                    Case "Weekly"
                        retvar(i).Repeat = Schedule.RepeatType.Weekly
                End Select
                retvar(i).Monday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Monday")
                retvar(i).Tuesday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Tuesday")
                retvar(i).Wednesday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Wednesday")
                retvar(i).Thursday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Thursday")
                retvar(i).Friday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Friday")
                retvar(i).Saturday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Saturday")
                retvar(i).Sunday = _TableData.Tables("Schedules_" & Name).Rows(i).Item("Sunday")

                ReDim Preserve retvar(i + 1)
            Next
            ReDim Preserve retvar(retvar.Length - 2)

            'return
            Return retvar
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Gets the name of every saved schedule
    ''' </summary>
    ''' <returns>String array of names of saved schedules</returns>
    ''' <remarks></remarks>
    Function GetSchedules() As String()
        Try
            Dim counter As Integer = 0

            Dim ScheduleNames(0) As String
            For i = 0 To _TableData.Tables.Count - 1
                If _TableData.Tables(i).TableName.StartsWith("Schedules_") Then
                    ' Names are returned with the "Schedules_" prefix still on. Growth and
                    ' trimming work as in GetFilters.
                    ScheduleNames(ScheduleNames.Length - 1) = _TableData.Tables(i).TableName
                    ReDim Preserve ScheduleNames(ScheduleNames.Length)
                End If
            Next
            ReDim Preserve ScheduleNames(ScheduleNames.Length - 2)

            Return ScheduleNames
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Saves data as XSD and XML to given file paths. Only use this when creating a NEW table, otherwise incorrect XML path property will be set.
    ''' </summary>
    ''' <param name="XML">Path to save XML file at</param>
    ''' <param name="XSD">Path to save XSD file at</param>
    ''' <param name="CFG">Path to save config file at</param>
    ''' <returns>Success/failure.</returns>
    ''' <remarks></remarks>
    Function SaveNew(ByVal XML As String, ByVal XSD As String, ByVal CFG As String) As Boolean
        Try
            ' The layout tables are refreshed first so that they are written into the XML with the
            ' data.
            cfgSaveColumnWidths()
            cfgSaveColumnOrder()

            ' An empty XSD path writes the data file only.
            If Not XSD = "" Then _TableData.WriteXmlSchema(XSD)
            _TableData.WriteXml(XML)

            _XMLPath = XML
            _XSDPath = XSD
            _CFGPath = CFG
            If Not CFG = "" AndAlso DBConfig IsNot Nothing Then SaveConfig()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Saves XSD and XML files in place
    ''' </summary>
    ''' <param name="WithSchema">Whether or not to save to the XSD file</param>
    ''' <returns>Success/failure</returns>
    ''' <remarks></remarks>
    Function SaveExisting(ByVal WithSchema As Boolean) As Boolean
        Try
            cfgSaveColumnWidths()
            cfgSaveColumnOrder()


            If WithSchema = True Then
                'save schema as well
                If _XSDPath = "" Then Return False

                'update schema
                _TableData.WriteXmlSchema(_XSDPath)
            End If

            If _XMLPath = "" Then Return False
            _TableData.WriteXml(_XMLPath)

            'update tabledata
            GetData(True)
            Return True
        Catch ex As Exception
            'failed to save
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Gets the config from text file.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetConfig()

        If _CFGPath = "" Then
            DBConfig = Nothing
            Exit Sub
        End If

        'step 1 - get the plain text and load into strings
        Dim text As String = ""
        Dim reader As IO.StreamReader = New IO.StreamReader(_CFGPath)
        text = reader.ReadToEnd()
        reader.Close()

        'step 2 - SPLIT INTO ARRAY
        DBConfig = Split(text, "|||")
    End Sub
    ''' <summary>
    ''' Saves the array (DBConfig) in a plaintext database format.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveConfig()
        Dim DBConfigText As String = ""

        'step 1 - JOIN ARRAY
        For i = 0 To DBConfig.Length - 1
            DBConfigText = DBConfigText & DBConfig(i) & "|||"
        Next

        'step 2 - remove last 3 characters
        DBConfigText = DBConfigText.Substring(0, DBConfigText.Length - 3)

        'step 3 - save to file
        Dim writer As IO.StreamWriter = New IO.StreamWriter(_CFGPath, False)
        writer.Write(DBConfigText)
        writer.Close()
    End Sub

    'Grid events
    Private Sub Table_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Me.CellValueChanged
        ' Every cell edit stamps config item 1 and rewrites the file. This is skipped unless a
        ' config with at least two items is loaded.
        If DBConfig IsNot Nothing AndAlso DBConfig.Length > 1 Then
            UpdateConfigItem(1, Now.ToLongDateString & " " & Now.ToShortTimeString)
        End If
    End Sub
    Private Sub Table_ColumnDisplayIndexChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles Me.ColumnDisplayIndexChanged
    End Sub
End Class
