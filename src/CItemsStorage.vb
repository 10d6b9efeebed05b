''' <summary>
''' Holds a name and its string array; Get_items ignores its argument and returns the stored array.
''' </summary>
Public Class CItemsStorage
    Public _Name As String = ""
    Public _items() As String = Nothing
    Public Sub New(ByVal Name As String, ByVal items() As String)
        _Name = Name
        _items = items
    End Sub
    Public Function Get_items(ByVal Name As String) As String()
        Return _items
    End Function
End Class
