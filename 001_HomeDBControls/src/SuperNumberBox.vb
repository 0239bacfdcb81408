' Clears any text that IsNumeric rejects as soon as it changes, leaving empty text and the literal
' {Auto} untouched.
Imports ComponentFactory.Krypton.Toolkit
Public Class SuperNumberBox
    Inherits KryptonTextBox

    Private Sub SuperNumberBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged
        If Me.Text <> "" And Me.Text <> "{Auto}" Then
            If IsNumeric(Me.Text) = False Then
                Me.Text = ""
            End If
        End If
    End Sub

End Class
