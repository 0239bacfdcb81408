' Stand-in for the Krypton toolkit, written from the project's callers: the grid columns whose
' cells are edited with a combo box and with a date picker.
Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>
    ''' A combo box column; its editing combo box takes the column's DropDownStyle.
    ''' </summary>
    Public Class KryptonDataGridViewComboBoxColumn
        Inherits DataGridViewComboBoxColumn

        Public Property DropDownStyle As ComboBoxStyle = ComboBoxStyle.DropDownList

        Public Sub New()
            CellTemplate = New ComboBoxCell
        End Sub

        Private Class ComboBoxCell
            Inherits DataGridViewComboBoxCell

            Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
                MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
                CType(DataGridView.EditingControl, ComboBox).DropDownStyle = CType(OwningColumn, KryptonDataGridViewComboBoxColumn).DropDownStyle
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' A column of dates edited with a DateTimePicker. With ShowCheckBox, clearing the check box
    ''' leaves the cell empty (DBNull).
    ''' </summary>
    Public Class KryptonDataGridViewDateTimePickerColumn
        Inherits DataGridViewColumn

        Public Property ShowCheckBox As Boolean

        Public Sub New()
            MyBase.New(New DateTimePickerCell)
        End Sub

        Private Class DateTimePickerCell
            Inherits DataGridViewTextBoxCell

            Public Overrides ReadOnly Property EditType() As Type
                Get
                    Return GetType(DateTimePickerEditingControl)
                End Get
            End Property

            Public Overrides ReadOnly Property ValueType() As Type
                Get
                    Return GetType(Date)
                End Get
            End Property

            ''' <summary>
            ''' "" (a cleared check box) gives the data source's null, DBNull by default.
            ''' </summary>
            Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
                If "".Equals(formattedValue) Then Return cellStyle.DataSourceNullValue
                Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            End Function

            Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
                ' No MyBase call: under Mono the text box cell's InitializeEditingControl puts its
                ' own TextBox in place of the editing control.
                Dim dtp As DateTimePickerEditingControl = DataGridView.EditingControl
                Dim v As Object = GetValue(rowIndex)
                dtp.Loading = True
                dtp.ShowCheckBox = CType(OwningColumn, KryptonDataGridViewDateTimePickerColumn).ShowCheckBox
                If IsDBNull(v) OrElse v Is Nothing Then
                    dtp.Checked = False
                Else
                    dtp.Value = CDate(v)
                    dtp.Checked = True
                End If
                dtp.Loading = False
                dtp.EditingControlValueChanged = False
            End Sub
        End Class

        Private Class DateTimePickerEditingControl
            Inherits KryptonDateTimePicker
            Implements IDataGridViewEditingControl

            Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            ' Set while the cell loads its value, which is no edit.
            Friend Loading As Boolean

            ''' <summary>
            ''' The date as text, or "" (the cell's null value) when the check box is cleared.
            ''' </summary>
            Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
                Get
                    If ShowCheckBox AndAlso Not Checked Then Return ""
                    Return Value.ToString()
                End Get
                Set(ByVal value As Object)
                    ' Mono hands in the cell's own text right after InitializeEditingControl. That
                    ' text drops the milliseconds, so a date within the same second is kept.
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) AndAlso Math.Abs((d - Me.Value).TotalSeconds) >= 1 Then Me.Value = d
                End Set
            End Property

            Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
                Get
                    Return MyBase.Cursor
                End Get
            End Property

            Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
                Get
                    Return False
                End Get
            End Property

            Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
                Return EditingControlFormattedValue
            End Function

            Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
                Font = dataGridViewCellStyle.Font
            End Sub

            ''' <summary>
            ''' The picker keeps the arrow and paging keys; the grid gets the rest.
            ''' </summary>
            Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
                Select Case key And Keys.KeyCode
                    Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, Keys.Home, Keys.End, Keys.PageDown, Keys.PageUp, Keys.Space
                        Return True
                    Case Else
                        Return Not dataGridViewWantsInputKey
                End Select
            End Function

            Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            End Sub

            Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
                If Not Loading Then
                    EditingControlValueChanged = True
                    If EditingControlDataGridView IsNot Nothing Then EditingControlDataGridView.NotifyCurrentCellDirty(True)
                End If
                MyBase.OnValueChanged(eventargs)
            End Sub
        End Class
    End Class

End Namespace
