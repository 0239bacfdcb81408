''' <summary>
''' A dialog that deletes a column from the first table of the DataSet given to its constructor,
''' changing that DataSet directly. On load, the combo box is filled with that table's column names.
''' Delete first checks that a name is selected. It then removes the matching rows from "DropDowns",
''' or from "DropDowns_IGNORE" only when WorldClass.FindTable does not find "DropDowns". Those rows
''' are walked from last to first so that removing one does not shift rows not yet checked. Last, it
''' drops the column and returns DialogResult OK, while Close returns Cancel without changing
''' anything.
''' </summary>
Public Class DeleteColumn

    Private _DataObject As DataSet
    Public Sub New(ByVal DataObject As DataSet)

        InitializeComponent()

        _DataObject = DataObject
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Function ValidateInput() As Boolean
        If cboColumns.Text = "" Then
            MessageBox.Show("You must select a column to delete.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Return True
    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If ValidateInput() Then
            If WorldClass.FindTable("DropDowns", _DataObject) Then
                For I As Integer = _DataObject.Tables("DropDowns").Rows.Count - 1 To 0 Step -1
                    If _DataObject.Tables("DropDowns").Rows(I)("Column") = cboColumns.Text Then
                        _DataObject.Tables("DropDowns").Rows.Remove(_DataObject.Tables("DropDowns").Rows(I))
                    End If
                Next
            ElseIf WorldClass.FindTable("DropDowns_IGNORE", _DataObject) Then
                For I As Integer = _DataObject.Tables("DropDowns_IGNORE").Rows.Count - 1 To 0 Step -1
                    If _DataObject.Tables("DropDowns_IGNORE").Rows(I)("Column") = cboColumns.Text Then
                        _DataObject.Tables("DropDowns_IGNORE").Rows.Remove(_DataObject.Tables("DropDowns_IGNORE").Rows(I))
                    End If
                Next
            End If

            _DataObject.Tables(0).Columns.Remove(_DataObject.Tables(0).Columns(cboColumns.Text))
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub DeleteColumn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboColumns.Items.Clear()
        For I As Integer = 0 To _DataObject.Tables(0).Columns.Count - 1
            cboColumns.Items.Add(_DataObject.Tables(0).Columns(I).ColumnName)
        Next
    End Sub
End Class
