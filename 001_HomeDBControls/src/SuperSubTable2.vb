' Shows the first table of a DataSet in a HomeGrid window, with filtering and saving of column
' layout. The constructor writes the edition and cache path into WorldClass and adds any missing
' helper tables to the DataSet. It then runs the grid's CheckForDropDowns, CheckForLinks and
' CheckForDateColumn, and only after that binds the table through a BindingSource that
' HomeGrid1.Filter also receives. SetConstraint, SetConstraints and SetBindingFilter all write the
' same Filter, so the latest call wins, and closing the form saves the layout and unbinds the
' grid.
Imports System.Windows.Forms
Imports System.Data

Public Class SuperSubTable2
    Public ReadOnly Property Grid() As HomeGrid
        Get
            Grid = HomeGrid1
        End Get
    End Property

    ''' <summary>
    ''' Wraps the DataObject's first table; the constructor creates it and RefreshMe binds it again.
    ''' </summary>
    Public Property BindingObject() As System.Windows.Forms.BindingSource

    Public ReadOnly Property LinkColumn() As String
        Get
            LinkColumn = HomeGrid1._LinkColumn
        End Get
    End Property
    Public ReadOnly Property LinkValue() As String
        Get
            LinkValue = HomeGrid1._LinkValue
        End Get
    End Property

    ''' <summary>
    ''' Joins the non-empty constraints with AND, each in parentheses: {"A &gt; 1", "", "B = 2"}
    ''' gives "(A &gt; 1) AND (B = 2)". An empty array leaves the filter as it is, but an array
    ''' holding only empty strings calls SetConstraint with "", which replaces the current filter. A
    ''' Nothing array throws on Length.
    ''' </summary>
    Public Sub SetConstraints(ByVal Constraints() As String)
        Dim Combined As String = ""
        For i = 0 To Constraints.Length - 1
            If Constraints(i) <> "" Then
                If Combined <> "" Then Combined &= " AND "
                Combined &= "(" & Constraints(i) & ")"
            End If
        Next
        If Constraints.Length > 0 Then SetConstraint(Combined)
    End Sub
    ''' <summary>
    ''' Replaces whatever filter SetConstraints or SetBindingFilter set before.
    ''' </summary>
    Public Sub SetConstraint(ByVal Constraint As String)
        HomeGrid1.DataSource.Filter = Constraint
    End Sub
    ''' <summary>
    ''' Filters to rows whose link column equals the parent ID, compared as a quoted string. Single
    ''' quotes are doubled, so ParentID a'b with LinkColumn Col becomes [Col] = 'a''b'. If either
    ''' argument is empty, the existing filter is kept.
    ''' </summary>
    Public Sub SetBindingFilter(ByVal ParentID As String, ByVal LinkColumn As String)
        If ParentID = "" Or LinkColumn = "" Then
            Exit Sub
        Else
            HomeGrid1.DataSource.Filter = "[" & LinkColumn & "] = '" & ParentID.Replace("'", "''") & "'"
        End If

    End Sub

    ''' <summary>
    ''' Column widths and order are saved before grdMain is unbound and its rows cleared.
    ''' </summary>
    Private Sub SuperSubTable2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        HomeGrid1.SaveColumnWidths()
        HomeGrid1.SaveColumnOrder()
        HomeGrid1.grdMain.DataSource = Nothing
        HomeGrid1.grdMain.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Repeats the constructor's setup against the existing BindingObject: unbinding first lets the
    ''' three checks run before the grid binds again, in the same order as in the constructor.
    ''' </summary>
    Public Sub RefreshMe()
        HomeGrid1.DataSource = Nothing
        HomeGrid1.CheckForDropDowns()
        HomeGrid1.CheckForLinks()
        HomeGrid1.CheckForDateColumn()
        HomeGrid1.DataSource = BindingObject
    End Sub

    ''' <summary>
    ''' Makes sure the DataSet carries the helper tables the grid uses. ColumnWidths (Name, Width)
    ''' and ColumnOrder (Name, Index) are added when missing, and Filters (Column, Operator, Value)
    ''' is added at the end.
    ''' </summary>
    Private Sub ValidateDataObject(ByRef Obj As DataSet)
        If WorldClass.FindTable("ColumnWidths", Obj) = False Then
            Dim dt_ColumnWidths As DataTable
            Dim dc_Name, dc_Width As DataColumn
            dt_ColumnWidths = New DataTable("ColumnWidths")
            dc_Name = New DataColumn("Name", Type.GetType("System.String"))
            dc_Width = New DataColumn("Width", Type.GetType("System.Int32"))
            dt_ColumnWidths.Columns.Add(dc_Name)
            dt_ColumnWidths.Columns.Add(dc_Width)
            Obj.Tables.Add(dt_ColumnWidths)
        End If

        If WorldClass.FindTable("ColumnOrder", Obj) = False Then
            Dim dt_ColumnOrder As DataTable
            Dim dc_Name, dc_Index As DataColumn
            dt_ColumnOrder = New DataTable("ColumnOrder")
            dc_Name = New DataColumn("Name", Type.GetType("System.String"))
            dc_Index = New DataColumn("Index", Type.GetType("System.Int32"))
            dt_ColumnOrder.Columns.Add(dc_Name)
            dt_ColumnOrder.Columns.Add(dc_Index)
            Obj.Tables.Add(dt_ColumnOrder)
        End If

        'Check for TableLinks table and rename to DropDowns table
        If WorldClass.FindTable("TableLinks", Obj) = True Then
            ' A legacy TableLinks table becomes DropDowns only when neither DropDowns nor
            ' DropDowns_IGNORE exists, so an existing drop-down table keeps its name.
            If WorldClass.FindTable("DropDowns", Obj) = False And WorldClass.FindTable("DropDowns_IGNORE", Obj) = False Then
                Obj.Tables("TableLinks").TableName = "DropDowns"
            End If
        End If

        'Check for DropDowns table, or TableLinks table that needs to be renamed to DropDowns for proper editions
        If WorldClass.Edition = 1 Then
            ' Edition 1 hides drop-downs and links by adding an _IGNORE suffix to their names, or
            ' creates empty _IGNORE tables; an edition below 1 leaves both untouched. Example:
            ' with Edition 1 and only TableLinks present, TableLinks is renamed DropDowns above,
            ' then DropDowns_IGNORE here, and an empty Links_IGNORE is created.
            If WorldClass.FindTable("DropDowns", Obj) = True Then
                Obj.Tables("DropDowns").TableName = "DropDowns_IGNORE"
            ElseIf WorldClass.FindTable("DropDowns_IGNORE", Obj) = True Then

            ElseIf WorldClass.FindTable("DropDowns", Obj) = False And WorldClass.FindTable("DropDowns_IGNORE", Obj) = False Then
                ' Uses the same four string columns as the plain DropDowns table, so renaming it
                ' back under a higher edition keeps the schema.
                Dim dt_DropDowns As DataTable
                Dim dc_Column, dc_Table, dc_ColLink, dc_Constraints As DataColumn
                dt_DropDowns = New DataTable("DropDowns_IGNORE")
                dc_Column = New DataColumn("Column", Type.GetType("System.String"))
                dc_Table = New DataColumn("Table", Type.GetType("System.String"))
                dc_ColLink = New DataColumn("ColLink", Type.GetType("System.String"))
                dc_Constraints = New DataColumn("Constraints", Type.GetType("System.String"))
                dt_DropDowns.Columns.Add(dc_Column)
                dt_DropDowns.Columns.Add(dc_Table)
                dt_DropDowns.Columns.Add(dc_ColLink)
                dt_DropDowns.Columns.Add(dc_Constraints)
                Obj.Tables.Add(dt_DropDowns)
            End If


            If WorldClass.FindTable("Links", Obj) = True Then
                Obj.Tables("Links").TableName = "Links_IGNORE"
            ElseIf WorldClass.FindTable("Links_IGNORE", Obj) = True Then

            ElseIf WorldClass.FindTable("Links", Obj) = False And WorldClass.FindTable("Links_IGNORE", Obj) = False Then
                Dim dt_Links As DataTable
                Dim dc_Column As DataColumn
                dt_Links = New DataTable("Links_IGNORE")
                dc_Column = New DataColumn("Column", Type.GetType("System.String"))
                dt_Links.Columns.Add(dc_Column)
                Obj.Tables.Add(dt_Links)
            End If

        ElseIf WorldClass.Edition > 1 Then
            ' Editions above 1 keep existing DropDowns and Links, give _IGNORE tables back their
            ' plain names, and create empty plain tables when neither form exists.
            If WorldClass.FindTable("DropDowns", Obj) = True Then

            ElseIf WorldClass.FindTable("DropDowns_IGNORE", Obj) = True Then
                Obj.Tables("DropDowns_IGNORE").TableName = "DropDowns"
            ElseIf WorldClass.FindTable("DropDowns", Obj) = False And WorldClass.FindTable("DropDowns_IGNORE", Obj) = False Then
                Dim dt_DropDowns As DataTable
                Dim dc_Column, dc_Table, dc_ColLink, dc_Constraints As DataColumn
                dt_DropDowns = New DataTable("DropDowns")
                dc_Column = New DataColumn("Column", Type.GetType("System.String"))
                dc_Table = New DataColumn("Table", Type.GetType("System.String"))
                dc_ColLink = New DataColumn("ColLink", Type.GetType("System.String"))
                dc_Constraints = New DataColumn("Constraints", Type.GetType("System.String"))
                dt_DropDowns.Columns.Add(dc_Column)
                dt_DropDowns.Columns.Add(dc_Table)
                dt_DropDowns.Columns.Add(dc_ColLink)
                dt_DropDowns.Columns.Add(dc_Constraints)
                Obj.Tables.Add(dt_DropDowns)
            End If

            If WorldClass.FindTable("Links", Obj) = True Then

            ElseIf WorldClass.FindTable("Links_IGNORE", Obj) = True Then
                Obj.Tables("Links_IGNORE").TableName = "Links"
            ElseIf WorldClass.FindTable("Links", Obj) = False And WorldClass.FindTable("Links_IGNORE", Obj) = False Then
                Dim dt_Links As DataTable
                Dim dc_Column As DataColumn
                dt_Links = New DataTable("Links")
                dc_Column = New DataColumn("Column", Type.GetType("System.String"))
                dt_Links.Columns.Add(dc_Column)
                Obj.Tables.Add(dt_Links)
            End If
        End If
        If WorldClass.FindTable("Filters", Obj) = False Then
            Dim dt_Filters As DataTable
            Dim dc_Column, dc_Operator, dc_Value As DataColumn
            dt_Filters = New DataTable("Filters")
            dc_Column = New DataColumn("Column", Type.GetType("System.String"))
            dc_Operator = New DataColumn("Operator", Type.GetType("System.String"))
            dc_Value = New DataColumn("Value", Type.GetType("System.String"))
            dt_Filters.Columns.Add(dc_Column)
            dt_Filters.Columns.Add(dc_Operator)
            dt_Filters.Columns.Add(dc_Value)
            Obj.Tables.Add(dt_Filters)
        End If
    End Sub

    ''' <summary>
    ''' Edition and FormCachePath go into WorldClass before ValidateDataObject, which reads Edition,
    ''' and they stay set for other code that reads WorldClass. DataObject needs at least one table,
    ''' because Tables(0) is both bound and used for the table name label.
    ''' </summary>
    Public Sub New(ByVal _Edition As Integer, ByVal DataObject As DataSet, ByVal AllTables() As DataSet, Optional ByVal KeyLinkColumn As String = "", Optional ByVal KeyLinkValue As String = "", Optional ByVal _FormCachePath As String = "", Optional ByVal _SaveToSource_OnFormSave As Boolean = False)
        InitializeComponent()
        WorldClass.Edition = _Edition
        WorldClass.FormCachePath = _FormCachePath
        BindingObject = New BindingSource
        BindingObject.DataSource = DataObject.Tables(0)
        HomeGrid1.DataObject = DataObject
        ' Passing the property ByRef makes VB copy the DataSet back into HomeGrid1.DataObject
        ' after the call.
        ValidateDataObject(HomeGrid1.DataObject)
        HomeGrid1.AllTables = AllTables
        ' The three checks run after the validated DataSet and AllTables are in place and before
        ' the grid is bound.
        HomeGrid1.CheckForDropDowns()
        HomeGrid1.CheckForLinks()
        HomeGrid1.CheckForDateColumn()
        HomeGrid1.DataSource = BindingObject
        ' HomeGrid1.Filter receives the same BindingSource as the grid, so both act on one set of
        ' rows.
        HomeGrid1.Filter.BindingObject = BindingObject
        HomeGrid1.SaveToSource_OnFormSave = _SaveToSource_OnFormSave

        Me.Text = "HomeDB - Table"
        HomeGrid1.lblTableName.Text = DataObject.Tables(0).TableName
        Me.Height = 550
        Me.Width = 800
        ' Stored only for the LinkColumn and LinkValue properties; no filter is applied from them
        ' here.
        HomeGrid1._LinkColumn = KeyLinkColumn
        HomeGrid1._LinkValue = KeyLinkValue

        ' btnSaveGrid is cast to Control to reach its Click event; clicking it closes the form,
        ' which runs the FormClosing layout save.
        AddHandler CType(HomeGrid1.btnSaveGrid, System.Windows.Forms.Control).Click, AddressOf Close_Click

        ' A table with no columns prompts once to add one; declining leaves the grid without
        ' columns.
        If HomeGrid1.DataObject.Tables(0).Columns.Count = 0 Then
            If MessageBox.Show("This table does not yet contain any columns. Would you like to add one now?", "Add Columns", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                HomeGrid1.AddColumn()
            End If
        End If

    End Sub

    Private Sub Close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub SuperSubTable2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The border is fixed on load, after the constructor has set the size to 800 by 550.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
    End Sub
End Class
