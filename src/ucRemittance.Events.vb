' Drives the remittance entry control's reactions to user input. Picking a currency sets the
' foreign amount's decimal places through FindDecimalFomat01 and turns both amount boxes on or
' off. Each sending-type radio button calls chgFrm, which fills the sender fields from GetCustinfo
' and then clears and enables field groups by the chosen option. Keyboard handlers filter amount
' digits, keep the two amount boxes from both holding values, and set a custom tab order out of
' cboCur. In that tab order, cboCur_PreviewKeyDown records the Tab direction in
' is_curCombo_ShiftTAb before cboCur_Leave reads it.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Imports System.Text

Imports FENVELIX.FLIB01
Imports FENVELIX.VisUserInterfaceForm
Imports VisConfigXmlHandler
Imports VisFXDirectoryManager
Imports FX_FND.CDirectoryManager

Partial Public Class ucRemittance
    Inherits System.Windows.Forms.UserControl
    Implements VisUserInterfaceForm.ITopToolBar
    Implements VisUserInterfaceForm.IUIFormStandard

    ''' <summary>
    ''' Both amount boxes are emptied before the decimal length changes, so an amount typed under
    ''' the old currency is not kept with the new precision. The length comes from the currency's
    ''' "DECIMAL" entry. A currency with no entry, or no selection, falls back to 2 places.
    ''' </summary>
    Private Sub cboCur_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCur.SelectedIndexChanged
        curExAmount.SetCurrencyData = ""
        curWonAmount.SetCurrencyData = ""
        ' FindDecimalFomat01 signals "not found" with a default KeyValuePair, whose Key is
        ' Nothing, so that is what the next line tests.
        Dim kvp As KeyValuePair(Of String, PairCollection(Of String, String)) = FindDecimalFomat01(cboCur, listCurrency1, listCurrency)
        If Not IsNothing(kvp.Key) Then
            ' Only the first value stored under "DECIMAL" is used, and CInt converts it, so it
            ' must be a whole-number string such as "0" or "3".
            curExAmount.DecimalLength = CInt(kvp.Value.FindByKey("DECIMAL")(0).Value)
        Else
            curExAmount.DecimalLength = 2
        End If

        ' When the combo is bound to CComboItem objects, SelectedValue is not a String, so the
        ' handler stops here. The decimal length is already set, but the amount boxes keep
        ' whatever enabled state they had.
        If Not TypeOf CType(sender, ComboBox).SelectedValue Is String Then Return
        ' A trimmed code longer than two characters counts as a real currency. For example, "USD"
        ' (length 3) enables both boxes, while an empty or short placeholder value disables and
        ' greys them.
        If CType(CType(sender, ComboBox).SelectedValue, String).Trim.Length > 2 Then
            curExAmount.Enabled = True
            curWonAmount.Enabled = True
            curWonAmount.BackColor = Color.LightGreen
            curExAmount.BackColor = Color.LightGreen
            If CType(CType(sender, ComboBox).SelectedValue, String) = "KRW" Then
                curExAmount.SetCurrencyData = ""
            Else
                curWonAmount.SetCurrencyData = ""
            End If
        Else
            curExAmount.Enabled = False
            curWonAmount.Enabled = False
            curExAmount.BackColor = SystemColors.ControlDark
            curWonAmount.BackColor = SystemColors.ControlDark
        End If

    End Sub
    '--------------------------------------------------------------
    Function FindDecimalFomat01(currencyCombo As ComboBox, comboCurrencies As VisUserInterfaceForm.PairCollection(Of String, VisUserInterfaceForm.PairCollection(Of String, String)),
                                currencyDecimals As PairCollection(Of String, PairCollection(Of String, String))) _
                                                As KeyValuePair(Of String, PairCollection(Of String, String))
        ' Resolves the currency in two steps. First it takes the key at the combo's SelectedIndex
        ' in comboCurrencies, then it looks that key up in currencyDecimals. No selection and no
        ' match both return a default pair whose Key is Nothing.
        Dim curCode As String = ""
        If TypeOf currencyCombo.SelectedValue Is VisUserInterfaceForm.CComboItem Then
            If CType(currencyCombo.SelectedValue, VisUserInterfaceForm.CComboItem).TEXT <> "" Then
                ' comboCurrencies is indexed by the combo's SelectedIndex, so it must list currencies
                ' in the same order as the combo items.
                curCode = comboCurrencies.Item(currencyCombo.SelectedIndex).Key
            End If
        ElseIf TypeOf currencyCombo.SelectedValue Is String Then
            ' An empty string selection leaves curCode empty, which leads to the default pair
            ' below.
            If CType(currencyCombo.SelectedValue, String) <> "" Then
                curCode = comboCurrencies.Item(currencyCombo.SelectedIndex).Key
            End If
        End If
        ' The caller cannot tell "nothing selected" from "currency without decimal data", since
        ' both give the same empty result.
        If curCode = "" Then
            Return New KeyValuePair(Of String, PairCollection(Of String, String))()
        End If
        ' FindByKey can return several entries, and only the first is used. For example, if "USD"
        ' appears twice, the second entry's decimal setting is ignored.
        If currencyDecimals.FindByKey(curCode).Count > 0 Then
            Return currencyDecimals.FindByKey(curCode)(0)
        Else
            Return New KeyValuePair(Of String, PairCollection(Of String, String))()
        End If
    End Function
    '--------------------------------------------------------------
    Private Sub cmdSearch_Click(sender As Object, e As EventArgs) Handles cmdSearch.Click
        ' ShowDialog is modal, so this handler waits until the search dialog closes. The dialog
        ' receives this control as its constructor argument.
        Dim f As New frmSearch(Me)
        f.ShowDialog()
    End Sub
    '--------------------------------------------------------------
    Sub chgFrm()
        ' Runs whenever a sending-type option becomes checked. The customer data from GetCustinfo
        ' is copied into the sender fields first, whatever option is chosen. The later branches
        ' for options other than optSend1 then blank most of these fields again.
        Dim cust As CustInfo = GetCustinfo()
        If Not IsNothing(cust) Then
            txtSendEName.Text = cust.ENGNAME.Trim
            txtSendIDNo.Text = cust.IDNUMBER.Trim
            txtSendHName.Text = cust.KORNAME.Trim
            txtSendTelNo.Text = cust.TEL.Trim
            txtSendEmail.Text = cust.MAIL
            ' The four English address lines are joined with single spaces and trimmed only at the
            ' ends. Empty middle lines therefore leave double spaces, so "A", "", "B", "" becomes
            ' "A  B".
            txtSendAddr.Text = (cust.ENGADDRESS1 & " " & cust.ENGADDRESS2 & " " &
                                cust.ENGADDRESS3 & " " & cust.ENGADDRESS4).Trim
            ' The agent ID number is prefilled with the customer's ID number. No branch below
            ' clears it.
            txtAgentPid.Text = cust.IDNUMBER.Trim
        End If
        cust = Nothing
        dpkApplDate.Value = Today

        ' optSend1 keeps the customer data. After EnableControls(Me, True), the amount boxes are
        ' switched off again while cboCur is on its first entry (index 0).
        If optSend1.Checked = True Then
            EnableControls(Me, True)
            If cboCur.SelectedIndex = 0 Then
                curExAmount.Enabled = False : curWonAmount.Enabled = False
            End If
            cmdSearch.Enabled = True
            dpkApplDate.Enabled = True
            txtReimSwiftBic.Enabled = True
            txtReimBankName.Enabled = True
        ElseIf optSend2.Checked = True Then
            curExAmount.Text = ""
            curWonAmount.Text = ""
            txtSendHName.Text = ""
            txtSendIDNo.Text = ""
            txtSendTelNo.Text = ""
            txtSendMPhone.Text = ""
            txtSendEmail.Text = ""
            txtSendAcount.Text = ""
            txtSendAddr.Text = ""

            txtSendEName.Enabled = True
            txtSendHName.Enabled = True
            txtSendIDNo.Enabled = True
            txtSendTelNo.Enabled = True
            txtSendMPhone.Enabled = True
            txtSendEmail.Enabled = True
            txtSendAcount.Enabled = True
            txtSendAddr.Enabled = True
            txtBeneName1.Text = ""
            txtBeneEmail.Text = ""
            txtBeneAddr.Text = ""
            txtBeneAddr1.Text = ""
            txtCityName2.Text = ""
            txtCountryName2.Text = ""
            txtBeneAcNo.Text = ""
            txtBeneSwiftBic.Text = ""
            txtBeneBankName.Text = ""
            txtBeneBankAddr.Text = ""
            txtBeneBankAddr1.Text = ""
            txtBeneBankAddr2.Text = ""
            txtCityName.Text = ""
            txtCountryName.Text = ""
            txtBeneName1.Enabled = True
            txtBeneEmail.Enabled = True
            txtBeneAddr.Enabled = True
            txtBeneAddr1.Enabled = True
            txtCityName2.Enabled = True
            txtCountryName2.Enabled = True
            txtBeneAcNo.Enabled = True
            txtBeneBankName.Enabled = True
            txtBeneBankAddr.Enabled = True
            txtBeneBankAddr1.Enabled = True
            txtBeneBankAddr2.Enabled = True
            txtCityName.Enabled = True
            txtCountryName.Enabled = True
            txtBeneSwiftBic.Enabled = True
            txtReimSwiftBic.Enabled = True
            txtReimBankName.Enabled = True
            txtPayReason.Text = ""
            cmdSearch.Enabled = False
            txtAppl.Enabled = True
            txtAgent.Enabled = True
            txtAgentPid.Enabled = True
            dpkApplDate.Enabled = True
        ElseIf optSend5.Checked = True Then
            curExAmount.Text = ""
            curWonAmount.Text = ""
            txtSendHName.Text = ""
            txtSendIDNo.Text = ""
            txtSendTelNo.Text = ""
            txtSendMPhone.Text = ""
            txtSendEmail.Text = ""
            txtSendAcount.Text = ""
            txtSendAddr.Text = ""

            txtSendEName.Enabled = True
            txtSendHName.Enabled = True
            txtSendIDNo.Enabled = True
            txtSendTelNo.Enabled = True
            txtSendMPhone.Enabled = True
            txtSendEmail.Enabled = True
            txtSendAcount.Enabled = True
            txtSendAddr.Enabled = True
            txtBeneName1.Text = ""
            txtBeneEmail.Text = ""
            txtBeneAddr.Text = ""
            txtBeneAddr1.Text = ""
            txtCityName2.Text = ""
            txtCountryName2.Text = ""
            txtBeneAcNo.Text = ""
            txtBeneSwiftBic.Text = ""
            txtBeneBankName.Text = ""
            txtBeneBankAddr.Text = ""
            txtBeneBankAddr1.Text = ""
            txtBeneBankAddr2.Text = ""
            txtCityName.Text = ""
            txtCountryName.Text = ""
            txtBeneName1.Enabled = True
            txtBeneEmail.Enabled = True
            txtBeneAddr.Enabled = True
            txtBeneAddr1.Enabled = True
            txtCityName2.Enabled = True
            txtCountryName2.Enabled = True
            txtBeneAcNo.Enabled = True
            txtBeneBankName.Enabled = True
            txtBeneBankAddr.Enabled = True
            txtBeneBankAddr1.Enabled = True
            txtBeneBankAddr2.Enabled = True
            txtCityName.Enabled = True
            txtCountryName.Enabled = True
            txtBeneSwiftBic.Enabled = True
            txtReimSwiftBic.Enabled = True
            txtReimBankName.Enabled = True
            txtPayReason.Text = ""
            txtPayReason.Enabled = True
            cmdSearch.Enabled = True
            txtAppl.Enabled = True
            txtAgent.Enabled = True
            txtAgentPid.Enabled = True
            dpkApplDate.Enabled = True
        ElseIf optSend6.Checked = True Then
            curExAmount.Text = ""
            curWonAmount.Text = ""
            txtSendEName.Text = ""
            txtSendHName.Text = ""
            txtSendIDNo.Text = ""
            txtSendTelNo.Text = ""
            txtSendMPhone.Text = ""
            txtSendEmail.Text = ""
            txtSendAcount.Text = ""
            txtSendAddr.Text = ""

            txtSendEName.Enabled = True
            txtSendHName.Enabled = True
            txtSendIDNo.Enabled = True
            txtSendTelNo.Enabled = True
            txtSendMPhone.Enabled = True
            txtSendEmail.Enabled = True
            txtSendAcount.Enabled = True
            txtSendAddr.Enabled = True
            txtBeneName1.Text = ""
            txtBeneEmail.Text = ""
            txtBeneAddr.Text = ""
            txtBeneAddr1.Text = ""
            txtCityName2.Text = ""
            txtCountryName2.Text = ""
            txtBeneAcNo.Text = ""
            txtBeneSwiftBic.Text = ""
            txtBeneBankName.Text = ""
            txtBeneBankAddr.Text = ""
            txtBeneBankAddr1.Text = ""
            txtBeneBankAddr2.Text = ""
            txtCityName.Text = ""
            txtCountryName.Text = ""
            txtBeneName1.Enabled = True
            txtBeneEmail.Enabled = True
            txtBeneAddr.Enabled = True
            txtBeneAddr1.Enabled = True
            txtCityName2.Enabled = True
            txtCountryName2.Enabled = True
            txtBeneAcNo.Enabled = True
            txtBeneSwiftBic.Enabled = True
            txtBeneBankName.Enabled = True
            txtBeneBankAddr.Enabled = True
            txtBeneBankAddr1.Enabled = True
            txtBeneBankAddr2.Enabled = True
            txtCityName.Enabled = True
            txtCountryName.Enabled = True
            txtPayReason.Text = ""
            txtPayReason.Enabled = True
            cmdSearch.Enabled = True
            txtAppl.Enabled = True
            txtAgent.Enabled = True
            txtAgentPid.Enabled = True
            dpkApplDate.Enabled = True
        Else 'optsend3/4
            curExAmount.Text = ""
            curWonAmount.Text = ""
            txtSendHName.Text = ""
            txtSendIDNo.Text = ""
            txtSendTelNo.Text = ""
            txtSendMPhone.Text = ""
            txtSendEmail.Text = ""
            txtSendAcount.Text = ""
            txtSendAddr.Text = ""

            txtSendEName.Enabled = True
            txtSendHName.Enabled = True
            txtSendIDNo.Enabled = True
            txtSendTelNo.Enabled = True
            txtSendMPhone.Enabled = True
            txtSendEmail.Enabled = True
            txtSendAcount.Enabled = True
            txtSendAddr.Enabled = True
            txtBeneName1.Text = ""
            txtBeneEmail.Text = ""
            txtBeneAddr.Text = ""
            txtBeneAddr1.Text = ""
            txtCityName2.Text = ""
            txtCountryName2.Text = ""
            txtBeneAcNo.Text = ""
            txtBeneSwiftBic.Text = ""
            txtBeneBankName.Text = ""
            txtBeneBankAddr.Text = ""
            txtBeneBankAddr1.Text = ""
            txtBeneBankAddr2.Text = ""
            txtCityName.Text = ""
            txtCountryName.Text = ""
            txtBeneName1.Enabled = True
            txtBeneEmail.Enabled = False
            txtBeneAddr.Enabled = True
            txtBeneAddr1.Enabled = True
            txtCityName2.Enabled = True
            txtCountryName2.Enabled = True
            txtBeneAcNo.Enabled = False
            txtBeneSwiftBic.Enabled = False
            txtBeneBankName.Enabled = False
            txtBeneBankAddr.Enabled = False
            txtBeneBankAddr1.Enabled = False
            txtBeneBankAddr2.Enabled = False
            txtCityName.Enabled = False
            txtCountryName.Enabled = False
            txtPayReason.Text = ""
            txtPayReason.Enabled = True
            cmdSearch.Enabled = True
            txtAppl.Enabled = True
            txtAgent.Enabled = True
            txtAgentPid.Enabled = True
            dpkApplDate.Enabled = True
        End If
    End Sub
    '--------------------------------------------------------------
    Private Sub optSend1_CheckedChanged(sender As Object, e As EventArgs) Handles optSend1.CheckedChanged
        ' CheckedChanged fires on both the button losing the check and the one gaining it.
        ' Returning when unchecked makes chgFrm run once per switch, for the newly selected
        ' option.
        Dim f As RadioButton = DirectCast(sender, RadioButton)
        If f.Checked = False Then Return
        chgFrm()
    End Sub
    '--------------------------------------------------------------
    Private Sub optSend2_CheckedChanged(sender As Object, e As EventArgs) Handles optSend2.CheckedChanged
        Dim f As RadioButton = DirectCast(sender, RadioButton)
        If f.Checked = False Then Return
        chgFrm()
    End Sub
    '--------------------------------------------------------------
    Private Sub optSend3_CheckedChanged(sender As Object, e As EventArgs) Handles optSend3.CheckedChanged
        Dim f As RadioButton = DirectCast(sender, RadioButton)
        If f.Checked = False Then Return
        chgFrm()
    End Sub
    '--------------------------------------------------------------
    Private Sub optSend4_CheckedChanged(sender As Object, e As EventArgs)
        Dim f As RadioButton = DirectCast(sender, RadioButton)
        If f.Checked = False Then Return
        chgFrm()
    End Sub
    '--------------------------------------------------------------
    Private Sub optSend5_CheckedChanged(sender As Object, e As EventArgs) Handles optSend5.CheckedChanged
        Dim f As RadioButton = DirectCast(sender, RadioButton)
        If f.Checked = False Then Return
        chgFrm()
    End Sub
    '--------------------------------------------------------------
    Private Sub optSend6_CheckedChanged(sender As Object, e As EventArgs) Handles optSend6.CheckedChanged
        Dim f As RadioButton = DirectCast(sender, RadioButton)
        If f.Checked = False Then Return
        chgFrm()
    End Sub
    '--------------------------------------------------------------
    Function ClearDataFileName(Optional ByVal DataFileFullPath As String = Nothing) As Boolean Implements IUIFormStandard.ClearDataFileName
        ' Picks the data file path by priority: the explicit argument, then the parent form's
        ' SaveDir, then the application title plus C_EXT_SAV. Every branch writes the same value
        ' to DataFilePath and XmlLoadProcesser._DataFilePath so the two stay in step. If the
        ' control is not hosted in a frmUserInterfaceForm, including when ParentForm is Nothing,
        ' nothing changes and False is returned.
        Dim ret As Boolean = False
        Dim parent As Form = Me.ParentForm
        If TypeOf parent Is frmUserInterfaceForm Then
            If Not String.IsNullOrEmpty(DataFileFullPath) Then
                DataFilePath = DataFileFullPath
                XmlLoadProcesser._DataFilePath = DataFilePath
            Else
                ' SaveDir is used as the whole path as it stands, with no file name or extension
                ' appended.
                If Not String.IsNullOrEmpty(CType(parent, frmUserInterfaceForm).SaveDir) Then
                    DataFilePath = CType(parent, frmUserInterfaceForm).SaveDir
                    XmlLoadProcesser._DataFilePath = DataFilePath
                Else
                    DataFilePath = CType(parent, frmUserInterfaceForm).ThisApplicationInfo.Title & C_EXT_SAV
                    XmlLoadProcesser._DataFilePath = DataFilePath
                End If
            End If
            ret = True
        End If
        Return ret
    End Function
    '--------------------------------------------------------------
    Private Sub dpkApplDate_KeyUp(sender As Object, e As KeyEventArgs) Handles dpkApplDate.KeyUp
        ' Enter is turned into a Right arrow keystroke, so pressing Enter moves to the next date
        ' part as the arrow key does.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{RIGHT}")
    End Sub
    '--------------------------------------------------------------
    Private Sub cboCur1_SelectedIndexChanged(sender As Object, e As EventArgs)
        curExAmount.SetCurrencyData = ""
        curWonAmount.SetCurrencyData = ""
    End Sub
    '--------------------------------------------------------------
    Private Sub curExAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles curExAmount.KeyPress
        ' Each key character is parsed on its own. A digit such as '5' passes, while any character
        ' that is not a number by itself, such as 'a', is suppressed. The parsed value d is not
        ' used.
        Dim d As Double
        If Double.TryParse(e.KeyChar.ToString, d) = False Then
            e.Handled = True
        Else
            ' With Option Strict Off, the Text > 0 test converts the box's text to a number. Once
            ' this box already holds a positive amount, each further digit empties the won amount
            ' box.
            If CType(sender, TextBox).Text.Length > 0 AndAlso CType(sender, TextBox).Text > 0 Then
                curWonAmount.Text = ""
            End If
        End If
    End Sub

    Private Sub curWonAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles curWonAmount.KeyPress
        Dim d As Double
        If Double.TryParse(e.KeyChar.ToString, d) = False Then
            e.Handled = True
        Else
            ' Same rule as curExAmount_KeyPress with the roles swapped. A positive value here
            ' empties the foreign amount box.
            If CType(sender, TextBox).Text.Length > 0 AndAlso CType(sender, TextBox).Text > 0 Then
                curExAmount.Text = ""
            End If
        End If
    End Sub
    '-------------------------------
    Sub ALLItem_Enable(SetValue As Boolean)
        ' Applies one enabled state to every sender, beneficiary, reimbursing, reason, search,
        ' applicant, agent and date control. The amount boxes and cboCur are not included, so
        ' their state must be set separately.
        txtSendEName.Enabled = SetValue
        txtSendHName.Enabled = SetValue
        txtSendIDNo.Enabled = SetValue
        txtSendTelNo.Enabled = SetValue
        txtSendMPhone.Enabled = SetValue
        txtSendEmail.Enabled = SetValue
        txtSendAcount.Enabled = SetValue
        txtSendAddr.Enabled = SetValue
        txtBeneName1.Enabled = SetValue
        txtBeneEmail.Enabled = SetValue
        txtBeneAddr.Enabled = SetValue
        txtBeneAddr1.Enabled = SetValue
        txtCityName2.Enabled = SetValue
        txtCountryName2.Enabled = SetValue
        txtBeneAcNo.Enabled = SetValue
        txtBeneBankName.Enabled = SetValue
        txtBeneBankAddr.Enabled = SetValue
        txtBeneBankAddr1.Enabled = SetValue
        txtBeneBankAddr2.Enabled = SetValue
        txtCityName.Enabled = SetValue
        txtCountryName.Enabled = SetValue
        txtBeneSwiftBic.Enabled = SetValue
        txtReimSwiftBic.Enabled = SetValue
        txtReimBankName.Enabled = SetValue
        txtPayReason.Enabled = SetValue
        cmdSearch.Enabled = SetValue
        txtAppl.Enabled = SetValue
        txtAgent.Enabled = SetValue
        txtAgentPid.Enabled = SetValue
        dpkApplDate.Enabled = SetValue
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub Frame3_Leave(sender As Object, e As EventArgs)
        ' Focus goes to whichever fee option is checked. optFee1 is the default when neither is.
        If optFee1.Checked Then
            optFee1.Focus()
        ElseIf optFee2.Checked Then
            optFee2.Focus()
        Else
            optFee1.Focus() 'nothing selected 
        End If
    End Sub
    '--------------------------------------------------------------------------------
    Dim is_curCombo_ShiftTAb As Boolean = False
    ''' <summary>
    ''' Replaces the default tab order out of the currency combo. Shift+Tab goes back to the checked
    ''' fee option, with optFee1 as the default. Plain Tab goes to the first enabled amount box, or
    ''' to the checked charge option when both boxes are disabled. The direction comes from
    ''' is_curCombo_ShiftTAb, which PreviewKeyDown sets before Leave fires.
    ''' </summary>
    Private Sub cboCur_Leave(sender As Object, e As EventArgs) Handles cboCur.Leave
        If is_curCombo_ShiftTAb = True Then
            If optFee2.Checked Then
                optFee2.Focus()
            Else
                optFee1.Focus()
            End If
        Else
            If curExAmount.Enabled = True Then
                curExAmount.Focus()
            ElseIf curWonAmount.Enabled = True Then
                curWonAmount.Focus()
            Else
                If optCharge1.Checked Then
                    optCharge1.Focus()
                ElseIf optCharge2.Checked Then
                    optCharge2.Focus()
                Else
                    optCharge1.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only Tab updates the flag. A Leave caused by a mouse click therefore reuses the direction of
    ''' the last Tab press, and the flag is False if Tab has never been pressed.
    ''' </summary>
    Private Sub cboCur_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboCur.PreviewKeyDown

        If e.KeyCode = Keys.Tab Then
            If e.Shift Then
                is_curCombo_ShiftTAb = True
            Else
                is_curCombo_ShiftTAb = False
            End If
        End If

    End Sub
    '--------------------------------------------------------------------------------
    Private Function GetStringByteLength(ByVal targetText As String) As Integer
        ' Counts bytes in code page 949 rather than characters. For example, "AB" gives 2, while
        ' "A" followed by one Hangul character gives 3.
        Return Encoding.GetEncoding(949).GetBytes(targetText).Length
    End Function
    Private Function LeftCutHangul(ByVal src As String, ByVal byteCount As Integer) As String
        ' Returns the longest prefix of src that fits in byteCount bytes of code page 949,
        ' dropping any character the cut would split.
        Dim koreanEncoding As Encoding = Encoding.GetEncoding(949)
        Dim buffer() As Byte = koreanEncoding.GetBytes(src)

        ' When src is exactly byteCount bytes, the else branch runs; the cut then equals the full
        ' text and is returned whole.
        If buffer.Length < byteCount Then
            Return koreanEncoding.GetString(buffer)
        Else
            ' If byteCount lands between the two bytes of a Hangul character, that character is
            ' left out. Example: "홍길" cut at 3 bytes keeps "홍".
            Dim cut As String = koreanEncoding.GetString(buffer, 0, byteCount)
            ' A split character decodes to a fallback character that does not match the full
            ' decoded text, so StartsWith fails and that last character is removed. When the cut
            ' falls on a character boundary, the prefix matches and is kept as is.
            If Not koreanEncoding.GetString(buffer).StartsWith(cut, StringComparison.Ordinal) Then cut = cut.Remove(cut.Length - 1)
            Return cut
        End If
    End Function

    ''' <summary>
    ''' Casts sender to Button, so only Button events can be passed through it. The event arguments
    ''' are ignored.
    ''' </summary>
    Private Sub buttonEnable(ByVal sender As System.Object,
                ByVal e As System.EventArgs, ByVal enable As Boolean)
        CType(sender, Button).Enabled = enable
    End Sub
    ''' <summary>
    ''' Shared by btnWrite and btnWrite2. Whichever button raised the click is disabled while the
    ''' preview is built and re-enabled afterwards, because sender decides which one is toggled.
    ''' </summary>
    Private Sub btnWrite_Click(sender As Object, e As EventArgs) Handles btnWrite.Click, btnWrite2.Click
        buttonEnable(sender, e, False)
        TemplatePreivew.previewImage(Me, _FormName, TemplatePreivew.PrintViewMode.MODE_PREVIEW)
        buttonEnable(sender, e, True)
    End Sub

    ''' <summary>
    ''' Same disable, run and re-enable pattern as btnWrite_Click, but in print mode.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        buttonEnable(sender, e, False)
        TemplatePreivew.previewImage(Me, _FormName, TemplatePreivew.PrintViewMode.MODE_PRINT)
        buttonEnable(sender, e, True)
    End Sub

    ''' <summary>
    ''' Only builds the designer controls. Currency data and the data path are not set here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub txtReimBankName_TextChanged(sender As Object, e As EventArgs) Handles txtReimBankName.TextChanged

    End Sub

End Class
