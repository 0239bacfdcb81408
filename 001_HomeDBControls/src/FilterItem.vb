''' <summary>
''' Holds one filter condition made of a DataColumn, an operator phrase and a value, and builds its
''' expression text once, in the constructor. The text puts the column name in brackets and the
''' value in single quotes, doubling any quote inside the value. Nothing changes the fields
''' afterwards, so a different condition needs a new item.
''' </summary>
Public Class FilterItem

    Private _Column As DataColumn
    Private _OperatorString As String
    Private _Value As String
    Private _Text As String

    Public Sub New(ByRef Column As DataColumn, ByVal OperatorString As String, _
        ByVal Value As String)
        _Column = Column
        _OperatorString = OperatorString
        _Value = Value
        ' Text is computed only here, after the column is stored, because SetText reads its name.
        SetText()
    End Sub

    Public ReadOnly Property Column() As DataColumn
        Get
            Return _Column
        End Get
    End Property

    Public ReadOnly Property OperatorString() As String
        Get
            Return _OperatorString
        End Get
    End Property

    Public ReadOnly Property Value() As String
        Get
            Return _Value
        End Get
    End Property

    Public ReadOnly Property Text() As String
        Get
            Return _Text
        End Get
    End Property

    Private Sub SetText()
        ' Doubling quotes keeps a value like O'Neil inside the literal as O''Neil.
        Dim safeValue As String = Replace(Value, "'", "''")
        ' An operator phrase that matches no case leaves Text as Nothing.
        Select Case _OperatorString
            Case "Equals"
                _Text = " ([" & Column.ColumnName & "] = '" & safeValue & "') "
            Case "Is not equal to"
                _Text = " ([" & Column.ColumnName & "] <> '" & safeValue & "') "
            Case "Starts with"
                _Text = " ([" & Column.ColumnName & "] LIKE '" & safeValue & "%') "
            Case "Ends with"
                _Text = " ([" & Column.ColumnName & "] LIKE '%" & safeValue & "') "
            Case "Is greater than"
                _Text = " ([" & Column.ColumnName & "] > '" & safeValue & "') "
            Case "Is less than"
                _Text = " ([" & Column.ColumnName & "] < '" & safeValue & "') "
            Case "Is greater than OR equal to"
                _Text = " ([" & Column.ColumnName & "] >= '" & safeValue & "') "
            Case "Is less than OR equal to"
                _Text = " ([" & Column.ColumnName & "] <= '" & safeValue & "') "
        End Select
    End Sub

End Class
