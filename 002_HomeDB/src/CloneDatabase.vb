Imports System.IO
Namespace HomeDB
''' <summary>
''' Dialog that copies a database folder of the library folder under a new name.
''' </summary>
Public Class CloneDatabase
    ''' <summary>
    ''' Library folder path; after the constructor it always ends in a backslash, so database names
    ''' can be appended directly.
    ''' </summary>
    Private _DBRoots As String

    Public Sub New(ByVal DBRoots As String)
        InitializeComponent()
        _DBRoots = DBRoots
        ' Without the trailing backslash, "C:\DB" & "Home" would give "C:\DBHome" instead of a
        ' subfolder path.
        If _DBRoots.EndsWith("\") <> True Then _DBRoots = _DBRoots & "\"
    End Sub

    Private Sub CloneDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Directory.Exists(_DBRoots) Then
            ' Each direct subfolder counts as one database. If the folder is missing, the list
            ' stays empty.
            For Each DbInfo As DirectoryInfo In New DirectoryInfo(_DBRoots).GetDirectories()
                cboDatabases.Items.Add(DbInfo.Name)
            Next
        End If
    End Sub

    Private Sub btnClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClone.Click
        If cboDatabases.Text = "" Then
            MessageBox.Show("Please select a database to clone", "No Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' InputBox returns an empty string on Cancel, so cancelling is reported the same way as
        ' leaving the name blank.
        Dim NewName As String = InputBox("Please enter a name for the copy of " & cboDatabases.Text, "Clone Database")
        If NewName = "" Then
            MessageBox.Show("You must enter a name for the database", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        ElseIf Directory.Exists(_DBRoots & NewName) Then
            MessageBox.Show("This database already exists. Please enter a different name", "Database Exists", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf CopyDirectory(_DBRoots & cboDatabases.Text, _DBRoots & NewName) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("An error occured while cloning the database", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
