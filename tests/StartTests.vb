''' <summary>Jobs 1-5, 14 and 15: the new remittance form, its fields, the payment-reason lookup, closing and keys.</summary>
Public Class StartTests
    <Fact>
    Public Sub NewRemittanceFormIsReady()
        ' A new form takes sender data from the profile loaded by StartProgram. Beneficiary and
        ' amount fields stay locked until a send method and a currency are chosen.
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            Assert.Equal("HONG GILDONG", form.txtSendEName.Text)
            Assert.Equal("123 SEJONG-DAERO JUNG-GU SEOUL KOREA", form.txtSendAddr.Text)
            ' Item 0 is not a currency, since selecting index 0 locks the amounts (see
            ' CurrencyRulesForPlaceholderWonAndUnlistedDecimals), so USD comes first at index 1.
            Assert.Equal("USD", CType(form.cboCur.Items(1), CComboItem).VALUE)
            Assert.Equal(7, form.cboCur.Items.Count)
            Assert.True(form.XmlLoadProcesser._LoadedXMLFormVersionsData.Versions.Contains("1905071"))
            Assert.True(form.optFee1.Checked)
            Assert.False(form.txtBeneName1.Enabled)
            Assert.False(form.curExAmount.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub MissingMetaControlFileOrVersionIsReported()
        ' The form is built without a main window, and its template file path points at a file
        ' that does not exist.
        Dim form As New ucRemittance
        form.XmlLoadProcesser._FilePathXmlVersionedForm = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XML", "NoSuchFile.xml")
        Using window As New frmUserInterfaceForm(form)
            Assert.Contains("MetaControl.xml 파일이 존재하지 않습니다.", Answering(Sub() window.Show(), "OK").Single())
            ' A missing template file is only reported; the window stays open.
            Assert.True(window.Visible)
        End Using

        ' A version that is not among the loaded templates closes the window after OK and writes
        ' the version to the program's log.
        form = New ucRemittance With {._Version = "9901011"}
        Dim closing As New frmUserInterfaceForm(form)
        Assert.Contains("해당 버전의 템플릿이 존재하지 않습니다.", Answering(Sub() closing.Show(), "OK").Single())
        ' Lets the queued close run before checking visibility.
        Application.DoEvents()
        Assert.False(closing.Visible)
        Assert.Contains("Version 9901011", File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FENVELIX.log")).Last())
        closing.Dispose()
    End Sub

    <Fact>
    Public Sub OverseasTelegraphicTransferOpensEveryField()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' This send method unlocks the beneficiary fields and the search button, and fills the
            ' Korean sender name. The amount stays locked while no currency is chosen.
            form.optSend1.Checked = True
            Assert.True(form.txtBeneName1.Enabled AndAlso form.txtBeneAcNo.Enabled AndAlso form.cmdSearch.Enabled)
            Assert.Equal("홍길동", form.txtSendHName.Text)
            Assert.False(form.curExAmount.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EachOtherSendMethodClearsAndOpensItsFields()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            form.txtBeneName1.Text = "JOHN"
            ' Switching the method clears the Korean sender name and the beneficiary name but
            ' keeps the English name.
            form.optSend2.Checked = True
            Assert.Equal("", form.txtSendHName.Text)
            Assert.Equal("", form.txtBeneName1.Text)
            Assert.Equal("HONG GILDONG", form.txtSendEName.Text)
            Assert.False(form.cmdSearch.Enabled)
            Assert.True(form.txtBeneAcNo.Enabled)

            form.optSend5.Checked = True
            Assert.True(form.cmdSearch.Enabled AndAlso form.txtPayReason.Enabled AndAlso form.txtBeneSwiftBic.Enabled)
            Assert.Equal("HONG GILDONG", form.txtSendEName.Text)

            form.optSend6.Checked = True
            ' This method also clears the English name; switching back to optSend3 restores it
            ' from the profile.
            Assert.Equal("", form.txtSendEName.Text)
            Assert.True(form.txtBeneBankName.Enabled)

            form.optSend3.Checked = True
            Assert.Equal("HONG GILDONG", form.txtSendEName.Text)
            Assert.True(form.txtBeneName1.Enabled)
            Assert.False(form.txtBeneAcNo.Enabled Or form.txtBeneEmail.Enabled Or form.txtBeneBankName.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CurrencyUnlocksTheAmountsAndAWholeAmountCanBeTyped()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' A currency unlocks both amounts. USD gives two decimal places.
            form.cboCur.SelectedValue = "USD"
            Assert.True(form.curExAmount.Enabled AndAlso form.curWonAmount.Enabled)
            Assert.Equal(Color.LightGreen, form.curExAmount.BackColor)
            Assert.Equal(2, form.curExAmount.DecimalLength)
            ' TypeKeys goes to the inner TextBox, where the currency control's KeyPress handler
            ' decides which keys get in.
            TypeKeys(FindAll(Of TextBox)(form.curWonAmount).Single(), "75")
            Assert.Equal("75", form.curWonAmount.Text)
            Dim foreign As TextBox = FindAll(Of TextBox)(form.curExAmount).Single()
            ' Both "a" and "." are refused, so "15a0.0" becomes "1500": only whole amounts can be
            ' typed. Typing a foreign amount also empties the won amount.
            TypeKeys(foreign, "15a0.0")
            Assert.Equal("1500", foreign.Text)
            Assert.Equal("", form.curWonAmount.Text)
            ' Leaving the box formats it with grouping and the currency's two decimals: "1500"
            ' becomes "1,500.00".
            Raise(foreign, "OnLeave", EventArgs.Empty)
            Assert.Equal("1,500.00", form.curExAmount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CurrencyRulesForPlaceholderWonAndUnlistedDecimals()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' CNY gives two decimal places and JPY gives none.
            form.cboCur.SelectedValue = "CNY"
            Assert.Equal(2, form.curExAmount.DecimalLength)
            form.cboCur.SelectedValue = "JPY"
            Assert.Equal(0, form.curExAmount.DecimalLength)
            form.curWonAmount.Text = "1000"
            ' Choosing KRW empties the won amount.
            form.cboCur.SelectedValue = "KRW"
            Assert.Equal("", form.curWonAmount.Text)
            form.curWonAmount.Text = "1000"
            ' Returning to item 0 locks both amounts, greys the won amount and empties it.
            form.cboCur.SelectedIndex = 0
            Assert.False(form.curExAmount.Enabled Or form.curWonAmount.Enabled)
            Assert.Equal(SystemColors.ControlDark, form.curWonAmount.BackColor)
            Assert.Equal("", form.curWonAmount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PastRemittanceNumberGetsItsDashes()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' Sixteen characters are split 4-3-9 with dashes on leaving: "1234ABC123456789"
            ' becomes "1234-ABC-123456789".
            form.txtOldRefNo.Text = "1234ABC123456789"
            Raise(form.txtOldRefNo, "OnLeave", EventArgs.Empty)
            Assert.Equal("1234-ABC-123456789", form.txtOldRefNo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PastRemittanceNumberRules()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' Each case holds the input, the single expected message, and the text left
            ' afterwards. A wrong character keeps the input as typed; a wrong length such as 5
            ' characters empties the box.
            Dim cases As String()() = {New String() {"12A4ABC123456789", "앞 4자리는 숫자만 입력 가능합니다.", "12A4ABC123456789"},
                                       New String() {"1234A1C123456789", "중간 3자리는 영문만 입력 가능합니다.", "1234A1C123456789"},
                                       New String() {"1234ABC12345678X", "앞 9자리는 숫자만 입력 가능합니다.", "1234ABC12345678X"},
                                       New String() {"12345", "과거 거래번호는 16자리로 입력바랍니다.", ""}}
            For Each oneCase In cases
                form.txtOldRefNo.Text = oneCase(0)
                Assert.Equal(oneCase(1), Answering(Sub() Raise(form.txtOldRefNo, "OnLeave", EventArgs.Empty), "OK").Single())
                Assert.Equal(oneCase(2), form.txtOldRefNo.Text)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Clicks search, answers the dialogs in the given order, and returns whatever reason ends up
    ''' in the box.
    ''' </summary>
    Private Shared Function SearchReason(ByVal form As ucRemittance, ByVal ParamArray answers As Object()) As String
        Answering(Sub() Raise(form.cmdSearch, "OnClick", EventArgs.Empty), answers)
        Return form.txtPayReason.Text
    End Function

    <Fact>
    Public Sub PaymentReasonFromTheSubList()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' Picks the second row (index 1) of the sub-list dialog and confirms it.
            Dim pickSecondRow As Action(Of Form) = Sub(dialog)
                                                       Dim list As ListView = CType(dialog, CDlgSubSeach).lvSubSearch
                                                       list.Items(1).Selected = True
                                                       CType(dialog, CDlgSubSeach).OK_Button.PerformClick()
                                                   End Sub
            ' Rows 2 and 23 of the lower list each open the sub-list dialog, whose second row
            ' gives the reason.
            Assert.Equal("해상화물운임", SearchReason(form, New Action(Of Form)(Sub(search) ClickRow(CType(search, frmSearch).lvPayReason2, 2)), pickSecondRow))
            Assert.Equal("외국인 CB,BW 전환주식 회수", SearchReason(form, New Action(Of Form)(Sub(search) ClickRow(CType(search, frmSearch).lvPayReason2, 23)), pickSecondRow))
        End Using
    End Sub

    <Fact>
    Public Sub PaymentReasonUpperListFreeEntryCancelAndEmptyOk()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' Row 1 of the upper list sets the reason directly, with no further dialog.
            Assert.Equal("사전송금방식 수입대금 송금", SearchReason(form, New Action(Of Form)(Sub(search) ClickRow(CType(search, frmSearch).lvPayReason1, 1))))

            Dim closeSearch As Action(Of Form) = Sub(search) search.Close()
            ' Row 3 of the lower list shows a message box. Whichever button is pressed, the
            ' previous reason stays and the search window is closed by hand.
            Assert.Equal("사전송금방식 수입대금 송금", SearchReason(form, New Action(Of Form)(Sub(search) ClickRow(CType(search, frmSearch).lvPayReason2, 3)), "취소", closeSearch))
            Assert.Equal("사전송금방식 수입대금 송금", SearchReason(form, New Action(Of Form)(Sub(search) ClickRow(CType(search, frmSearch).lvPayReason2, 3)), "확인", closeSearch))

            ' Row 27 empties the reason and leaves the box enabled for free entry.
            Assert.Equal("", SearchReason(form, New Action(Of Form)(Sub(search) ClickRow(CType(search, frmSearch).lvPayReason2, 27))))
            Assert.True(form.txtPayReason.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CloseAsksFirst()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' Answering No keeps the window open; answering Yes hides or removes it.
            Assert.Equal("양식을 닫으시겠습니까?", Answering(Sub() Toolbar(form, "닫기"), "No").Single())
            Assert.True(Window(form).Visible)
            Answering(Sub() Toolbar(form, "닫기"), "Yes")
            Assert.True(Window(form) Is Nothing OrElse Not Window(form).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TabFromTheCurrencyGoesToTheAmountOrTheCharge()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' The window is activated so that Focus can move focus within it.
            Window(form).Activate()
            form.cboCur.Focus()
            ' With no currency chosen, Tab out of the currency box goes to optCharge1.
            Raise(form.cboCur, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Tab))
            Raise(form.cboCur, "OnLeave", EventArgs.Empty)
            Assert.True(form.optCharge1.Focused)

            form.cboCur.SelectedValue = "USD"
            ' Once a currency is chosen, leaving goes into the foreign amount control instead.
            Raise(form.cboCur, "OnLeave", EventArgs.Empty)
            Assert.True(form.curExAmount.ContainsFocus)

            form.optFee2.Checked = True
            ' Shift+Tab goes back to the checked fee option, here optFee2.
            Raise(form.cboCur, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Tab Or Keys.Shift))
            Raise(form.cboCur, "OnLeave", EventArgs.Empty)
            Assert.True(form.optFee2.Focused)
        End Using
    End Sub
End Class
