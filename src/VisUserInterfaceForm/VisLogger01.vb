Imports System.IO

Namespace VisUserInterfaceForm
    Public Class VisLogger01
        ''' <summary>
        ''' 프로그램 로그 파일에 시각과 함께 한 줄을 남긴다.
        ''' </summary>
        Public Shared Sub Log(ByVal where As String, ByVal what As String)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FENVELIX.log"),
                               Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & where & vbTab & what & Environment.NewLine)
        End Sub
    End Class
End Namespace
