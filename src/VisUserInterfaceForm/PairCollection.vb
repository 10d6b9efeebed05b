Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 순서를 유지하는 키/값 목록. 같은 키가 여러 번 들어갈 수 있다.
    ''' </summary>
    Public Class PairCollection(Of K, V)
        Inherits List(Of KeyValuePair(Of K, V))

        Public Overloads Sub Add(ByVal key As K, ByVal value As V)
            MyBase.Add(New KeyValuePair(Of K, V)(key, value))
        End Sub

        ''' <summary>
        ''' 해당 키의 항목을 들어간 순서대로 돌려준다.
        ''' </summary>
        Public Function FindByKey(ByVal key As K) As List(Of KeyValuePair(Of K, V))
            Return FindAll(Function(pair) Object.Equals(pair.Key, key))
        End Function
    End Class
End Namespace
