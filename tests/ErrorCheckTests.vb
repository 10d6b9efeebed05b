''' <summary>Job 6: the error check and its footer.</summary>
Public Class ErrorCheckTests
    ''' <summary>
    ''' Takes each footer line from its second character up to the first "]", so "[M6] ..." gives
    ''' "M6"; a line without "]" makes the length negative and Substring throws.
    ''' </summary>
    Private Shared Function Listed(ByVal form As ucRemittance) As String()
        Return Window(form).ucFooter.lstError.Items.Cast(Of String)().Select(Function(item) item.Substring(1, item.IndexOf("]") - 1)).ToArray()
    End Function

    <Fact>
    Public Sub EmptyFormListsItsErrorsInTheFooter()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            form.txtSendEName.Text = ""
            Toolbar(form, "오류검증")
            Assert.True(Window(form).ucFooter.Visible)
            ' The codes and their order must match exactly, because Assert.Equal compares the
            ' arrays element by element.
            Assert.Equal({"M6", "M44", "M10", "M18"}, Listed(form))
            Assert.False(form.OnErrorCheck())
        End Using

        ' A second form, placed on a plain host Form instead of opened through the main window,
        ' must also fail the check.
        Dim hosted As New ucRemittance
        Using host As New Form
            host.Controls.Add(hosted)
            host.Show()
            Assert.False(hosted.OnErrorCheck())
        End Using
    End Sub

    <Fact>
    Public Sub BankFieldsAreRequiredForTelegraphicTransfersOnly()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            form.optSend2.Checked = True
            form.OnErrorCheck()
            ' With optSend2 the bank codes M24, M30 and M27 are added after M18.
            Assert.Equal({"M6", "M44", "M18", "M24", "M30", "M27"}, Listed(form))

            ' Filling the second bank address line removes only M27.
            form.txtBeneBankAddr2.Text = "NEW YORK"
            form.OnErrorCheck()
            Assert.Equal({"M6", "M44", "M18", "M24", "M30"}, Listed(form))

            ' With optSend3 none of the three bank codes remain.
            form.optSend3.Checked = True
            form.OnErrorCheck()
            Assert.Equal({"M6", "M44", "M18"}, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub LongKoreanApplicantFailsTheLengthRule()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            ' This value is 18 characters long and brings in M44, which is listed ahead of M6
            ' here, unlike on the empty form.
            form.txtAppl.Text = "가나다라마바사아자차카타파하가나다라"
            form.OnErrorCheck()
            Assert.Equal({"M44", "M6", "M18"}, Listed(form))
            ' At 17 characters the rule passes.
            form.txtAppl.Text = "가나다라마바사아자차카타파하가나다"
            form.OnErrorCheck()
            Assert.Equal({"M6", "M18"}, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub FilledFormPassesAndHidesTheFooter()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            form.optSend1.Checked = True
            form.OnErrorCheck()
            ' Selects the M18 row by its position; if M18 were missing, IndexOf would give -1 and
            ' the list would have no selection.
            Window(form).ucFooter.lstError.SelectedIndex = Listed(form).ToList().IndexOf("M18")
            ' Clicking the M18 row should move focus to txtBeneName1.
            Raise(Window(form).ucFooter.lstError, "OnClick", EventArgs.Empty)
            Assert.True(form.txtBeneName1.Focused)

            form.cboCur.SelectedValue = "USD"
            form.curExAmount.Text = "100"
            form.txtAppl.Text = "홍길동"
            form.txtBeneName1.Text = "JOHN SMITH"
            form.txtBeneAcNo.Text = "123-456"
            form.txtBeneBankName.Text = "BANK OF NEW YORK"
            form.txtBeneBankAddr1.Text = "NEW YORK"
            ' Once these fields are filled, the check returns True and hides the footer.
            Assert.True(form.OnErrorCheck())
            Assert.False(Window(form).ucFooter.Visible)
        End Using
    End Sub
End Class
