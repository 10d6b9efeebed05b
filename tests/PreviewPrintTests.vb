Imports System.Xml

''' <summary>Jobs 10-13: preview and print the filled form, preview and print the terms.</summary>
Public Class PreviewPrintTests
    ''' <summary>
    ''' The program's base folder, under which the tests find APP32 and the TEMP, INPUT and OUTPUT
    ''' work folders.
    ''' </summary>
    Private Shared ReadOnly programFolder As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' The print log is appended to across tests. Each line is one print job split by tabs: field 1
    ''' is the printed file's path, and fields 3 and 4 are compared by the print tests.
    ''' </summary>
    Private Shared ReadOnly printLog As String = Path.Combine(programFolder, "APP32", "VisImagePrint.log")

    ''' <summary>
    ''' Fills just enough for preview to run without a message box.
    ''' ErrorsOnTheFormAskBeforeAnythingIsWritten shows that an unfilled form asks first.
    ''' </summary>
    Private Shared Sub FillValid(ByVal form As ucRemittance)
        ' The send method is set first because picking one clears fields such as the beneficiary
        ' name. Set afterwards, it would wipe the values below.
        form.optSend3.Checked = True
        ' The currency is chosen before the amount because a currency is what unlocks the amount
        ' fields.
        form.cboCur.SelectedValue = "USD"
        form.curExAmount.Text = "1,500.00"
        form.txtAppl.Text = "홍길동"
        form.txtBeneName1.Text = "JOHN SMITH"
        form.txtPayReason.Text = "해상화물운임"
    End Sub

    ''' <summary>
    ''' A missing log counts as no lines, so a test can take 0 as its starting count before anything
    ''' has been printed.
    ''' </summary>
    Private Shared Function PrintedLines() As String()
        Return If(File.Exists(printLog), File.ReadAllLines(printLog), New String() {})
    End Function

    ''' <summary>
    ''' Takes the most recently opened window whose title ends with the preview caption. Last throws
    ''' if there is none, which fails the test. The window is disposed so a later call cannot pick
    ''' up a stale one.
    ''' </summary>
    Private Shared Function PreviewPages() As List(Of Size)
        Dim preview As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Text.EndsWith("미리보기"))
        Dim pages As List(Of Size) = FindAll(Of PictureBox)(preview).Select(Function(page) page.Image.Size).ToList()
        preview.Dispose()
        Return pages
    End Function

    ''' <summary>
    ''' Lists every file still inside TEMP, INPUT or OUTPUT. A folder that does not exist adds
    ''' nothing, so an empty result means the work files were removed or never made.
    ''' </summary>
    Private Shared Function ProgramFilesLeft() As IEnumerable(Of String)
        Return {"TEMP", "INPUT", "OUTPUT"}.Where(Function(name) Directory.Exists(Path.Combine(programFolder, name))).SelectMany(Function(name) Directory.GetFiles(Path.Combine(programFolder, name)))
    End Function

    ''' <summary>The print data of the form as PrintReview writes it: the form's values and DoPrintAddDataForPrint01's.</summary>
    Private Shared Function PrintData(ByVal form As ucRemittance) As Dictionary(Of String, String)
        ' A unique file under the system temp folder, deleted once loaded, so nothing is left in
        ' the program's own folders.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
        CXmlLoadProcessor01.SaveXMLDataFile(file, form._FormName, form._Version, form.MakeXMLSaveData().MetaValues,
                                            New List(Of IUIFormStandard.MyDataAddFileSaveCallBack) From {AddressOf form.DoPrintAddDataForPrint01})
        Dim doc As New XmlDocument
        doc.Load(file)
        IO.File.Delete(file)
        ' Maps each META element's ID to its VALUE. ToDictionary throws on a repeated ID, which
        ' would fail the calling test.
        Return doc.DocumentElement.SelectNodes("META").Cast(Of XmlElement)().ToDictionary(Function(meta) meta.GetAttribute("ID"), Function(meta) meta.GetAttribute("VALUE"))
    End Function

    <Fact>
    Public Sub PreviewShowsThePageOfTheFilledForm()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            FillValid(form)
            ' With no answers given, an empty list means the preview raised no message box at all.
            Assert.Empty(Answering(Sub() Toolbar(form, "미리보기")))
            Dim pages As List(Of Size) = PreviewPages()
            Assert.NotEmpty(pages)
            Assert.All(pages, Sub(page) Assert.Equal(New Size(827, 1169), page))
            ' Preview must remove its working files before it returns.
            Assert.Empty(ProgramFilesLeft())

            Dim data As Dictionary(Of String, String) = PrintData(form)
            Assert.Equal("JOHN SMITH", data("M18"))
            Assert.Equal("해상화물운임", data("M37"))
            Assert.Equal("3", data("M48"))
            Assert.Equal("3", data("M3"))
            Assert.Equal("1", data("M49"))
            Assert.Equal("2", data("M50"))
            ' The currency code and amount text are joined, so "USD" and "1,500.00" give
            ' "USD1,500.00". With KRW this field stays empty (see the last test).
            Assert.Equal("USD1,500.00", data("M6_1"))
            Assert.Equal("N", data("M5"))
            ' The key must exist even when it is empty; otherwise indexing throws
            ' KeyNotFoundException.
            Assert.Equal("", data("M9"))
            Assert.Equal("2019.05.07.1", data("DOCINFO"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintSendsEachPageToThePrinter()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            FillValid(form)
            ' Only lines added after this count belong to this print, because the log keeps
            ' earlier tests' jobs.
            Dim before As Integer = PrintedLines().Length
            Toolbar(form, "인쇄")
            Dim jobs As String()() = PrintedLines().Skip(before).Select(Function(line) line.Split(ControlChars.Tab)).ToArray()
            Assert.NotEmpty(jobs)
            Assert.All(jobs, Sub(job) Assert.Equal({Path.Combine(programFolder, "OUTPUT"), "해외송금신청서", "1"}, {Path.GetDirectoryName(job(1)), job(3), job(4)}))
            Assert.Empty(ProgramFilesLeft())
        End Using
    End Sub

    <Fact>
    Public Sub TermsPreviewShowsTheTemplatePages()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' The terms preview needs no filled fields; the button must be usable again
            ' afterwards.
            form.btnWrite2.PerformClick()
            Assert.Equal(2, PreviewPages().Count)
            Assert.True(form.btnWrite2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TermsPrintAsksFirst()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            Dim before As Integer = PrintedLines().Length
            ' Single requires exactly one question. Answering No must add no line to the log.
            Assert.Equal("출력하시겠습니까?", Answering(Sub() form.btnPrint.PerformClick(), "No").Single())
            Assert.Equal(before, PrintedLines().Length)
            Answering(Sub() form.btnPrint.PerformClick(), "Yes")
            Dim jobs As String()() = PrintedLines().Skip(before).Select(Function(line) line.Split(ControlChars.Tab)).ToArray()
            ' Backslashes become slashes before taking the file name, because Path.GetFileName on
            ' a non-Windows system splits only on "/".
            Assert.Equal({"Remittance_Terms_1.png", "Remittance_Terms_2.png"}, jobs.Select(Function(job) Path.GetFileName(job(1).Replace("\", "/"))))
        End Using
    End Sub

    <Fact>
    Public Sub RendererFailureIsShownAndCleanedUp()
        ' The renderer is swapped for a shell script that echoes one pipe-separated line. The
        ' message it carries must reach the user in a message box.
        Dim renderer As String = Path.Combine(programFolder, "APP32", "VisPageCreateImage.exe")
        ' The real renderer is moved aside and put back in Finally, so later tests get it back
        ' even when an assertion here fails.
        File.Move(renderer, renderer & ".real")
        Try
            File.WriteAllText(renderer, "#!/bin/sh" & vbLf & "echo '0|0|페이지를 만들 수 없습니다.'" & vbLf)
            ' WaitForExit makes sure the script is executable before the program tries to run it.
            Process.Start("chmod", "+x """ & renderer & """").WaitForExit()
            Using main As frmMDIMain = StartProgram()
                Dim form As ucRemittance = Remittance(main)
                FillValid(form)
                Assert.Contains("페이지를 만들 수 없습니다.", Answering(Sub() Toolbar(form, "미리보기"), "OK").Single())
                ' Even a failed render must leave no work files behind.
                Assert.Empty(ProgramFilesLeft())
            End Using
        Finally
            ' The script is deleted first because File.Move fails when its destination already
            ' exists.
            File.Delete(renderer)
            File.Move(renderer & ".real", renderer)
        End Try
    End Sub

    <Fact>
    Public Sub ErrorsOnTheFormAskBeforeAnythingIsWritten()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' The TEMP folder's last write time changes when entries are added or removed, so an
            ' unchanged time (or a still-missing folder, shown as MinValue) means nothing was
            ' written there.
            Dim tempBefore As Date = If(Directory.Exists(Path.Combine(programFolder, "TEMP")), Directory.GetLastWriteTime(Path.Combine(programFolder, "TEMP")), Date.MinValue)
            Assert.Contains("무시하고 계속 하시겠습니까?", Answering(Sub() Toolbar(form, "미리보기"), "No").Single())
            ' Answering No stops before any preview window is opened.
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text.EndsWith("미리보기"))
            Assert.Equal(tempBefore, If(Directory.Exists(Path.Combine(programFolder, "TEMP")), Directory.GetLastWriteTime(Path.Combine(programFolder, "TEMP")), Date.MinValue))
        End Using
    End Sub

    <Fact>
    Public Sub PrintDataCutsALongReasonAndLeavesWonWithoutCurrency()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' A 43-character reason comes out as its first 42 characters followed by "..".
            form.txtPayReason.Text = New String("가"c, 43)
            form.cboCur.SelectedValue = "KRW"
            ' The won amount is entered after choosing KRW because choosing KRW clears that field.
            form.curWonAmount.Text = "100,000"
            Dim data As Dictionary(Of String, String) = PrintData(form)
            Assert.Equal(New String("가"c, 42) & "..", data("M37"))
            Assert.Equal("", data("M6_1"))
            Assert.Equal("4", data("M3"))
        End Using
    End Sub
End Class
