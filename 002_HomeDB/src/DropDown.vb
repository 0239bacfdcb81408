' Lets the user pick a table and one of its columns from an XML database folder, and closes with
' OK only when both are chosen. On load, the folder's table files fill the table list. Choosing a
' table reads its files and fills the column list. The stored path is joined straight to file
' names, so it must end with a separator.
Imports System.IO

Namespace HomeDB
Public Class DropDown

    Private _DBPath As String
    Public Sub New(ByVal DBPath As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._DBPath = DBPath
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect.Click
        ' Both checks show the same message and leave the form open with DialogResult unchanged.
        If Me.cboTable.Text = "" Then
            MessageBox.Show("You must select a table and a column to set up a Drop Down.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Me.cboColumn.Text = "" Then
            MessageBox.Show("You must select a table and a column to set up a Drop Down.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DropDown_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim dbdir As New DirectoryInfo(Me._DBPath)

        For Each fi As FileInfo In dbdir.GetFiles
            ' Upper-casing makes the match ignore case, so Books_Cfg.xml is skipped while
            ' Books.xml is listed as Books.
            If fi.Name.ToUpper.EndsWith("_CFG.XML") Or fi.Name.ToUpper.EndsWith("LOGINS.XML") Then
                Continue For
            End If

            If fi.Name.ToUpper.EndsWith(".XML") Then
                Me.cboTable.Items.Add(Path.GetFileNameWithoutExtension(fi.Name))
            End If
        Next
    End Sub

    Private Sub cboTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTable.SelectedIndexChanged
        Me.cboColumn.Items.Clear()
        Dim tbl As String = Me.cboTable.Text
        Dim ds As New DataSet
        ' The schema is read first so the columns keep their declared types.
        ds.ReadXmlSchema(Me._DBPath & Me.cboTable.Text & ".XSD")
        ds.ReadXml(Me._DBPath & Me.cboTable.Text & ".XML")

        If ds.Tables.Count > 0 Then
            Dim dc As DataColumn

            ' Only the first table's columns are listed, and the earlier Clear stops names from
            ' different tables mixing.
            For Each dc In ds.Tables(0).Columns
                Me.cboColumn.Items.Add(dc.ColumnName)
            Next
        End If
    End Sub


End Class
End Namespace
