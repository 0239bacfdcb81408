Imports ComponentFactory.Krypton.Toolkit

Namespace HomeDB
Module Tasks2

    ''' <summary>
    ''' Columns are added with only a Caption set. Columns.Add then gives each one a default name
    ''' such as Column1, so the other methods here find columns by Caption rather than by
    ''' ColumnName.
    ''' </summary>
    Public Sub AddColumn(ByRef ds As DataSet, ByVal colName As String, ByVal AutoIncrement As Boolean, ByVal colType As String)
        'Adding column to the table
        Dim dc As New DataColumn
        SetColumnDetails(dc, colName, AutoIncrement, colType)
        ds.Tables(0).Columns.Add(dc)
    End Sub

    Public Sub ModifyColumn(ByRef ds As DataSet, ByVal colOldName As String, ByVal colNewName As String, ByVal AutoIncrement As Boolean, ByVal colType As String)
        'Modifying a column in the dataset
        For Each dc As DataColumn In New ArrayList(ds.Tables(0).Columns)
            If dc.Caption = colOldName Then
                ' A column that holds data can't change its type, so it is taken out with its
                ' values and put back in its place. A value that can't convert is left empty.
                Dim values(ds.Tables(0).Rows.Count - 1) As Object
                ' With zero rows the array's upper bound is -1, which gives an empty array, so
                ' both copy loops do nothing.
                For i As Integer = 0 To values.Length - 1
                    values(i) = ds.Tables(0).Rows(i)(dc)
                Next
                Dim ordinal As Integer = dc.Ordinal
                ds.Tables(0).Columns.Remove(dc)
                SetColumnDetails(dc, colNewName, AutoIncrement, colType)
                ds.Tables(0).Columns.Add(dc)
                ' Add puts the column last, so restoring its old ordinal keeps the column order in
                ' the table and grid unchanged.
                dc.SetOrdinal(ordinal)
                For i As Integer = 0 To values.Length - 1
                    Try
                        ds.Tables(0).Rows(i)(dc) = values(i)
                    Catch ex As Exception
                    End Try
                Next
            End If
        Next
    End Sub

    Public Sub SetColumnDetails(ByRef dc As DataColumn, ByVal colName As String, ByVal AutoIncrement As Boolean, ByVal colType As String)
        'Set details for column
        dc.Caption = colName
        If AutoIncrement = True Then
            dc.AutoIncrement = True
            dc.AutoIncrementSeed = 1
            dc.AutoIncrementStep = 1
        End If
        ' A type label outside these five leaves DataType as it was. That is String for a new
        ' column from AddColumn, or the old type in ModifyColumn.
        Select Case colType
            Case "Text"
                dc.DataType = Type.GetType("System.String")
            Case "Number (Integer)"
                dc.DataType = Type.GetType("System.Int32")
            Case "Number (Decimal)"
                dc.DataType = Type.GetType("System.Decimal")
            Case "Yes/No"
                dc.DataType = Type.GetType("System.Boolean")
            Case "Date"
                dc.DataType = Type.GetType("System.DateTime")
        End Select
    End Sub

    Public Sub DeleteColumn(ByRef ds As DataSet, ByVal colName As String)
        ' Only the first column with a matching caption is removed. Exit For also stops the loop
        ' before it indexes past the end, since the upper bound was fixed before RemoveAt
        ' shortened the collection.
        For x As Integer = 0 To ds.Tables(0).Columns.Count - 1
            If ds.Tables(0).Columns(x).Caption = colName Then
                ds.Tables(0).Columns.RemoveAt(x)
                Exit For
            End If
        Next
    End Sub

    Public Sub GridFill_Column(ByRef dt As DataTable, ByRef grd As KryptonDataGridView)
        Dim blFirstRecord As Boolean = True

        'Fill grid with table information
        grd.Rows.Clear()

        For Each dc As DataColumn In dt.Columns
            Dim cValues(2) As String
            cValues(0) = dc.Caption

            ' The DataType is mapped back to the same labels SetColumnDetails accepts, so the grid
            ' shows what was chosen. Any other type leaves the cell empty.
            Select Case dc.DataType.ToString
                Case Is = "System.String"
                    cValues(1) = "Text"
                Case Is = "System.Int32"
                    cValues(1) = "Number (Integer)"
                Case Is = "System.Decimal"
                    cValues(1) = "Number (Decimal)"
                Case Is = "System.Boolean"
                    cValues(1) = "Yes/No"
                Case Is = "System.DateTime"
                    cValues(1) = "Date"
            End Select

            ' blFirstRecord is never changed, so an auto-increment column shows "True" and any
            ' other column shows "False".
            Select Case dc.AutoIncrement
                Case Is = False
                    cValues(2) = CStr(CBool("false"))
                Case Is = blFirstRecord
                    cValues(2) = CStr(CBool("true"))
            End Select

            grd.Rows.Add(cValues)
        Next
    End Sub

    Public Sub ShowPanel(ByRef Parent As KryptonPanel, ByVal PanelName As String)
        ' Every control in Parent is cast to KryptonPanel, so Parent must hold only panels. The
        ' named panel fills Parent and all others are hidden.
        For Each pnl As KryptonPanel In Parent.Controls
            If pnl.Name = PanelName Then
                pnl.Dock = DockStyle.Fill
                pnl.Visible = True
            Else
                pnl.Visible = False
            End If
        Next
    End Sub

    Public Sub HidePanel(ByRef Parent As KryptonPanel, ByVal PanelName As String)
        ' Unlike ShowPanel, this hides only the named panel, and the other panels keep their
        ' visibility.
        For Each pnl As KryptonPanel In Parent.Controls
            If pnl.Name = PanelName Then
                pnl.Dock = DockStyle.Fill
                pnl.Visible = False
            End If
        Next
    End Sub
End Module
End Namespace
