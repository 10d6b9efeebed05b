Imports System.Text

Namespace VisUserInterfaceForm
    Public Class CinputCheckCommon
        ''' <summary>
        ''' OnInitCheck의 점검 항목마다, 양식 순서대로 그 항목의 값을 속성에 따라 점검한다. 잘못된 항목마다 오류 하나.
        ''' </summary>
        Public Shared Function DoCheck(ByVal rules As Hashtable, ByVal metaValues As List(Of PairCollection(Of String, String)),
                                       ByVal metaControls As PairCollection(Of String, PairCollection(Of String, String)), ByVal control As Control) As List(Of PairCollection(Of String, String))
            Dim errorList As New List(Of PairCollection(Of String, String))
            ' Rule keys are the enum member names "LENGTH_CHECK" and "MAX_BYTE_LENGTH", not the
            ' numbers 11 and 12.
            Dim lengthCheckName As String = System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.LENGTH_CHECK)
            Dim maxLengthName As String = System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.MAX_BYTE_LENGTH)
            For Each metaControl In metaControls
                ' rules is keyed by control ID. Errors follow the order of metaControls, and
                ' controls without a rule are skipped.
                If Not rules.Contains(metaControl.Key) Then Continue For
                Dim rule As PairCollection(Of String, String) = CType(rules(metaControl.Key), PairCollection(Of String, String))
                Dim value As String = ""
                For Each metaValue In metaValues
                    ' The loop does not stop early, so if several values share the ID, the last
                    ' one wins. No match leaves value empty, which is 0 bytes.
                    If metaValue.FindByKey("ID")(0).Value = metaControl.Key Then value = metaValue.FindByKey("VALUE")(0).Value
                Next
                ' 입력 모드는 ANY_CHAR뿐이며 모든 문자를 받으므로, 길이만 점검한다.
                If rule.FindByKey(lengthCheckName).Count > 0 AndAlso rule.FindByKey(lengthCheckName)(0).Value = "Y" Then
                    ' When LENGTH_CHECK is "Y", MAX_BYTE_LENGTH must be present and hold an
                    ' integer string, or this line throws.
                    Dim maxLength As Integer = CInt(rule.FindByKey(maxLengthName)(0).Value)
                    ' Bytes are counted in code page 949, where a Hangul syllable takes 2 bytes
                    ' and an ASCII letter 1. For example, "가나A" is 5 bytes, so a limit of 4 adds
                    ' an error.
                    If Encoding.GetEncoding(949).GetByteCount(value) > maxLength Then
                        ' The control ID is used as both the error code and the column name. NAME
                        ' from the control definition is the control that ucFooter focuses.
                        CreateErrorList.AddErrorList(errorList, metaControl.Key, "입력 길이가 " & maxLength & "바이트(한글 2바이트)를 넘었습니다.",
                                                     metaControl.Value.FindByKey("NAME")(0).Value, metaControl.Key, "N")
                    End If
                End If
            Next
            Return errorList
        End Function

        ''' <summary>
        ''' 교차 점검 콜백마다 오류 목록을 넘긴다.
        ''' </summary>
        Public Shared Sub DoCrossCheck(ByVal callbacks As List(Of IUIFormStandard.MyCrossCheckCallBack), ByVal errorList As List(Of PairCollection(Of String, String)))
            ' Callbacks run in list order on the same list, so each one sees the errors added by
            ' earlier ones.
            For Each callback In callbacks
                callback(errorList)
            Next
        End Sub
    End Class
End Namespace
