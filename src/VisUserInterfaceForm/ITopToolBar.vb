Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 상단 툴바 버튼이 호출하는 양식 인터페이스
    ''' </summary>
    Public Interface ITopToolBar
        Function OnOpen() As Boolean
        Function OnPreview() As Boolean
        Function OnPrint() As Boolean
        Function OnErrorCheck() As Boolean
        Function OnClose() As Boolean
    End Interface
End Namespace
