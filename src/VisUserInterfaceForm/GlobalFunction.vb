Namespace VisUserInterfaceForm
    Public Class GlobalFunction
        ''' <summary>
        ''' 파일 이름에 쓸 수 없는 문자를 뺀 이름을 돌려준다.
        ''' </summary>
        Public Function FilteringSaveFileTitleName(ByVal name As String) As String
            For Each c As Char In "\/:*?""<>|"
                name = name.Replace(c, "")
            Next
            Return name
        End Function
    End Class
End Namespace
