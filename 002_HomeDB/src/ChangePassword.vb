Namespace HomeDB
Public Class ChangePassword
    ''' <summary>
    ''' Row handed in by the caller; its column at index 1 holds the stored password, and a
    ''' successful save overwrites it in place.
    ''' </summary>
    Public _dr As DataRow

    Public Sub New(ByRef dr As DataRow)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _dr = dr

    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' The typed old password must equal that column before anything changes; a mismatch shows
        ' an error and keeps the form open.
        If tbOldPassword.Text = _dr.Item(1) Then
            If tbNewPassword.Text = tbConfirm.Text Then
                ' Writes into the caller's own row object, so the new password is visible to the
                ' caller without any return value.
                _dr.Item(1) = tbConfirm.Text
            Else
                MessageBox.Show("Error confirming new password.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Else
            MessageBox.Show("The old password does not match the one currently stored for this user.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' OK marks a saved change, distinct from the Cancel that the close button sets.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lblHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHelp.Click
        ' The help form is shown non-modally, so this dialog stays usable while help is open.
        Dim frm As New HelpMain("nChangingPassword")
        frm.Show()
    End Sub

End Class
End Namespace
