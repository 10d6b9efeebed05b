' Stand-in for the maker's page renderer VisPageCreateImage.exe (not to be had): draws a print XML file's META lines into PNG pages in <program>/OUTPUT.
Module Program

    Sub Main(args As String())
        Dim xmlPath As String = If(args.Length > 0, args(0), "")
        If Path.DirectorySeparatorChar = "/"c Then xmlPath = xmlPath.Replace("\", "/")

        Dim doc As XDocument
        Try
            doc = XDocument.Load(xmlPath)
        Catch ex As Exception
            Console.WriteLine("0|0|" & ex.Message.Replace(vbCr, " ").Replace(vbLf, " "))
            Return
        End Try

        Dim exeDir As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        Dim outDir As String = Path.Combine(Path.GetDirectoryName(exeDir), "OUTPUT")
        Directory.CreateDirectory(outDir)

        Dim heading As String = "FORM " & doc.Root.@FORM & "   VERSION " & doc.Root.@VERSION
        Dim lines As New List(Of String)
        For Each m In doc.Root.Elements("META")
            lines.Add(m.@ID & " = " & m.@VALUE)
        Next

        Dim family As FontFamily
        Try
            family = New FontFamily("NanumGothic")
        Catch ex As Exception
            family = FontFamily.GenericSansSerif
        End Try

        Const W As Integer = 827, H As Integer = 1169, LineHeight As Integer = 22
        Dim files As New List(Of String)
        Dim i As Integer = 0
        Dim page As Integer = 0
        Using headFont As New Font(family, 20, FontStyle.Bold, GraphicsUnit.Pixel), bodyFont As New Font(family, 14, FontStyle.Regular, GraphicsUnit.Pixel)
            Do
                page += 1
                Using bmp As New Bitmap(W, H)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        g.DrawString(heading, headFont, Brushes.Black, 50, 40)
                        Dim y As Integer = 100
                        While i < lines.Count AndAlso y + LineHeight <= H - 50
                            g.DrawString(lines(i), bodyFont, Brushes.Black, 50, y)
                            y += LineHeight
                            i += 1
                        End While
                    End Using
                    Dim pngPath As String = Path.Combine(outDir, Path.GetFileNameWithoutExtension(xmlPath) & "_" & page & ".png")
                    bmp.Save(pngPath, ImageFormat.Png)
                    files.Add(pngPath)
                End Using
            Loop While i < lines.Count
        End Using

        Console.WriteLine("1|" & String.Join("^", files))
    End Sub

End Module
