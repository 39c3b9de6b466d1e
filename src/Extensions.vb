''' <summary>
''' Appends an item to an array by growing it one slot per call.
''' </summary>
Module Extensions
    Public Sub Add(Of T)(ByRef arr() As T, ByVal item As T)
        Array.Resize(arr, arr.Length + 1)
        arr(arr.Length - 1) = item
    End Sub
End Module
