''' <summary>
''' A Button that holds a reference to a Krypton text box, set by the constructor and replaceable
''' through TextBoxOwner; the button's own code never reads it.
''' </summary>
Public Class LinkButton
    Inherits Button

    Private _TextBoxOwner As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Public Property TextBoxOwner() As ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Get
            Return _TextBoxOwner
        End Get
        Set(ByVal value As ComponentFactory.Krypton.Toolkit.KryptonTextBox)
            _TextBoxOwner = value
        End Set
    End Property

    Sub New(ByRef TextBox As ComponentFactory.Krypton.Toolkit.KryptonTextBox)
        MyBase.New()
        InitLayout()

        '/// Set TextBoxOwner
        _TextBoxOwner = TextBox
    End Sub
End Class
