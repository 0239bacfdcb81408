''' <summary>
''' Holds shared settings for the whole program, an edition number and a form cache path, in static
''' fields behind properties. It also gives a helper that reports whether a DataSet holds a table
''' with a given name.
''' </summary>
Class WorldClass
    Public Shared Property Edition() As Integer
        Get
            Return _Edition
        End Get
        Set(ByVal Value As Integer)
            _Edition = Value
        End Set
    End Property
    Private Shared _Edition As Integer
    Public Shared Property FormCachePath() As String
        Get
            Return _FormCachePath
        End Get
        Set(ByVal Value As String)
            _FormCachePath = Value
        End Set
    End Property
    Private Shared _FormCachePath As String
    Public Shared Function FindTable(ByVal Search As String, ByVal Obj As DataSet) As Boolean
        For Each Table As DataTable In Obj.Tables
            ' The match uses the = operator, so case sensitivity follows the project's Option
            ' Compare setting. It returns on the first hit and gives False for a DataSet with no
            ' tables.
            If Table.TableName = Search Then
                Return True
            End If
        Next
        Return False
    End Function
End Class
