Public Class StartTests
    <Fact>
    Public Sub NewRemittanceFormIsReady()
        Using main As frmMDIMain = StartProgram()
            Dim form As ucRemittance = Remittance(main)
            Assert.Equal("HONG GILDONG", form.txtSendEName.Text)
            Assert.Equal("123 SEJONG-DAERO JUNG-GU SEOUL KOREA", form.txtSendAddr.Text)
            Assert.Equal("USD", CType(form.cboCur.Items(1), CComboItem).VALUE)
            Assert.Equal(7, form.cboCur.Items.Count)
            Assert.True(form.XmlLoadProcesser._LoadedXMLFormVersionsData.Versions.Contains("1905071"))
            Assert.True(form.optFee1.Checked)
            Assert.False(form.txtBeneName1.Enabled)
            Assert.False(form.curExAmount.Enabled)
        End Using
    End Sub
End Class
