Namespace VisUserInterfaceForm
    ''' <summary>
    ''' A text/value pair for combo lists. MakeComboData builds one pair per entry of a code
    ''' section, such as one read by CXmlLoadProcessor01.LoadXmlSection.
    ''' </summary>
    Public Class CComboItem
        Public Property TEXT As String
        Public Property VALUE As String

        ''' <summary>
        ''' 목록의 항목마다 textKey, valueKey 속성으로 콤보 항목 하나를 만든다. firstText가 있으면 맨 앞에 그 항목을 둔다.
        ''' </summary>
        Public Shared Function MakeComboData(ByVal list As PairCollection(Of String, PairCollection(Of String, String)), ByVal firstText As String, ByVal firstValue As String,
                                             ByVal textKey As String, ByVal valueKey As String) As List(Of CComboItem)
            Dim items As New List(Of CComboItem)
            ' An empty or Nothing firstText adds no leading item, even when firstValue is set.
            If Not String.IsNullOrEmpty(firstText) Then
                items.Add(New CComboItem With {.TEXT = firstText, .VALUE = firstValue})
            End If
            For Each entry In list
                ' The first pair for each key is used and the entry's own key is ignored. If an
                ' entry has no textKey or valueKey, FindByKey returns an empty list and (0)
                ' throws.
                items.Add(New CComboItem With {.TEXT = entry.Value.FindByKey(textKey)(0).Value, .VALUE = entry.Value.FindByKey(valueKey)(0).Value})
            Next
            Return items
        End Function
    End Class
End Namespace
