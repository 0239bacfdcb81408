' Closes the form with an OK or Cancel result that the caller of ShowDialog reads, and opens help
' from the label.
Namespace HomeDB
Public Class Backup

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lblHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHelp.Click
        ' Shown modelessly, so the help window can stay open alongside this dialog.
        Dim objHelp As New HelpMain("nBackups")
        objHelp.Show()
    End Sub
End Class
End Namespace
