' Dialog form that lets the user pick one database from an array handed in by the caller. The
' constructor stores the array and a root path, and the Load handler fills the combo box with each
' database's name. The Open button maps the chosen name back to its Database object, which the
' caller reads through SelectedDatabase once the dialog result is OK. Cancel leaves
' SelectedDatabase unset.
Namespace HomeDB
Public Class DatabaseSelector

    Private _DBRoots As String ' This is the root path
    Private _Databases() As Database
    Private _SelectedDatabase As Database ' The chosen db
    Public ReadOnly Property SelectedDatabase() As Database
        Get
            Return _SelectedDatabase
        End Get
    End Property

    Private Sub DatabaseSelector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Add the db names in the combo box
        Dim intX As Integer

        ' When no array was passed, the combo box stays empty.
        If IsNothing(_Databases) <> True Then
            For intX = 0 To _Databases.Length - 1
                cboDatabases.Items.Add(_Databases(intX).Name)
            Next intX
        End If
    End Sub

    Public Sub New(ByVal DBRoots As String, ByRef Databases() As Database)
        InitializeComponent()
        _DBRoots = DBRoots
        ' Guarantees a trailing backslash, so "C:\Data" is stored as "C:\Data\" and "C:\Data\" is
        ' left as it is.
        If _DBRoots.EndsWith("\") <> True Then _DBRoots = _DBRoots & "\"
        _Databases = Databases
    End Sub

    Private Function ValidateInput() As Boolean
        If cboDatabases.Text = "" Then
            MessageBox.Show("Please select a database to open", "No Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Return True
    End Function

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim intX As Integer
        If ValidateInput() = True Then
            ' Every entry is checked without stopping, so with duplicate names the last match
            ' wins; if no name equals the combo text, SelectedDatabase keeps its earlier value
            ' while the result is still OK.
            For intX = 0 To _Databases.Count - 1
                If _Databases(intX).Name = cboDatabases.Text Then
                    _SelectedDatabase = _Databases(intX)
                End If
            Next intX
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lblHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHelp.Click
        Dim frmHelp As HelpMain
        frmHelp = New HelpMain("nOpeningDatabase")
        frmHelp.Show()
    End Sub
End Class
End Namespace
