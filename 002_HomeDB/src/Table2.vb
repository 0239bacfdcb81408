' Wraps one table of the XML database as a DataSet kept in two files in the database folder: the
' table name plus .xsd for the schema and plus .xml for the rows. The constructor sets the folder
' and name, can load data at once, and can bind a grid to it. GetData and SaveData report failure
' as False instead of throwing. The column methods change the schema in memory and then rewrite
' both files immediately. TableData reads the DataSet's first table, so data must be loaded before
' it is used.
Imports ComponentFactory.Krypton.Toolkit

Namespace HomeDB
Public Class Table2

    Private _TableData As New DataSet
    Friend ReadOnly Property TableData() As DataTable
        Get
            ' The DataSet starts with no tables, so this fails until data has been loaded.
            Return Me._TableData.Tables(0)
        End Get
    End Property

    Private _TableName As String
    Friend Property TableName() As String
        Get
            Return Me._TableName
        End Get
        Set(ByVal value As String)
            Me._TableName = value
        End Set
    End Property

    Private _DatabasePath As String
    Friend Property DatabasePath() As String
        Get
            Return Me._DatabasePath
        End Get
        Set(ByVal value As String)
            ' A backslash is added so file names can be appended directly, e.g. Data becomes Data\
            ' while Data\ is kept as it is.
            If value.EndsWith("\") = False Then
                Me._DatabasePath = value & "\"
            Else
                Me._DatabasePath = value
            End If
        End Set
    End Property

    Public Sub New(ByVal _DBPath As String, ByVal _TName As String, ByVal GetDataOnInit As Boolean, Optional ByRef TargetGrid As KryptonDataGridView = Nothing)
        Me.DatabasePath = _DBPath
        Me.TableName = _TName

        If GetDataOnInit = True Then Me.GetData()

        ' The count is checked because TableData reads Tables(0), which is absent when
        ' GetDataOnInit was False or the load failed.
        If IsNothing(TargetGrid) = False AndAlso Me._TableData.Tables.Count > 0 Then
            TargetGrid.DataSource = Me.TableData
        End If

        Me._TableData.DataSetName = Me._DatabasePath & Me._TableName

    End Sub

    Public Function GetData() As Boolean
        Try
            ' Both path and name must be non-empty. The schema is always read along with the data,
            ' and any read error yields False.
            If Me._DatabasePath <> "" And Me._TableName <> "" Then
                Me.FromXml(True)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function SaveData(ByVal WithSchema As Boolean) As Boolean
        Try
            ' Errors while writing are swallowed and reported as False, and WithSchema decides
            ' whether the .xsd is rewritten as well.
            If Me._DatabasePath <> "" And Me._TableName <> "" Then
                Me.ToXml(WithSchema)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub ToXml(ByVal WithSchema As Boolean)
        If WithSchema Then Me._TableData.WriteXmlSchema(Me._DatabasePath & Me._TableName & ".xsd")
        Me._TableData.WriteXml(Me._DatabasePath & Me._TableName & ".xml")
    End Sub

    Public Sub FromXml(ByVal WithSchema As Boolean)
        ' Without the schema, ReadXml works out the columns from the data file itself.
        If WithSchema Then Me._TableData.ReadXmlSchema(Me._DatabasePath & Me._TableName & ".xsd")
        Me._TableData.ReadXml(Me._DatabasePath & Me._TableName & ".xml")
    End Sub

    ''' <summary>
    ''' Both files are saved straight away, so the new column reaches disk even if SaveData is never
    ''' called.
    ''' </summary>
    Public Sub AddColumn(ByVal colName As String, ByVal AutoIncrement As Boolean, ByVal colType As String)
        Dim dc As New DataColumn

        SetColumnDetails(dc, colName, AutoIncrement, colType)

        Me.TableData.Columns.Add(dc)
        Me.ToXml(True)
    End Sub

    Public Sub ModifyColumn(ByVal colOldName As String, ByVal colNewName As String, ByVal AutoIncrement As Boolean, ByVal colType As String)
        Dim dc As DataColumn
        For Each dc In Me.TableData.Columns
            ' Columns are matched by Caption, which SetColumnDetails sets from the given name.
            If dc.Caption = colOldName Then
                ' A column that holds data can't change its type, so it is taken out with its
                ' values and put back in its place. A value that can't convert is left empty.
                Dim values(Me.TableData.Rows.Count - 1) As Object
                ' With no rows the array has upper bound -1, so both copy loops do nothing.
                For i As Integer = 0 To values.Length - 1
                    values(i) = Me.TableData.Rows(i)(dc)
                Next
                Dim ordinal As Integer = dc.Ordinal
                Me.TableData.Columns.Remove(dc)
                SetColumnDetails(dc, colNewName, AutoIncrement, colType)
                Me.TableData.Columns.Add(dc)
                ' Add appends the column at the end, so SetOrdinal moves it back. For example, the
                ' middle column of three moves to position 2 on Add and returns to 1 here.
                dc.SetOrdinal(ordinal)
                For i As Integer = 0 To values.Length - 1
                    Try
                        Me.TableData.Rows(i)(dc) = values(i)
                    Catch ex As Exception
                    End Try
                Next
                Me.ToXml(True)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub SetColumnDetails(ByRef dc As DataColumn, ByVal colName As String, ByVal AutoIncrement As Boolean, ByVal colType As String)
        dc.Caption = colName
        ' Passing True turns on counting from 1 in steps of 1. Passing False leaves the column's
        ' current setting as it was.
        If AutoIncrement = True Then dc.AutoIncrement = True : dc.AutoIncrementSeed = 1 : dc.AutoIncrementStep = 1

        ' Any other type text leaves DataType unchanged, so a new column stays String and a
        ' modified column keeps its old type.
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

    Public Sub DeleteColumn(ByVal colName As String)
        Dim i As Integer = 0

        ' The loop bound is fixed when the loop starts, so Exit Sub after RemoveAt is needed;
        ' carrying on would index past the shrunken collection. Only the first matching column is
        ' deleted.
        For i = 0 To Me.TableData.Columns.Count - 1
            If Me.TableData.Columns(i).Caption = colName Then
                Me.TableData.Columns.RemoveAt(i)
                Me.ToXml(True)
                Exit Sub
            End If
        Next i
    End Sub

End Class
End Namespace
