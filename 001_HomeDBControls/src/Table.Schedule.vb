' Provides a one-row editor panel that pairs a column name with a value for a HomeDBControls
' Table: a column text box, an equals label, and three value editors placed at the same spot.
' Typing a column name looks it up in checkbox and date column lists built from the table's grid
' columns, sets ScheduleType, and shows only the matching editor. The checkbox and date editors
' copy their value into tbValue as text, so Value reads from that one box. The constructor stores
' the table first, because building the lists and checking the default column both read from it.
Imports ComponentFactory.Krypton.Toolkit

Public Class Schedule
    Inherits System.Windows.Forms.Panel

    ''' <summary>
    ''' Holds the column name; its TextChanged handler decides which value editor is visible.
    ''' </summary>
    Public tbColumn As New KryptonTextBox
    Public lblEquals As New KryptonLabel
    Public tbValue As New KryptonTextBox
    Public chValue As New KryptonCheckBox
    ''' <summary>
    ''' A plain text box rather than a picker; its text is checked with IsDate and copied to tbValue
    ''' when it loses focus.
    ''' </summary>
    Public dtpValue As New KryptonTextBox

    Private _IsValidated As Boolean

    ''' <summary>
    ''' Header texts in grid column order; starts as one empty slot and is rebuilt by
    ''' SpecifyColumnList.
    ''' </summary>
    Public Property ColumnList As String() = New String(0) {}

    Public Property IsValidated As Boolean
        Get
            Return _IsValidated
        End Get
        Set(ByVal value As Boolean)
            _IsValidated = value
        End Set
    End Property

    Public Property Column As String
        Get
            Column = tbColumn.Text
        End Get
        Set(ByVal value As String)
            tbColumn.Text = value
        End Set
    End Property
    Public Property Value As String
        Get
            Value = tbValue.Text
        End Get
        Set(ByVal value As String)
            tbValue.Text = value
        End Set
    End Property

    Private _ScheduleType As SchType
    Public IsDeleting As Boolean

    Public Enum RepeatType
        RunOnce
        Daily
        Weekly
    End Enum
    Public Enum SchType
        TextType
        DateType
        BoolType
    End Enum

    Public Property StartDate As Date
    Public Property EndDate As Date
    Public Property Repeat As RepeatType
    Public Property Monday As Boolean
    Public Property Tuesday As Boolean
    Public Property Wednesday As Boolean
    Public Property Thursday As Boolean
    Public Property Friday As Boolean
    Public Property Saturday As Boolean
    Public Property Sunday As Boolean
    Public Property BooleanValue As Boolean
        Get
            BooleanValue = chValue.Checked
        End Get
        Set(ByVal value As Boolean)
            chValue.Checked = value
        End Set
    End Property

    Public Property DateValue As Date
        Get
            ' If the text isn't a date, the implicit return variable is never assigned, so the
            ' getter returns Date's default value.
            If IsDate(dtpValue.Text) Then
                DateValue = dtpValue.Text
            End If
        End Get
        Set(ByVal value As Date)
            If IsDate(value) Then
                dtpValue.Text = value
            End If
        End Set
    End Property

    Public Property ScheduleType As SchType
        Get
            Return _ScheduleType
        End Get
        Set(ByVal value As SchType)
            _ScheduleType = value
        End Set
    End Property

    Private ThisTable As Table

    ''' <summary>
    ''' Both lists keep one empty trailing slot: each name goes into the last slot and the array
    ''' then grows by one, so n names give length n+1.
    ''' </summary>
    Private BooleanColumns(0) As String
    Private DateColumns(0) As String

    ''' <summary>
    ''' Checkbox columns go to BooleanColumns; other columns whose table data type is
    ''' System.DateTime go to DateColumns; every header is appended to ColumnList.
    ''' </summary>
    Public Sub SpecifyColumnList(ByVal _Columns As DataGridViewColumnCollection)
        ReDim BooleanColumns(0)
        ReDim ColumnList(0)
        For Each col As DataGridViewColumn In _Columns
            If TypeOf col Is DataGridViewCheckBoxColumn Then
                BooleanColumns(BooleanColumns.Length - 1) = col.HeaderText
                ReDim Preserve BooleanColumns(BooleanColumns.Length)
            ElseIf ThisTable.GetColumnDataType(col.HeaderText) = "System.DateTime" Then
                DateColumns(DateColumns.Length - 1) = col.HeaderText
                ReDim Preserve DateColumns(DateColumns.Length)
            End If
            ' Resizes to the column's Index and fills the last slot, so headers at indexes 0, 1, 2
            ' leave ColumnList holding those three names in order.
            ReDim Preserve ColumnList(col.Index)
            ColumnList(ColumnList.Length - 1) = col.HeaderText
        Next
    End Sub
    Public Sub New(ByVal _Table As HomeDBControls.Table, ByVal DefaultColumn As String)
        ThisTable = _Table
        Me.BackColor = Color.Transparent
        tbColumn.Name = "tbColumn"
        tbColumn.Width = 160
        lblEquals.Name = "lblEquals"
        lblEquals.AutoSize = False
        lblEquals.Width = 20
        lblEquals.Height = 22
        lblEquals.StateNormal.LongText.TextH = PaletteRelativeAlign.Center
        lblEquals.Text = "="
        ' Must come after ThisTable is set, since classifying columns calls
        ' ThisTable.GetColumnDataType.
        SpecifyColumnList(_Table.Columns)
        tbValue.Name = "tbValue"
        tbValue.Text = ""
        tbValue.Width = 160
        chValue.Name = "chValue"
        chValue.Checked = True
        chValue.Width = 160
        chValue.Text = ""
        chValue.Visible = False
        chValue.CheckPosition = VisualOrientation.Left
        chValue.Height = 22
        chValue.AutoSize = False
        dtpValue.Name = "dtpValue"
        dtpValue.Text = ""
        dtpValue.Width = 160
        dtpValue.Visible = False

        dtpValue.Height = 22

        ' The three value editors share the point (190, 0); tbColumn_TextChanged makes only one of
        ' them visible.
        tbColumn.Location = New Point(0, 0)
        lblEquals.Location = New Point(165, 0)
        tbValue.Location = New Point(190, 0)
        chValue.Location = New Point(190, 0)
        dtpValue.Location = New Point(190, 0)
        AddHandler tbColumn.TextChanged, AddressOf tbColumn_TextChanged
        AddHandler chValue.CheckedChanged, AddressOf Me.chValue_CheckedChanged
        AddHandler dtpValue.Leave, AddressOf dtpValue_Leave
        Me.Controls.Add(tbColumn)
        Me.Controls.Add(lblEquals)
        Me.Controls.Add(tbValue)
        Me.Controls.Add(chValue)
        Me.Controls.Add(dtpValue)
        ' Set after the handlers are attached and the lists are built, so this fires
        ' tbColumn_TextChanged and picks the editor for the default column.
        tbColumn.Text = DefaultColumn
        Exit Sub
    End Sub
    Private Sub chValue_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Keeps tbValue as the text form of the checkbox, which is what Value returns.
        If chValue.Checked Then
            tbValue.Text = "true"
        Else
            tbValue.Text = "false"
        End If
    End Sub

    Private Sub dtpValue_Leave(ByVal sender As Object, ByVal e As EventArgs)
        ' A valid date is stored in tbValue as a long date string; invalid text is cleared and
        ' reported through ValidatingDate with OK False; empty text clears tbValue.
        If Not dtpValue.Text = "" Then
            If IsDate(dtpValue.Text) Then
                tbValue.Text = CDate(dtpValue.Text).ToLongDateString
            Else
                dtpValue.Text = ""
                RaiseEvent ValidatingDate(sender, e, False)
            End If
        Else
            tbValue.Text = ""
        End If
    End Sub
    Private Sub btnAction_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Value = Nothing
    End Sub

    Private Sub tbColumn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim _Column As String
        _Column = tbColumn.Text
        ScheduleType = SchType.TextType
        ' Stops at Length - 2 to skip the empty trailing slot; two checkbox columns give length 3,
        ' so indexes 0 and 1 are checked. The date loop runs second, so a name in both lists ends
        ' as DateType.
        For iCols As Integer = 0 To BooleanColumns.Length - 2
            If BooleanColumns(iCols) = _Column Then
                ScheduleType = SchType.BoolType
                Exit For
            End If
        Next
        For iCols As Integer = 0 To DateColumns.Length - 2
            If DateColumns(iCols) = _Column Then
                ScheduleType = SchType.DateType
                Exit For
            End If
        Next

        If ScheduleType = SchType.BoolType Then
            chValue.Visible = True
            tbValue.Visible = False
            dtpValue.Visible = False
            ' tbValue is set directly as well, because CheckedChanged doesn't fire when the box
            ' was already checked.
            chValue.Checked = True
            tbValue.Text = "true"
        ElseIf ScheduleType = SchType.DateType Then
            chValue.Visible = False
            tbValue.Visible = False
            dtpValue.Visible = True
            ' Both boxes get today's long date so Value holds a date before the user leaves the
            ' date box.
            dtpValue.Text = Now.ToLongDateString
            tbValue.Text = Now.ToLongDateString
        ElseIf ScheduleType = SchType.TextType Then
            chValue.Visible = False
            tbValue.Visible = True
            dtpValue.Visible = False
            tbValue.Text = ""
        End If

        ' Contains is tested first so a name that isn't a column of the first DataTable never
        ' reaches the AutoIncrement lookup; auto-increment columns show "{Auto}" and are locked.
        If ThisTable.TableData.Tables(0).Columns.Contains(tbColumn.Text) AndAlso ThisTable.TableData.Tables(0).Columns(tbColumn.Text).AutoIncrement Then
            tbValue.Text = "{Auto}"
            tbValue.Enabled = False
        Else
            tbValue.Enabled = True
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Raised from dtpValue_Leave, only with OK False after invalid date text is cleared.
    ''' </summary>
    Public Event ValidatingDate(ByVal sender As Object, ByVal e As EventArgs, ByVal OK As Boolean)
End Class
