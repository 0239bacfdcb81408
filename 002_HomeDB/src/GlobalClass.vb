' Shared helpers that append one item to an array passed by reference, with one copy per element
' type: Table, Database and a toolkit label.
Namespace HomeDB
Public Class GlobalClass
    ''' <summary>
    ''' A Nothing array becomes a one-element array. Otherwise ReDim Preserve grows the array by
    ''' one, because the new upper bound equals the old Length, and the item goes in the last slot;
    ''' for example, a 3-element array with bounds 0..2 becomes 0..3 and the item lands at index 3.
    ''' </summary>
    Public Shared Sub AddToArray_Table(ByRef ItemToAdd As Table, ByRef RecipientArray() As Table)
        If IsNothing(RecipientArray) = True Then
            ReDim RecipientArray(0)
            RecipientArray(0) = ItemToAdd
        Else
            ReDim Preserve RecipientArray(RecipientArray.Length)
            RecipientArray(RecipientArray.Length - 1) = ItemToAdd
        End If
    End Sub
    ''' <summary>
    ''' HomeDBClient.LoadDatabases resets its array to Nothing first, so the first call here creates
    ''' the array.
    ''' </summary>
    Public Shared Sub AddToArray_Database(ByRef ItemToAdd As Database, ByRef RecipientArray() As Database)
        If IsNothing(RecipientArray) = True Then
            ReDim RecipientArray(0)
            RecipientArray(0) = ItemToAdd
        Else
            ReDim Preserve RecipientArray(RecipientArray.Length)
            RecipientArray(RecipientArray.Length - 1) = ItemToAdd
        End If
    End Sub
    Public Shared Sub AddToArray_KryptonLabel(ByRef ItemToAdd As ComponentFactory.Krypton.Toolkit.KryptonLabel, ByRef RecipientArray() As ComponentFactory.Krypton.Toolkit.KryptonLabel)
        If IsNothing(RecipientArray) = True Then
            ReDim RecipientArray(0)
            RecipientArray(0) = ItemToAdd
        Else
            ReDim Preserve RecipientArray(RecipientArray.Length)
            RecipientArray(RecipientArray.Length - 1) = ItemToAdd
        End If
    End Sub
End Class
End Namespace
