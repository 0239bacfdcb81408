Imports HomeDBControls

Public Class FilterTests
    ''' <summary>
    ''' Three rows whose ages 30, 40 and 50 give each comparison a distinct count, and one name
    ''' holds an apostrophe, so the Equals case checks that a quote in the value still matches its
    ''' row.
    ''' </summary>
    Private Function People() As DataTable
        Dim dt As New DataTable("People")
        dt.Columns.Add("Name", GetType(String))
        dt.Columns.Add("Age", GetType(Integer))
        dt.Rows.Add("O'Brien", 30)
        dt.Rows.Add("Smith", 40)
        dt.Rows.Add("Small", 50)
        Return dt
    End Function

    <Fact>
    Public Sub ItemsAreJoinedWithAndAndNarrowTheRows()
        Dim dt As DataTable = People()
        Dim bs As New BindingSource(dt, "")
        Dim f As New Filter(bs)
        ' Starts with "Sm" keeps Smith and Small, and Age greater than 45 keeps only Small (50);
        ' both items must hold at once, so exactly one row remains.
        f.AddFilterItem(dt.Columns("Name"), "Starts with", "Sm")
        f.AddFilterItem(dt.Columns("Age"), "Is greater than", "45")
        f.SetFilter()
        Assert.Equal(1, bs.Count)
        Assert.Equal("Small", bs(0)("Name"))

        ' With every item removed, SetFilter is expected to set an empty filter string, so all
        ' three rows show again.
        f.FilterItems.Clear()
        f.SetFilter()
        Assert.Equal("", bs.Filter)
        Assert.Equal(3, bs.Count)
    End Sub

    <Theory>
    <InlineData("Equals", "O'Brien", 1)>
    <InlineData("Is not equal to", "Smith", 2)>
    <InlineData("Ends with", "th", 1)>
    <InlineData("Is less than OR equal to", "40", 2)>
    <InlineData("Is greater than OR equal to", "40", 2)>
    <InlineData("Is less than", "40", 1)>
    Public Sub EachOperatorGivesItsCondition(op As String, value As String, expected As Integer)
        Dim dt As DataTable = People()
        ' A numeric value picks the Age column and text picks Name; e.g. "40" with "Is less than"
        ' leaves only O'Brien (30), while "Is less than OR equal to" also keeps Smith, giving 2.
        Dim col As DataColumn = If(IsNumeric(value), dt.Columns("Age"), dt.Columns("Name"))
        Dim bs As New BindingSource(dt, "")
        Dim f As New Filter(bs)
        f.AddFilterItem(col, op, value)
        f.SetFilter()
        Assert.Equal(expected, bs.Count)
    End Sub
End Class
