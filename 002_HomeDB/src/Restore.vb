Namespace HomeDB
Public Class Restore
    Dim DBLocation As String
    Dim DBName As String
    Dim Base As HomeDB
    Public Sub New(ByVal DBFolder As String, ByRef BaseForm As HomeDB)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DBLocation = DBFolder
        Base = BaseForm
    End Sub
    Private Sub btnDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDB.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "HomeDB Database Files(*.hbak)|*.hbak"
        ofd.ShowDialog()
        ' FileName stays empty when the dialog is cancelled, keeping the earlier choice.
        If ofd.FileName <> "" Then
            tbDatabase.Text = ofd.FileName
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Location() As String = Split(tbDatabase.Text, IO.Path.DirectorySeparatorChar)
        Dim AccessLevel As String = "4 - Full Access"
        ' A trailing separator leaves an empty last element; dropping it makes the last element
        ' the file name.
        If Location(Location.Length - 1) = "" Then
            ReDim Preserve Location(Location.Length - 2)
        End If
        ' Home.hbak restores into Documents\HomeDB\Databases\Home, whether browsed to or typed.
        DBName = Location(Location.Length - 1).Replace(".hbak", "")
        DBLocation = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\" & DBName
        ' Strips the file name to leave its folder, so "C:\Bak\Home\Home.hbak" gives
        ' "C:\Bak\Home\" (under Mono, "/bak/Home/Home.hbak" gives "/bak/Home/"); the whole folder is
        ' copied.
        Dim hbakLoc As String = tbDatabase.Text.Replace(Location(Location.Length - 1), "")
        CopyDirectory(hbakLoc, DBLocation, True)
        MessageBox.Show("Database restored successfully", "Restored", MessageBoxButtons.OK, MessageBoxIcon.Information)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lblHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHelp.Click
        Dim Help As New HelpMain("nRestore")
        Help.Show()
    End Sub

    Private Sub tbDatabase_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDatabase.TextChanged

    End Sub

End Class
End Namespace
