Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 양식 표준 인터페이스 (점검, 초기화, 저장)
    ''' </summary>
    Public Interface IUIFormStandard
        ''' <summary>
        ''' Gets the error list by reference and may add entries to it.
        ''' CinputCheckCommon.DoCrossCheck ignores the Boolean result.
        ''' </summary>
        Delegate Function MyCrossCheckCallBack(ByRef returnValue As List(Of PairCollection(Of String, String))) As Boolean
        ''' <summary>
        ''' May add values before SaveXMLDataFile writes them. The return value is ignored there
        ''' too.
        ''' </summary>
        Delegate Function MyDataAddFileSaveCallBack(ByRef returnValue As List(Of PairCollection(Of String, String))) As Boolean
        ''' <summary>
        ''' Returns rules keyed by control ID. Each rule is a PairCollection keyed by
        ''' CheckItemAttrName member names, which DoCheck reads.
        ''' </summary>
        Function OnInitCheck() As Hashtable
        Function OnClear() As Boolean
        Function OnSave() As Boolean
        Function OnErrorCheck() As Boolean
        Function OnClose() As Boolean
        Function InitalizeFormControls() As Boolean
        Function ClearDataFileName(Optional ByVal DataFileFullPath As String = Nothing) As Boolean
    End Interface
End Namespace
