' Lets the user build a list of column, operator and value conditions over the first table of a
' DataSet and store them in a Filter object. Choosing a column in cboColumns rebuilds pnlControl
' with one editor suited to that column's data type, as reported by the HomeGrid caller. The Add,
' Overwrite and grid-click handlers move values between that editor, the two combos and the rows
' of grdFilter. On load the grid is filled from the Filter's existing items, and the btnSaveClose
' handler replaces those items with one FilterItem per grid row before closing with OK. SetFilter
' turns the current editor value into a row-filter expression appended to the BindingSource's
' Filter.
Imports System.Data
Imports ComponentFactory.Krypton.Toolkit



Public Class ApplyFilter
    Private _DataObject As DataSet
    ''' <summary>
    ''' Optional; when it is Nothing, choosing a column creates no value editor, because only the
    ''' caller can report a column's data type.
    ''' </summary>
    Private _Caller As HomeGrid
    Private _BindingObject As BindingSource
    Private _Filter As Filter

    ''' <summary>
    ''' The column list is filled here rather than on Load, so cboColumns already holds the first
    ''' table's column names when the form is shown.
    ''' </summary>
    Public Sub New(ByVal BindingObject As BindingSource, ByVal DataObject As DataSet, ByVal Filter As Filter, Optional ByRef Caller As HomeGrid = Nothing)
        InitializeComponent()
        _DataObject = DataObject
        _BindingObject = BindingObject
        _Caller = Caller
        _Filter = Filter
        PopulateColumns()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PopulateColumns()
        Dim col As DataColumn
        cboColumns.Items.Clear()
        For Each col In _DataObject.Tables(0).Columns
            cboColumns.Items.Add(col.ColumnName)
        Next
    End Sub

    Private Sub cboColumns_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboColumns.SelectedIndexChanged
        ' Disposing a child control removes it from pnlControl.Controls, so the loop counts down
        ' to keep the remaining indexes valid.
        For i As Integer = pnlControl.Controls.Count - 1 To 0 Step -1
            pnlControl.Controls(i).Dispose()
        Next
        pnlControl.Controls.Clear()

        Dim col As DataColumn
        Dim dtp As KryptonDateTimePicker
        Dim ckb As KryptonCheckBox
        Dim num As SuperNumberBox
        Dim txt As KryptonTextBox

        For Each col In _DataObject.Tables(0).Columns
            If col.ColumnName = cboColumns.Text Then
                ' Without a caller no editor is added, leaving pnlControl empty; SetRow then
                ' stores an empty value.
                If Not IsNothing(_Caller) Then
                    Dim ty As String = _Caller.GetColumnDataType(col.ColumnName)
                    ' Each branch puts exactly one editor at the panel's origin, named after the
                    ' column, so later code can always read it as Controls(0).
                    If ty = "System.DateTime" Then
                        dtp = New KryptonDateTimePicker
                        dtp.Value = Now
                        dtp.Name = col.ColumnName
                        dtp.Location = New Point(0, 0)
                        dtp.Width = 186
                        dtp.MinDate = CDate("1 jan 1900")
                        pnlControl.Controls.Add(dtp)
                    ElseIf ty = "System.Boolean" Then
                        ckb = New KryptonCheckBox
                        ckb.Checked = False
                        ckb.Text = ""
                        ckb.Name = col.ColumnName
                        ckb.Location = New Point(0, 0)
                        pnlControl.Controls.Add(ckb)
                    ElseIf ty = "System.Decimal" OrElse ty = "System.Int32" Then
                        num = New SuperNumberBox
                        num.Name = col.ColumnName
                        num.Location = New Point(0, 0)
                        num.Width = 186
                        pnlControl.Controls.Add(num)
                    Else
                        txt = New KryptonTextBox
                        txt.Name = col.ColumnName
                        txt.Location = New Point(0, 0)
                        txt.Width = 186
                        pnlControl.Controls.Add(txt)
                    End If

                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads the single editor in pnlControl, quotes its value, and appends one parenthesised
    ''' condition to the BindingSource filter. Each operator maps to a comparison or a LIKE pattern.
    ''' </summary>
    Private Sub SetFilter()
        Dim v As String = ""
        If TypeOf pnlControl.Controls(0) Is KryptonTextBox Then
            v = DirectCast(pnlControl.Controls(0), KryptonTextBox).Text
        ElseIf TypeOf pnlControl.Controls(0) Is KryptonDateTimePicker Then
            v = DirectCast(pnlControl.Controls(0), KryptonDateTimePicker).Value.ToLongDateString
        ElseIf TypeOf pnlControl.Controls(0) Is KryptonCheckBox Then
            v = DirectCast(pnlControl.Controls(0), KryptonCheckBox).Checked.ToString
        ElseIf TypeOf pnlControl.Controls(0) Is SuperNumberBox Then
            v = DirectCast(pnlControl.Controls(0), SuperNumberBox).Text
        End If
        ' Single quotes are doubled so the value stays inside the quoted literal of the filter
        ' expression; for example O'Brien becomes O''Brien.
        v = v.Replace("'", "''")

        ' Conditions are joined with AND. For example, an existing filter "(Name = 'A') " plus
        ' Starts with on City with value Lon gives "(Name = 'A')  AND (City LIKE 'Lon%') ".
        Dim fstr As String = ""
        If _BindingObject.Filter <> "" Then
            fstr = " AND "
        End If

        Select Case cboOperator.Text
            Case "Equals"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " = '" & v & "') "
            Case "Is not equal to"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " <> '" & v & "') "
            Case "Starts with"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " LIKE '" & v & "%') "
            Case "Ends with"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " LIKE '%" & v & "') "
            Case "Is greater than"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " > '" & v & "') "
            Case "Is less than"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " < '" & v & "') "
            Case "Is greater than OR equal to"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " >= '" & v & "') "
            Case "Is less than OR equal to"
                _BindingObject.Filter = _BindingObject.Filter & fstr & "(" & cboColumns.Text & " <= '" & v & "') "
        End Select
    End Sub

    ''' <summary>
    ''' Only a column and an operator are required; an empty value is accepted.
    ''' </summary>
    Private Function ValidateInput() As Boolean
        If cboColumns.Text = "" Then
            MessageBox.Show("Please select a column to filter", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf cboOperator.Text = "" Then
            MessageBox.Show("Please select an operator for the filter", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub btnSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveClose.Click
        ' Rebuilding from the grid means rows deleted in the dialog drop out of the Filter and
        ' edited rows replace their old items.
        If Not IsNothing(_Filter.FilterItems) Then
            _Filter.FilterItems.Clear()
        End If
        'Clear the existing filter items if the filter is re-applied
        For Each r As DataGridViewRow In grdFilter.Rows
            ' The column is looked up by the name in cell 0, with the operator text from cell 1
            ' and the value from cell 2.
            Dim fi As FilterItem = New FilterItem(_DataObject.Tables(0).Columns.Item(r.Cells(0).Value), r.Cells(1).Value, r.Cells(2).Value)
            _Filter.FilterItems.Add(fi)
        Next

        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cell layout is fixed: 0 column name, 1 operator text, 2 value as a string. The load, save
    ''' and grid-click code all read the cells in this order.
    ''' </summary>
    Private Sub SetRow(ByRef row As DataGridViewRow)
        row.Cells(0).Value = cboColumns.Text
        row.Cells(1).Value = cboOperator.Text
        ' An empty panel happens when no column is chosen or no caller was supplied.
        If pnlControl.Controls.Count = 0 Then
            row.Cells(2).Value = ""
        ElseIf TypeOf pnlControl.Controls(0) Is KryptonCheckBox Then
            row.Cells(2).Value = DirectCast(pnlControl.Controls(0), KryptonCheckBox).Checked.ToString
        ElseIf TypeOf pnlControl.Controls(0) Is KryptonDateTimePicker Then
            ' Dates are stored as long date strings, so any time of day in the picker is dropped.
            row.Cells(2).Value = DirectCast(pnlControl.Controls(0), KryptonDateTimePicker).Value.ToLongDateString
        Else
            row.Cells(2).Value = DirectCast(pnlControl.Controls(0), KryptonTextBox).Text
        End If
    End Sub

    ''' <summary>
    ''' Deselecting the single selected row fires SelectionChanged, which hides btnOverwrite again.
    ''' </summary>
    Private Sub ClearSelection()
        If grdFilter.SelectedRows.Count = 1 Then
            grdFilter.SelectedRows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Appends a new grid row from the current inputs, then resets the inputs so the next condition
    ''' starts blank.
    ''' </summary>
    Private Sub btnSaveAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not ValidateInput() Then Exit Sub

        grdFilter.Rows.Add()
        SetRow(grdFilter.Rows(grdFilter.Rows.Count - 1))

        ' Clearing the column combo fires SelectedIndexChanged, which disposes the old editor and
        ' adds none, since no column name matches the empty text.
        cboColumns.SelectedItem = Nothing
        cboOperator.SelectedItem = Nothing

        pnlControl.Controls.Clear()
        ClearSelection()
    End Sub

    ''' <summary>
    ''' Existing items are shown first, then the operator list is filled. The eight operator strings
    ''' must match the Case labels in SetFilter exactly.
    ''' </summary>
    Private Sub ApplyFilter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not IsNothing(_Filter.FilterItems) Then
            For Each item As FilterItem In _Filter.FilterItems
                grdFilter.Rows.Add()
                grdFilter.Rows(grdFilter.Rows.Count - 1).Cells(0).Value = item.Column.ColumnName
                grdFilter.Rows(grdFilter.Rows.Count - 1).Cells(1).Value = item.OperatorString
                grdFilter.Rows(grdFilter.Rows.Count - 1).Cells(2).Value = item.Value
            Next
        End If

        ' Adding rows can leave one selected, so selection is cleared to start with btnOverwrite
        ' hidden.
        ClearSelection()

        cboOperator.Items.Clear()
        cboOperator.Items.Add("Equals")
        cboOperator.Items.Add("Is not equal to")
        cboOperator.Items.Add("Starts with")
        cboOperator.Items.Add("Ends with")
        cboOperator.Items.Add("Is greater than")
        cboOperator.Items.Add("Is less than")
        cboOperator.Items.Add("Is greater than OR equal to")
        cboOperator.Items.Add("Is less than OR equal to")
        cboOperator.Text = "Equals"
    End Sub

    ''' <summary>
    ''' Overwrites the selected row in place with the current column, operator and value instead of
    ''' adding a new row.
    ''' </summary>
    Private Sub btnOverwrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverwrite.Click
        If grdFilter.SelectedRows.Count = 1 Then
            SetRow(grdFilter.SelectedRows(0))
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected row back into the inputs so it can be edited and then overwritten.
    ''' </summary>
    Private Sub grdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdFilter.Click
        If grdFilter.SelectedRows.Count = 1 Then
            ' Setting the column text goes through cboColumns_SelectedIndexChanged, which rebuilds
            ' the editor for that column, so Controls(0) below is the editor for the row's column.
            cboColumns.Text = grdFilter.SelectedRows(0).Cells(0).Value
            cboOperator.Text = grdFilter.SelectedRows(0).Cells(1).Value
            If TypeOf pnlControl.Controls(0) Is KryptonCheckBox Then
                ' The stored string is converted back to the editor's type, for example "True" to
                ' a Boolean or a long date string to a Date.
                DirectCast(pnlControl.Controls(0), KryptonCheckBox).Checked = grdFilter.SelectedRows(0).Cells(2).Value
            ElseIf TypeOf pnlControl.Controls(0) Is KryptonDateTimePicker Then
                DirectCast(pnlControl.Controls(0), KryptonDateTimePicker).Value = grdFilter.SelectedRows(0).Cells(2).Value
            Else
                DirectCast(pnlControl.Controls(0), KryptonTextBox).Text = grdFilter.SelectedRows(0).Cells(2).Value
            End If
            btnOverwrite.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' btnOverwrite is shown only while exactly one row is selected, matching the check in
    ''' btnOverwrite_Click.
    ''' </summary>
    Private Sub grdFilter_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdFilter.SelectionChanged
        If grdFilter.SelectedRows.Count = 1 Then
            btnOverwrite.Visible = True
        Else
            btnOverwrite.Visible = False
        End If
    End Sub

    Private Sub grdFilter_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFilter.CellContentClick

    End Sub

    ''' <summary>
    ''' After a row is deleted, the inputs are reset so they no longer show the values of the
    ''' removed row.
    ''' </summary>
    Private Sub grdFilter_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles grdFilter.RowsRemoved
        cboColumns.SelectedItem = Nothing
        cboOperator.SelectedItem = Nothing
    End Sub
End Class
