''' <summary>
''' Builds a row filter for a BindingSource from FilterItem objects added through AddFilterItem.
''' SetFilter joins each item's Text with " AND " and trims the trailing connector. For example,
''' items "A = 1" and "B &gt; 2" yield "A = 1 AND B &gt; 2". With no items, the empty string is
''' assigned, which clears the filter.
''' </summary>
Public Class Filter

    Private _FilterItems As Collection
    Public ReadOnly Property FilterItems() As Collection
        Get
            Return _FilterItems
        End Get
    End Property

    Public Sub New(ByRef BindingObject As BindingSource)
        _BindingObject = BindingObject
        _FilterItems = New Collection
    End Sub

    Private _BindingObject As BindingSource
    Public Property BindingObject() As BindingSource
        Get
            Return _BindingObject
        End Get
        Set(ByVal value As BindingSource)
            _BindingObject = value
        End Set
    End Property

    Public Sub AddFilterItem(ByRef Column As DataColumn, ByVal OperatorString As String, ByVal Value As String)
        Dim FI As New FilterItem(Column, OperatorString, Value)

        _FilterItems.Add(FI)
    End Sub

    Public Sub SetFilter()
        Dim strFilter As String = ""
        Dim FItem As FilterItem

        For Each FItem In _FilterItems
            strFilter = strFilter & FItem.Text & " AND "
        Next

        If strFilter.Length > 4 Then strFilter = strFilter.Substring(0, strFilter.Length - 4)

        _BindingObject.Filter = strFilter
    End Sub

End Class
