Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 양식의 값 목록. 값 하나는 ID, VALUE, TYPE, NAME(컨트롤 이름) 쌍이다.
    ''' </summary>
    Public Class CXml_META_VALUE
        Public MetaValues As New List(Of PairCollection(Of String, String))

        Public Shared Function MakeMetaValue(ByVal id As String, ByVal value As String, ByVal valueType As String, ByVal controlName As String) As PairCollection(Of String, String)
            Dim metaValue As New PairCollection(Of String, String)
            metaValue.Add("ID", id)
            metaValue.Add("VALUE", value)
            metaValue.Add("TYPE", valueType)
            metaValue.Add("NAME", controlName)
            Return metaValue
        End Function
    End Class

    ''' <summary>
    ''' 한 버전의 컨트롤 정의: ID를 키로 NAME, TYPE, DEFAULT 속성
    ''' </summary>
    Public Class CXml_FormVersion
        Public MetaControls As New PairCollection(Of String, PairCollection(Of String, String))
    End Class

    ''' <summary>
    ''' MetaControl.xml의 한 양식: 버전 번호를 키로 CXml_FormVersion
    ''' </summary>
    Public Class CXml_VersionedForm
        Public FormName As String = ""
        Public Versions As New Hashtable
    End Class
End Namespace
