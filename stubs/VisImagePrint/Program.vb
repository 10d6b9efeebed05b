' Stand-in for the maker's image printer VisImagePrint.exe (not to be had; there is no printer here): logs each print request to VisImagePrint.log beside the exe.
Module Program

    Sub Main(args As String())
        If args.Length < 4 Then
            Console.WriteLine("0|usage: VisImagePrint.exe ""<image path>"" ""<printer name>"" ""<title>"" ""<copies>""")
            Return
        End If
        Dim logPath As String = Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), "VisImagePrint.log")
        Dim stamp As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        File.AppendAllText(logPath, String.Join(vbTab, {stamp, args(0), args(1), args(2), args(3)}) & Environment.NewLine)
        Console.WriteLine("1|" & args(0))
    End Sub

End Module
