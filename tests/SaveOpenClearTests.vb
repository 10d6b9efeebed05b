''' <summary>Jobs 7, 8 and 9: save the form, open a saved form, clear the form.</summary>
Public Class SaveOpenClearTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own empty folder.
    ''' SaveDialogCancelWritesNothing relies on that emptiness.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "fenvelix-" & Guid.NewGuid().ToString("N"))).FullName

    Private Shared Sub Fill(ByVal form As ucRemittance)
        ' The send method comes first, since choosing one clears the fields set after it.
        form.optSend1.Checked = True
        form.cboCur.SelectedValue = "USD"
        form.curExAmount.Text = "1,500.00"
        form.txtBeneName1.Text = "JOHN SMITH"
        form.txtAppl.Text = "홍길동"
        form.txtPayReason.Text = "해상화물운임"
        form.dpkApplDate.Value = New Date(2026, 12, 1)
        form.optFee2.Checked = True
        form.optCharge2.Checked = True
        form.chkApp02.Checked = True
    End Sub

    <Fact>
    Public Sub SavedFormOpensWithEveryValue()
        Dim file As String = Path.Combine(folder, "remittance.sav")
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            Fill(form)
            ' The path is typed into the save dialog as the file name and confirmed.
            Answering(Sub() Toolbar(form, "저장"), file)
            Assert.True(IO.File.Exists(file))
            ' The status bar shows the saved path without its extension.
            Assert.Equal(folder & "\remittance", Window(form).tsslBottom.Text)
            form.txtBeneName1.Text = "JANE SMITH"
            ' A second save after a change asks nothing and rewrites the same file, which is why
            ' the opened form shows the new name.
            Assert.Empty(Answering(Sub() Toolbar(form, "저장")))

            ' Opening creates a new MDI child, so Remittance(main) now returns a different form
            ' from the one that saved.
            Answering(Sub() Toolbar(form, "열기"), file)
            Dim opened As ucRemittance = Remittance(main)
            Assert.NotSame(form, opened)
            Assert.True(opened.optSend1.Checked AndAlso opened.optFee2.Checked AndAlso opened.optCharge2.Checked AndAlso opened.chkApp02.Checked)
            Assert.False(opened.chkApp01.Checked Or opened.optFee1.Checked)
            Assert.Equal("USD", opened.cboCur.SelectedValue)
            Assert.Equal("1,500.00", opened.curExAmount.Text)
            ' Only the foreign amount was entered, and it must not fill the won amount on reload.
            Assert.Equal("", opened.curWonAmount.Text)
            Assert.Equal("JANE SMITH", opened.txtBeneName1.Text)
            Assert.Equal("홍길동", opened.txtAppl.Text)
            Assert.Equal("해상화물운임", opened.txtPayReason.Text)
            Assert.Equal(New Date(2026, 12, 1), opened.dpkApplDate.Value.Date)
            Assert.Equal(file, opened.DataFilePath)
        End Using
    End Sub

    <Fact>
    Public Sub SaveGoesToTheStartPathWithoutAsking()
        Dim file As String = Path.Combine(folder, "given.sav")
        ' A start path makes save write straight to that file with no dialog.
        Using main As frmMDIMain = StartProgram(file)
            Dim form As ucRemittance = Remittance(main)
            Fill(form)
            Assert.Empty(Answering(Sub() Toolbar(form, "저장")))
            Assert.Contains("JOHN SMITH", IO.File.ReadAllText(file))
        End Using

        Dim missingFolder As String = Path.Combine(folder, "nodir")
        ' The start path lies in a folder that does not exist. The save must fail without creating
        ' the folder, and the status bar, path and field values must stay as they were.
        Using main As frmMDIMain = StartProgram(Path.Combine(missingFolder, "x.sav"))
            Dim form As ucRemittance = Remittance(main)
            Fill(form)
            ' Starts as True so the later assertion proves OnSave returned False.
            Dim saved As Boolean = True
            Assert.Contains("파일을 저장할 수 없습니다.", Answering(Sub() saved = form.OnSave(), "OK").Single())
            Assert.False(saved)
            Assert.False(Directory.Exists(missingFolder))
            Assert.Equal("해외송금신청서", Window(form).tsslBottom.Text)
            Assert.Equal(Path.Combine(missingFolder, "x.sav"), form.DataFilePath)
            Assert.Equal("JOHN SMITH", form.txtBeneName1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveDialogCancelWritesNothing()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            Answering(Sub() Toolbar(form, "저장"), "Cancel")
            Assert.Equal("해외송금신청서", Window(form).tsslBottom.Text)
            ' Cancel must leave the test's folder empty.
            Assert.Empty(Directory.GetFiles(folder))
        End Using
    End Sub

    <Fact>
    Public Sub FileTitleLosesWhatAFileNameCannotHold()
        ' The characters \ / : * ? " < > | are dropped and the space is kept, so "a\b/:*?""<>|
        ' c.sav" becomes "ab c.sav".
        Assert.Equal("ab c.sav", New GlobalFunction().FilteringSaveFileTitleName("a\b/:*?""<>| c.sav"))
    End Sub

    <Fact>
    Public Sub AnotherFormsFileOrAMissingFileIsNotOpened()
        Dim other As String = Path.Combine(folder, "other.sav")
        ' A valid data file saved under another form name must be refused with the same message as
        ' a file that is not XML at all.
        CXmlLoadProcessor01.SaveXMLDataFile(other, "ucOtherForm", "1905071", New List(Of PairCollection(Of String, String)), Nothing)
        Dim notXml As String = Path.Combine(folder, "notxml.sav")
        IO.File.WriteAllText(notXml, "not a form")
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            For Each file As String In {other, notXml}
                Assert.Contains("이 양식의 문서가 아닙니다.", Answering(Sub() Toolbar(form, "열기"), file, "OK").Single())
                ' Lets any queued window change run before checking that the original form is
                ' still the open one.
                Application.DoEvents()
                Assert.Same(form, Remittance(main))
            Next
            ' Set to an object first, so the Null assertion proves LoadXMLData returned Nothing
            ' for a missing file.
            Dim loaded As CXml_META_VALUE = New CXml_META_VALUE
            Answering(Sub() loaded = form.LoadXMLData(Path.Combine(folder, "none.sav")), "OK")
            Assert.Null(loaded)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAsksThenResetsTheForm()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            Fill(form)
            ' The English sender name is changed so the test can check that clearing restores the
            ' profile's value.
            form.txtSendEName.Text = "SOMEONE ELSE"
            Answering(Sub() Toolbar(form, "초기화"), "No")
            Assert.Equal("JOHN SMITH", form.txtBeneName1.Text)

            Answering(Sub() Toolbar(form, "초기화"), "Yes")
            Assert.Equal("", form.txtBeneName1.Text)
            Assert.Equal("", form.txtPayReason.Text)
            Assert.Equal("HONG GILDONG", form.txtSendEName.Text)
            Assert.True(form.optFee1.Checked)
            Assert.False(form.optSend1.Checked Or form.chkApp02.Checked)
            Assert.Equal(0, form.cboCur.SelectedIndex)
            Assert.False(form.txtBeneName1.Enabled Or form.curExAmount.Enabled)
            ' After clearing, the data path falls back to the window's title plus ".sav".
            Assert.Equal("해외송금신청서.sav", form.DataFilePath)
        End Using

        ' Hosted in a plain Form rather than the program's window, clearing still works, but the
        ' path becomes "ucRemittance.sav" instead.
        Dim hosted As New ucRemittance
        Using host As New Form
            host.Controls.Add(hosted)
            host.Show()
            Dim cleared As Boolean = False
            Answering(Sub() cleared = hosted.OnClear(), "Yes")
            Assert.True(cleared)
            Assert.Equal("ucRemittance.sav", hosted.DataFilePath)
        End Using
    End Sub
End Class
