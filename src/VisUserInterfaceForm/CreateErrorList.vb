Namespace VisUserInterfaceForm
    Public Class CreateErrorList
        ''' <summary>
        ''' 오류 목록에 Error_list_Item의 네 키를 가진 항목 하나를 더한다.
        ''' </summary>
        Public Shared Sub AddErrorList(ByRef errorList As List(Of PairCollection(Of String, String)), ByVal errorCode As String, ByVal errorString As String,
                                       ByVal errCtrlName As String, ByVal errorColName As String, ByVal warningFlag As String)
            ' Keys are Enum.GetName strings, the same strings ucFooter.FillErrlist gets from
            ' ToString on the same members.
            Dim errorItem As New PairCollection(Of String, String)
            errorItem.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), errorCode)
            errorItem.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), errorString)
            ' This must be a control name, because ucFooter searches the form for it and focuses
            ' the control when the error is clicked.
            errorItem.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), errCtrlName)
            errorItem.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), errorColName)
            ' The list is added to in place. The caller's list grows by one entry.
            errorList.Add(errorItem)
        End Sub
    End Class
End Namespace
