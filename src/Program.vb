Imports System.Xml

Public Module Program
    ''' <summary>
    ''' 인자(둘 다 생략 가능): 로그인한 고객의 정보 파일, 저장 경로
    ''' </summary>
    Public Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Dim mainForm As New frmMDIMain
        If args.Length > 0 Then mainForm.CUST_INFO = LoadCustInfo(args(0))
        If args.Length > 1 Then mainForm.SaveDir = args(1)
        Application.Run(mainForm)
    End Sub

    ''' <summary>
    ''' 고객 정보 파일(CUSTINFO 요소의 속성들)을 읽는다.
    ''' </summary>
    Public Function LoadCustInfo(ByVal filePath As String) As CustInfo
        Dim doc As New XmlDocument
        doc.Load(filePath)
        Dim info As New CustInfo
        For Each field In GetType(CustInfo).GetFields()
            field.SetValue(info, doc.DocumentElement.GetAttribute(field.Name))
        Next
        Return info
    End Function
End Module
