Imports System.IO

Namespace VisUserInterfaceForm
    Public Class FileControl
        Public Sub CreateDirectory(ByVal folder As String)
            Directory.CreateDirectory(folder)
        End Sub

        ''' <summary>
        ''' 파일 하나, 또는 "폴더\*.*" 같은 패턴에 맞는 파일들을 지운다. 지울 것이 없으면 아무 일도 하지 않는다.
        ''' </summary>
        Public Sub DeleteFile(ByVal filePattern As String)
            Dim folder As String = Path.GetDirectoryName(filePattern)
            If Not Directory.Exists(folder) Then Return
            For Each found As String In Directory.GetFiles(folder, Path.GetFileName(filePattern))
                File.Delete(found)
            Next
        End Sub

        ''' <summary>
        ''' 프로그램을 실행하고 그 프로그램이 처음 쓴 한 줄을 돌려준다.
        ''' </summary>
        Public Function ExecuteStandardOutputReadLine(ByVal exePath As String, ByVal arguments As String) As String
            Dim info As New ProcessStartInfo(exePath, arguments)
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            info.CreateNoWindow = True
            Using proc As Process = Process.Start(info)
                Dim firstLine As String = proc.StandardOutput.ReadLine()
                proc.StandardOutput.ReadToEnd()
                proc.WaitForExit()
                Return firstLine
            End Using
        End Function
    End Class
End Namespace
