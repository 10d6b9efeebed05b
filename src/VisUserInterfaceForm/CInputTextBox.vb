Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 입력 속성을 가진 TextBox. 속성은 디자이너가 설정하는 값을 그대로 보관한다.
    ''' </summary>
    Public Class CInputTextBox
        Inherits TextBox

        ''' <summary>
        ''' Every member is a plain auto-property with no checks. Setting one does not change how
        ''' the TextBox behaves.
        ''' </summary>
        Public Property CheckFirstCharMod As CInputType.CheckFirstCharMode
        Public Property CheckFirstCharUse As Boolean
        Public Property FormattedText As String
        Public Property IsRequired As Boolean
        Public Property KeyinFillterUse As Boolean
        ''' <summary>
        ''' Mask is stored apart from MaskUse, so a mask can stay set while MaskUse is False.
        ''' </summary>
        Public Property Mask As String
        Public Property MaskUse As Boolean
        ''' <summary>
        ''' The three Max* limits stay 0 until they are set.
        ''' </summary>
        Public Property MaxInputCharsInLine As Integer
        Public Property MaxInputLine As Integer
        Public Property MaxInputTotalChars As Integer
        ''' <summary>
        ''' The default is NONE, the first member of InputMode. Other values run from ENG_KOR to
        ''' TEL_NUM.
        ''' </summary>
        Public Property Mode As CInputType.InputMode
        Public Property ReqularExpressionText As String
        Public Property ReqularExpressionUse As Boolean
        ''' <summary>
        ''' The default is NONE. BUSINESSNO is the only other value.
        ''' </summary>
        Public Property SerialType As CInputType.SerialType
        Public Property TextDefault As String
        Public Property UseExpressionKeyInCkeck As Boolean
        Public Property UseFirstPluseChar As Boolean
        Public Property UseTransferInputMode As Boolean
        Public Property UseTranslatedString As Boolean
    End Class
End Namespace
