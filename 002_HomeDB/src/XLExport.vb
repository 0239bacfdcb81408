' Exports each table of a Database to a new Excel workbook through COM interop, with one worksheet
' per table, and then asks the user for a file name and format. ExportToExcel drives the export.
' For each table, DataTableToArray turns its first DataTable into a string grid with the column
' captions in row 0. That grid is written to the sheet in a single range assignment. The Finally
' block quits Excel and releases its COM object whether the export succeeded or failed.
Imports System.Data
Imports Excel = Microsoft.Office.Interop.Excel

Namespace HomeDB
Public Class XLExport

    Sub ExportToExcel(ByRef DB As Database)
        Dim xlApp As Excel.Application = Nothing
        Try
            xlApp = New Excel.Application
            Dim xlWorkBook As Excel.Workbook
            Dim xlWorkSheet As Excel.Worksheet
            Dim xlRange As Excel.Range

            xlWorkBook = xlApp.Workbooks.Add()

            Dim arrData(,) As String
            Dim SheetName As String
            For Each MyTable As Table In DB.Tables
                SheetName = MyTable.Name
                ' Only the first DataTable in each table's data set is exported.
                arrData = DataTableToArray(MyTable.Data.Tables(0))

                xlWorkSheet = xlWorkBook.Sheets.Add()
                xlWorkSheet.Name = SheetName
                ' A failure while filling one sheet is swallowed, so the remaining tables still
                ' get their sheets.
                Try
                    With xlWorkSheet
                        ' Bounds map to 1-based cells. Lower (0, 0) gives "A1" and upper (5, 2)
                        ' gives "C6", so the range matches the array size.
                        xlRange = .Range(.Cells(arrData.GetLowerBound(0) + 1, arrData.GetLowerBound(1) + 1), .Cells(arrData.GetUpperBound(0) + 1, arrData.GetUpperBound(1) + 1))
                        xlRange.Value = arrData
                        xlRange.Columns.AutoFit()
                    End With
                Catch ex As Exception
                Finally
                    xlWorkSheet = Nothing
                End Try
            Next

            ' Deletes at most one sheet per name, from Sheet1 to Sheet3. Exit For stops
            ' enumerating the Sheets collection right after it changes.
            For K As Integer = 1 To 3
                For Each MySheet As Excel.Worksheet In xlWorkBook.Sheets
                    If MySheet.Name = "Sheet" & K Then
                        MySheet.Delete()
                        Exit For
                    End If
                Next
            Next

            Dim sfd As New SaveFileDialog()

            sfd.Filter = "Excel 97-2003 Files (*.xls)|*.xls|Excel 2007+ Files (*.xlsx)|*.xlsx"

            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' FilterIndex is 1-based, so 1 is the .xls entry and saves in Excel 8 format. Any
                ' other index saves as .xlsx.
                xlWorkBook.SaveAs(sfd.FileName, If(sfd.FilterIndex = 1, Excel.XlFileFormat.xlExcel8, Excel.XlFileFormat.xlOpenXMLWorkbook))
            End If
            xlWorkBook = Nothing
        Catch ex As Exception
            ' Reached when anything in the export fails, including when the Excel application
            ' cannot be created.
            MessageBox.Show("An error occured while exporting to Excel. Make sure you have Excel installed on your machine.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not IsNothing(xlApp) Then
                xlApp.Quit()
                If System.Runtime.InteropServices.Marshal.IsComObject(xlApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                xlApp = Nothing
            End If
        End Try

    End Sub

    Function DataTableToArray(ByVal dt As DataTable) As String(,)

        Dim xr As Integer
        Dim xc As Integer
        ' The row bound is Rows.Count rather than Rows.Count - 1, which leaves one extra row for
        ' the header. For example, 5 rows and 3 columns give a 6-by-3 array.
        Dim arrData(dt.Rows.Count, dt.Columns.Count - 1) As String

        For xc = 0 To dt.Columns.Count - 1

            For xr = 0 To dt.Rows.Count

                If xr = 0 Then
                    arrData(xr, xc) = dt.Columns(xc).Caption
                Else
                    ' Data rows are shifted down by one, so array row xr holds table row xr - 1.
                    ' DBNull becomes an empty cell.
                    If IsDBNull(dt.Rows(xr - 1).Item(xc)) Then
                        arrData(xr, xc) = ""
                    Else
                        arrData(xr, xc) = dt.Rows(xr - 1).Item(xc)
                    End If
                End If
            Next
        Next

        Return arrData

    End Function

End Class
End Namespace
