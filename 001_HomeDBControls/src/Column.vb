''' <summary>
''' Declares the Column class, which has no members in this code.
''' </summary>
Public Class Column

End Class
