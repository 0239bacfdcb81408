' Shared helpers with no state of their own. One escapes text for embedding in a SQL string
' literal, and the other applies a fixed blue-and-white header theme to a Krypton data grid.
Imports ComponentFactory.Krypton.Toolkit

Namespace HomeDB
Public Class General
    Public Shared Function CleanSQLString(ByVal SQL As String) As String

        ' Doubling each apostrophe lets the text sit inside a single-quoted literal, so O'Brien
        ' becomes O''Brien; the surrounding quotes are left to the caller and no other character
        ' is touched.
        Return Replace(SQL, "'", "''")

    End Function

    ''' <summary>
    ''' Header backgrounds are set for the normal, tracking, pressed, common and selected states,
    ''' each as a two-color gradient drawn in the TabHighProfile style.
    ''' </summary>
    Public Shared Sub StyleGrid(ByRef grd As KryptonDataGridView)
        grd.StateNormal.Background.Color1 = Color.White

        ' The Normal state is cast to the data grid cell palette to reach its header settings;
        ' here column headers shade from LightSteelBlue to White and row headers stay plain white.
        CType(grd.StateNormal, PaletteDataGridViewCells).HeaderColumn.Back.Color1 = Color.LightSteelBlue
        CType(grd.StateNormal, PaletteDataGridViewCells).HeaderColumn.Back.Color2 = Color.White
        CType(grd.StateNormal, PaletteDataGridViewCells).HeaderColumn.Back.ColorStyle = PaletteColorStyle.TabHighProfile

        CType(grd.StateNormal, PaletteDataGridViewCells).HeaderRow.Back.Color1 = Color.White
        CType(grd.StateNormal, PaletteDataGridViewCells).HeaderRow.Back.Color2 = Color.White
        CType(grd.StateNormal, PaletteDataGridViewCells).HeaderRow.Back.ColorStyle = PaletteColorStyle.TabHighProfile


        Dim paleCells As PaletteDataGridViewCells
        paleCells = CType(grd.StateTracking, PaletteDataGridViewCells)
        ' Every state after Normal reverses the column header gradient to White then
        ' LightSteelBlue and gives row headers the LightSteelBlue to White gradient.
        paleCells.HeaderColumn.Back.Color1 = Color.White
        paleCells.HeaderColumn.Back.Color2 = Color.LightSteelBlue
        paleCells.HeaderColumn.Back.ColorStyle = PaletteColorStyle.TabHighProfile
        paleCells.HeaderRow.Back.Color1 = Color.LightSteelBlue
        paleCells.HeaderRow.Back.Color2 = Color.White
        paleCells.HeaderRow.Back.ColorStyle = PaletteColorStyle.TabHighProfile


        Dim palCells As PaletteDataGridViewCells
        palCells = CType(grd.StatePressed, PaletteDataGridViewCells)
        palCells.HeaderColumn.Back.Color1 = Color.White
        palCells.HeaderColumn.Back.Color2 = Color.LightSteelBlue
        palCells.HeaderColumn.Back.ColorStyle = PaletteColorStyle.TabHighProfile
        palCells.HeaderRow.Back.Color1 = Color.LightSteelBlue
        palCells.HeaderRow.Back.Color2 = Color.White
        palCells.HeaderRow.Back.ColorStyle = PaletteColorStyle.TabHighProfile

        Dim palettecell As PaletteDataGridViewCells
        palettecell = CType(grd.StateCommon, PaletteDataGridViewCells)
        palettecell.HeaderColumn.Back.Color1 = Color.White
        palettecell.HeaderColumn.Back.Color2 = Color.LightSteelBlue
        palettecell.HeaderColumn.Back.ColorStyle = PaletteColorStyle.TabHighProfile
        palettecell.HeaderRow.Back.Color1 = Color.LightSteelBlue
        palettecell.HeaderRow.Back.Color2 = Color.White
        palettecell.HeaderRow.Back.ColorStyle = PaletteColorStyle.TabHighProfile

        Dim palSelCells As PaletteDataGridViewCells
        palSelCells = CType(grd.StateSelected, PaletteDataGridViewCells)
        palSelCells.HeaderColumn.Back.Color1 = Color.White
        palSelCells.HeaderColumn.Back.Color2 = Color.LightSteelBlue
        palSelCells.HeaderColumn.Back.ColorStyle = PaletteColorStyle.TabHighProfile
        palSelCells.HeaderRow.Back.Color1 = Color.LightSteelBlue
        palSelCells.HeaderRow.Back.Color2 = Color.White
        palSelCells.HeaderRow.Back.ColorStyle = PaletteColorStyle.TabHighProfile
        ' Only the selected state also colors data cells, shading selected cells from LightGray to
        ' White.
        palSelCells.DataCell.Back.Color1 = Color.LightGray
        palSelCells.DataCell.Back.Color2 = Color.White
        palSelCells.DataCell.Back.ColorStyle = PaletteColorStyle.TabHighProfile

    End Sub
End Class
End Namespace
