''' <summary>
''' A dialog for choosing a file path, opening it through the shell and confirming it. The
''' constructor fills the text box, and the caller reads the chosen value back through Path. Save
''' closes with OK only when the path is non-empty, while Close always returns Cancel.
''' </summary>
Public Class Link

    ReadOnly Property Path() As String
        Get
            Return tbPath.Text
        End Get
    End Property

    Sub New(ByVal LinkPath As String)

        ' Appel requis par le Concepteur Windows Form.
        InitializeComponent()

        ' This must come after InitializeComponent, because tbPath does not exist before that
        ' call.
        tbPath.Text = LinkPath
        tbPath.Text = tbPath.Text

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
    End Sub

    Private Sub Link_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnOpenLink_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles btnOpenLink.Click
        ' The text goes to the shell, so a document opens in its associated program, not only an
        ' executable.
        Process.Start(tbPath.Text)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnSave.Click
        ' When validation fails, the dialog stays open and keeps the typed path.
        If ValidateInput() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateInput() As Boolean
        If tbPath.Text = "" Then
            MessageBox.Show("Please select a file to run", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Return True
    End Function

    Private Sub btnPath_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnPath.Click
        Dim dlgOpenFile As New OpenFileDialog
        dlgOpenFile.ShowDialog()
        ' Cancelling the file dialog leaves FileName empty, so the current path is kept.
        If dlgOpenFile.FileName <> "" Then
            tbPath.Text = dlgOpenFile.FileName
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles btnClose.Click
        MyBase.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
