''' <summary>
''' Shows a dialog where the user picks a table, and then one of that table's columns, from an array
''' of DataSets. It does this to set up a drop down. On load, the table list is filled with the
''' first table name of each DataSet. Choosing a table refills the column list from every DataSet
''' whose first table has that name, ignoring case. Select closes with OK only when both lists have
''' text, and Close returns Cancel, so callers should read DialogResult after ShowDialog.
''' </summary>
Public Class DropDown
    Private _DataObject As DataSet
    Private _AllTables() As DataSet
    Private _ColName As String
    Public Sub New(ByVal DataObject As DataSet, ByVal AllTables() As DataSet, ByVal ColName As String)
        InitializeComponent()
        _DataObject = DataObject
        _AllTables = AllTables
        _ColName = ColName
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateInput() As Boolean
        ' Each check stops at the first empty box. Both show the same message, so the user is not
        ' told which box is missing.
        If cboTable.Text = "" Then
            MessageBox.Show("You must select a table and a column to set up a Drop Down.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If cboColumn.Text = "" Then
            MessageBox.Show("You must select a table and a column to set up a Drop Down.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Return True
    End Function

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If ValidateInput() = True Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub DropDown_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For I As Integer = 0 To _AllTables.Length - 1
            cboTable.Items.Add(_AllTables(I).Tables(0).TableName)
        Next
    End Sub

    Private Sub cboTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTable.SelectedIndexChanged
        ' Clearing first keeps columns from the previously chosen table out of the list.
        cboColumn.Items.Clear()
        Dim Compare As String = Me.cboTable.Text
        For I As Integer = 0 To _AllTables.Length - 1
            ' The match ignores case, so if two DataSets have first tables named "Items" and
            ' "items", the columns of both are listed.
            If _AllTables(I).Tables(0).TableName.ToLower = Compare.ToLower Then
                For Each Column As DataColumn In _AllTables(I).Tables(0).Columns
                    cboColumn.Items.Add(Column.ColumnName)
                Next
            End If
        Next
    End Sub
End Class
