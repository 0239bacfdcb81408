' Dialog form that asks for a database name, checks it, and creates the database folder under the
' root path before closing with OK. The caller reads NewDatabaseName afterwards, which holds the
' entered text only after a successful save.
Namespace HomeDB
Public Class NewDatabase
    Private _Root As String = ""
    Private _NewDatabase As String
    ReadOnly Property NewDatabaseName() As String
        Get
            Return _NewDatabase
        End Get
    End Property
    Public Sub New(ByVal DbPath As String, ByRef NewDatabase As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Root = DbPath
        ' Stores the passed-in value, but the ByRef argument itself is never written back, so the
        ' caller reads the result from NewDatabaseName instead.
        _NewDatabase = NewDatabase
    End Sub
    ''' <summary>
    ''' Checks run in order: non-empty, no invalid file-name characters, then no existing folder
    ''' with that name. The first failure shows its message and returns False, and the dialog stays
    ''' open.
    ''' </summary>
    Private Function ValidateInput() As Boolean
        If tbName.Text = "" Then
            MessageBox.Show("You must enter a name for the database", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return False
        End If
        If tbName.Text.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) >= 0 Then
            MessageBox.Show("The database name contains characters that are not allowed. Please enter a different name", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return False
        End If
        If System.IO.Directory.Exists(_Root & "\" & tbName.Text & "\") Then
            MessageBox.Show("This database already exists. Please enter a different name", "Database Exists", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The folder is created and DialogResult set to OK only when the input is valid; AddDatabase
    ''' tests that OK result.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If ValidateInput() Then
            System.IO.Directory.CreateDirectory(_Root & "\" & tbName.Text & "\")
            _NewDatabase = tbName.Text
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lblHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHelp.Click
        Dim H As New HelpMain("nCreatingNew")
        H.Show()
    End Sub
End Class
End Namespace
