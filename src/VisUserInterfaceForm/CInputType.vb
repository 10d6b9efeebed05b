Namespace VisUserInterfaceForm
    Public Class CInputType
        Public Enum InputMode
            NONE
            ENG_KOR
            EMail
            HAN
            HAN_LETTER
            NUM_LETTER
            RRDASH
            TEL_NUM
        End Enum

        Public Enum SerialType
            NONE
            BUSINESSNO
        End Enum

        Public Enum CheckFirstCharMode
            SpaceAllow
            NumAllow
            EngAllow
        End Enum

        Public Enum Error_list_Item
            ErrorCode
            Errorstring
            ErrCtrlName
            ErrorColName
        End Enum

        ''' <summary>
        ''' 점검 항목의 속성 이름. OnInitCheck와 CinputCheckCommon.DoCheck가 멤버의 이름을 키로 쓴다.
        ''' </summary>
        Public Enum CheckItemAttrName
            ITEM_INPUT_MODE = 0
            LENGTH_CHECK = 11
            MAX_BYTE_LENGTH = 12
        End Enum

        ''' <summary>
        ''' 점검 항목의 입력 모드. ANY_CHAR는 모든 문자를 받는다.
        ''' </summary>
        Public Enum InputModeAttrName
            ANY_CHAR = 20
        End Enum
    End Class
End Namespace
