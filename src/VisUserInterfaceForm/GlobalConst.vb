Namespace VisUserInterfaceForm
    Public Module GlobalConst
        Public Const C_SEPARATE_DIR As String = "\"
        Public Const C_FILE_TEMPLATE_PREVIEW As String = "TemplatePreview.xml"
        Public Const C_FILE_CODEDATA As String = "CodeData.xml"
        Public Const C_EXT_SAV As String = ".sav"
        ''' <summary>
        ''' Filter text in "description|pattern" form. SaveXmlData uses it, so the save dialog
        ''' offers only *.sav files.
        ''' </summary>
        Public Const C_STRING_FILTER_READONLY As String = "외환 서식 문서 (*.sav)|*.sav"
    End Module
End Namespace
