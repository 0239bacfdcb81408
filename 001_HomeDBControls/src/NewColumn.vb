''' <summary>
''' Dialog that adds one new typed column to the first table of a supplied DataSet. The user enters
''' a name and picks a data type, and choosing Drop Down opens a second dialog whose table and
''' column choice is kept in LinkTable and LinkColumn. On save, ValidateInput and ColumnExists
''' reject blank or duplicate names, and the chosen label is mapped to a .NET type. Drop Down and
''' Link choices also record a row in the DropDowns or Links table, and the form then closes with
''' OK, while Close returns Cancel. The DataSet is changed in place, so the caller sees the new
''' column through its own reference.
''' </summary>
Public Class NewColumn
    Private _DataObject As DataSet
    Private _AllTables As DataSet()
    Public LinkTable As String
    Public LinkColumn As String
    ''' <summary>
    ''' Keeps the DataSet being edited and the full array of data sets, which this form only hands
    ''' on to the drop-down dialog.
    ''' </summary>
    Public Sub New(ByVal DataObject As DataSet, ByVal AllTables As DataSet())
        Me.InitializeComponent()
        _DataObject = DataObject
        _AllTables = AllTables
    End Sub
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ' Checks user has entered all details
    Private Function ValidateInput() As Boolean
        If tbColumnName.Text = "" Or cboDataType.Text = "" Then
            MessageBox.Show("Please enter all details", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If ColumnExists(tbColumnName.Text) Then
            MessageBox.Show("A column with this name already exists", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Return True
    End Function
    Private Function ColumnExists(ByVal Name As String) As Boolean
        ' Checks only the columns of the first table, since that is the table Save adds the column
        ' to.
        For Each Col As DataColumn In _DataObject.Tables(0).Columns
            If Col.ColumnName = Name Then Return True
        Next
        Return False
    End Function
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If ValidateInput() Then
            Dim NewColumn As New DataColumn()
            NewColumn.ColumnName = tbColumnName.Text

            ' Maps the combo label to a column type. Drop Down and Link columns still store
            ' strings, holding the linked value as text.
            Select Case cboDataType.Text
                Case "Text"
                    NewColumn.DataType = System.Type.GetType("System.String")
                Case "Number (Integer)"
                    NewColumn.DataType = System.Type.GetType("System.Int32")
                Case "Number (Decimal)"
                    NewColumn.DataType = System.Type.GetType("System.Decimal")
                Case "Yes/No"
                    NewColumn.DataType = System.Type.GetType("System.Boolean")
                Case "Date"
                    NewColumn.DataType = System.Type.GetType("System.DateTime")
                Case "Drop Down"
                    Dim Row As DataRow
                    NewColumn.DataType = System.Type.GetType("System.String")
                    ' Records which table and column feed this drop-down, using the values set
                    ' when Drop Down was selected.
                    Row = _DataObject.Tables("DropDowns").Rows.Add()
                    Row.Item("Column") = NewColumn.ColumnName
                    Row.Item("Table") = LinkTable
                    Row.Item("ColLink") = LinkColumn
                Case "Link"
                    Dim Row As DataRow = Nothing
                    NewColumn.DataType = System.Type.GetType("System.String")
                    Try
                        ' If there is no Links table, this call throws. The form then stays open
                        ' and no column is added.
                        Row = _DataObject.Tables("Links").Rows.Add()
                    Catch ex As Exception
                        MessageBox.Show("The data set has no Links table", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End Try

                    Row.Item("Column") = NewColumn.ColumnName
            End Select
            ' The checkbox is enabled only for Number (Integer), so generated values start at 1
            ' and rise by 1, giving 1, 2, 3 and so on for new rows.
            If chAuto.Checked = True Then
                NewColumn.AutoIncrementSeed = 1
                NewColumn.AutoIncrementStep = 1
                NewColumn.AutoIncrement = True
            End If

            ' The column is added only after any metadata row, so a failed Links lookup leaves the
            ' table unchanged.
            _DataObject.Tables(0).Columns.Add(NewColumn)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub cboDataType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDataType.SelectedIndexChanged
        lblDropDown.Text = ""

        ' Clearing the label first means stale [table].[column] text never shows after switching
        ' to another type.
        If cboDataType.Text = "Number (Integer)" Then
            chAuto.Enabled = True
        ElseIf cboDataType.Text = "Drop Down" Then
            chAuto.Enabled = False
            chAuto.Checked = False
            ' Opens the link picker as soon as the type is chosen. If it is cancelled, LinkTable
            ' and LinkColumn keep their earlier values.
            Using dd As New DropDown(_DataObject, _AllTables, tbColumnName.Text)
                If dd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LinkTable = dd.cboTable.Text
                    LinkColumn = dd.cboColumn.Text
                    lblDropDown.Text = "[" & dd.cboTable.Text & "].[" & dd.cboColumn.Text & "]"
                End If
            End Using
        Else
            chAuto.Enabled = False
            chAuto.Checked = False
        End If
    End Sub

    Private Sub NewColumn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Link and Drop Down types are offered only when WorldClass.Edition is above 1.
        If WorldClass.Edition > 1 Then
            cboDataType.Items.Add("Link")
            cboDataType.Items.Add("Drop Down")
        End If
    End Sub
End Class
