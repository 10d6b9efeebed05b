Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 로그인한 고객의 정보
    ''' </summary>
    Public Class CustInfo
        ''' <summary>
        ''' Field names match the CUSTINFO attributes. Program.LoadCustInfo sets each public field
        ''' by reflection, and an absent attribute gives an empty string.
        ''' </summary>
        Public ENGNAME As String = ""
        Public IDNUMBER As String = ""
        Public KORNAME As String = ""
        Public TEL As String = ""
        Public MAIL As String = ""
        Public ENGADDRESS1 As String = ""
        Public ENGADDRESS2 As String = ""
        Public ENGADDRESS3 As String = ""
        Public ENGADDRESS4 As String = ""
    End Class
End Namespace
