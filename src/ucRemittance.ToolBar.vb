' Implements the toolbar and standard-form actions of the remittance control: input validation,
' file opening, print and preview, closing, and load-time setup. On load the control fills the
' currency combo from the code-data config file, loads the versioned form template into the shared
' XmlLoadProcesser, and then fills controls from that template and from customer info.
' OnErrorCheck runs the template-driven field checks and two cross-check callbacks, and it shows
' any errors in the parent form's footer. PrintReview calls OnErrorCheck first. It then writes the
' control's meta values, plus extra print-only values, to a timestamped XML file in the temp
' folder and hands that file to an external image builder. The images it returns are previewed or
' printed, and the work folders are emptied afterwards.
#Region "Imports"

Imports System.Drawing.Printing
Imports FENVELIX.VisUserInterfaceForm

#End Region

Partial Public Class ucRemittance
    Inherits System.Windows.Forms.UserControl
    Implements ITopToolBar, IUIFormStandard

    ''' <summary>
    ''' Returns True only when neither the template checks nor the cross-checks produce an entry.
    ''' Errors are shown in the footer only when the parent is a frmUserInterfaceForm; with any
    ''' other parent the caller gets only False.
    ''' </summary>
    Public Function OnErrorCheck() As Boolean Implements ITopToolBar.OnErrorCheck, IUIFormStandard.OnErrorCheck
        Dim ParentForm As Form = Me.ParentForm
        Dim returnvalue As Boolean = False
        ' A fresh loader is built only to carry the control's current values, taken from
        ' MakeXMLSaveData, into DoCheck; the template itself comes from the shared
        ' XmlLoadProcesser.
        Dim MyxmlLoadProcesser As New CXmlLoadProcessor01
        MyxmlLoadProcesser._Version = _Version
        MyxmlLoadProcesser._FormName = _FormName
        MyxmlLoadProcesser._XMLSaveData = MakeXMLSaveData()
        Dim ComInfo = OnInitCheck()

        ' The template metadata of the current version tells DoCheck which controls to check and
        ' how.
        Dim MyXmlVersion As CXml_FormVersion = CType(XmlLoadProcesser._LoadedXMLFormVersionsData.Versions(_Version), CXml_FormVersion)

        Dim ErrorList As List(Of PairCollection(Of String, String)) = CinputCheckCommon.DoCheck(ComInfo, MyxmlLoadProcesser._XMLSaveData.MetaValues, MyXmlVersion.MetaControls, Me)
        Dim SubCheck As New List(Of IUIFormStandard.MyCrossCheckCallBack)
        Dim ErrorList_CrossChk As New List(Of PairCollection(Of String, String))
        ' Each callback appends its error entries to the list passed by reference, and those
        ' entries are then merged into the template errors.
        SubCheck.Add(AddressOf CrossCheck_chkApp)
        SubCheck.Add(AddressOf CrossCheckSendMethods)
        CinputCheckCommon.DoCrossCheck(SubCheck, ErrorList_CrossChk)
        If ErrorList_CrossChk.Count > 0 Then
            ErrorList.AddRange(ErrorList_CrossChk)
        End If

        ' The footer is cleared before the new result is shown, so entries from an earlier check
        ' do not stay beside the new list.
        If TypeOf (ParentForm) Is frmUserInterfaceForm Then CType(ParentForm, frmUserInterfaceForm).ucFooter.Clear()
        If ErrorList.Count > 0 Then
            If TypeOf (ParentForm) Is frmUserInterfaceForm Then
                CType(ParentForm, frmUserInterfaceForm).ucFooter.Visible = True
                CType(ParentForm, frmUserInterfaceForm).ucFooter.FillErrlist(ErrorList, Me)
            End If
            returnvalue = False
        Else
            If TypeOf (ParentForm) Is frmUserInterfaceForm Then
                CType(ParentForm, frmUserInterfaceForm).ucFooter.Clear()
                CType(ParentForm, frmUserInterfaceForm).ucFooter.Visible = False
            End If
            returnvalue = True
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' 출금계좌정보
    ''' </summary>
    ''' <param name="returnValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CrossCheck_chkApp(ByRef returnValue As List(Of PairCollection(Of String, String))) As Boolean
        ' Returns True even when it adds an error entry; OnErrorCheck decides only from the number
        ' of entries collected.
        Dim checkResult As Boolean = True

        Dim ErrCode As String = ""
        Dim ErrorString As String = ""
        Dim ErrCtrlName As String = ""
        ' At least one of the foreign-currency and won amount boxes must hold text. Whitespace
        ' counts as empty because of Trim, and for both boxes the error points at curExAmount.
        If curExAmount.Text.Trim = "" And curWonAmount.Text.Trim = "" Then
            ErrCode = "M6"
            ErrorString = "송금액(Amount) : 외화금액 또는 원화금액 둘 중 하나 는 필수로 입력 되어 져야 합니다."
            ErrCtrlName = "curExAmount"
            Call CreateErrorList.AddErrorList(returnValue, ErrCode, ErrorString, ErrCtrlName, ErrCtrlName, "N")
        End If

        Return checkResult
    End Function

    ''' <summary>
    ''' Each required field that is blank adds one PairCollection with four entries: error code,
    ''' message, control name, and the code again as the column name. A blank field also sets the
    ''' result to False, and every field is checked, so several errors can be added in one call.
    ''' </summary>
    Function CrossCheckSendMethods(ByRef returnValue As List(Of PairCollection(Of String, String))) As Boolean
        Dim checkResult As Boolean = True

        Dim ErrCode As String
        Dim ErrorString As String
        Dim ErrCtrlName As String

        '출금계좌정보====================================================
        If Trim(txtAppl.Text) = "" Then
            Dim Err_ As New PairCollection(Of String, String)
            ErrCode = "M44"
            ErrorString = "신청인 정보를 입력 하십시오."
            ErrCtrlName = "txtAppl"
            ' Keys are the Error_list_Item member names, for example "ErrorCode", taken through
            ' Enum.GetName rather than the numeric enum values.
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), ErrCode)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), ErrorString)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), ErrCtrlName)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), ErrCode)

            returnValue.Add(Err_)
            checkResult = False
        End If
        '대상자정보영문
        If Trim(txtSendEName.Text) = "" Then
            Dim Err_ As New PairCollection(Of String, String)
            ErrCode = "M10"
            ErrorString = "보내시는 분 영문명 정보를 입력 하십시오."
            ErrCtrlName = "txtSendEName"
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), ErrCode)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), ErrorString)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), ErrCtrlName)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), ErrCode)

            returnValue.Add(Err_)
            checkResult = False
        End If
        '고객정보수취인성명
        If Trim(txtBeneName1.Text) = "" Then
            Dim Err_ As New PairCollection(Of String, String)
            ErrCode = "M18"
            ErrorString = "받으실 분 성명 정보를 입력 하십시오."
            ErrCtrlName = "txtBeneName1"
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), ErrCode)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), ErrorString)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), ErrCtrlName)
            Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), ErrCode)

            returnValue.Add(Err_)
            checkResult = False
        End If

        ' Account number, bank name and bank address are required only when optSend1 or optSend2
        ' is checked; any other send option skips these three checks.
        If Me.optSend1.Checked Or Me.optSend2.Checked Then
            '전문정보획득_SWIFT전문TAG59_수취인계좌번호_AR003
            If Trim(txtBeneAcNo.Text) = "" Then
                Dim Err_ As New PairCollection(Of String, String)
                ErrCode = "M24"
                ErrorString = "받으실 분 계좌번호 정보를 입력 하십시오."
                ErrCtrlName = "txtBeneAcNo"
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), ErrCode)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), ErrorString)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), ErrCtrlName)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), ErrCode)

                returnValue.Add(Err_)
                checkResult = False
            End If

            '전문정보획득_SWIFT전문TAG57_수취은행명_AR011 EXP_BANK_KOR
            If Trim(txtBeneBankName.Text) = "" Then
                Dim Err_ As New PairCollection(Of String, String)
                ErrCode = "M30"
                ErrorString = "받으실 분 은행명 정보를 입력 하십시오."
                ErrCtrlName = "txtBeneBankName"
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), ErrCode)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), ErrorString)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), ErrCtrlName)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), ErrCode)

                returnValue.Add(Err_)
                checkResult = False
            End If

            '전문정보획득_SWIFT전문TAG57-2_수취은행주소_AR012 EXP_ADDR1 + EXP_ADDR2
            Dim userOutAcBankAddr1 As String = Trim(txtBeneBankAddr.Text)
            Dim userOutAcBankAddr2 As String = Trim(txtBeneBankAddr1.Text)
            Dim userOutAcBankAddr3 As String = Trim(txtBeneBankAddr2.Text)

            If userOutAcBankAddr1 = "" And userOutAcBankAddr2 = "" And userOutAcBankAddr3 = "" Then
                Dim Err_ As New PairCollection(Of String, String)
                ErrCode = "M27"
                ErrorString = "받으실 분 은행주소 정보를 입력 하십시오."
                ErrCtrlName = "txtBeneBankAddr"
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorCode), ErrCode)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.Errorstring), ErrorString)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrCtrlName), ErrCtrlName)
                Err_.Add(System.Enum.GetName(GetType(CInputType.Error_list_Item), CInputType.Error_list_Item.ErrorColName), ErrCode)

                returnValue.Add(Err_)
                checkResult = False
            End If
        End If

        Return checkResult
    End Function


    ''' <summary>
    ''' Passes OpenFolderPath to the MDI main form's DocOpenFile; the CType requires the parent
    ''' form's MdiParent to be a frmMDIMain. The function returns False after a normal open.
    ''' </summary>
    Public Function OnOpen() As Boolean Implements ITopToolBar.OnOpen
        Dim returnvalue As Boolean
        returnvalue = False
        Try
            Dim ParentForm As Form = Me.ParentForm
            CType(ParentForm.MdiParent, frmMDIMain).DocOpenFile(OpenFolderPath)

        Catch exp As Exception
            Throw exp
        End Try
        Return returnvalue
    End Function


    Public Function OnPreview() As Boolean Implements ITopToolBar.OnPreview
        Return PrintReview(True)
    End Function
    Public Function OnPrint() As Boolean Implements ITopToolBar.OnPrint
        Return PrintReview(False)
    End Function
    ''' <summary>
    ''' Shared by OnPreview and OnPrint, with isPreview choosing between them. It returns False at
    ''' once when the user declines to continue past validation errors.
    ''' </summary>
    Private Function PrintReview(Optional ByVal isPreview As Boolean = False) As Boolean
        Dim returnvalue As Boolean = False
        Dim file As FileControl = New FileControl()
        Dim dm As DirectoryManager = New DirectoryManager()

        dm.ProgramName = Application.ProductName
        Dim strFileName As String
        Dim DefaultPrinter As New PrinterSettings
        ' Validation errors do not block printing. The user may continue, but No is the default
        ' button, so pressing Enter cancels.
        If Me.OnErrorCheck() = False Then
            If MessageBox.Show("입력 데이타에 오류가 존재합니다." & vbCrLf & vbCrLf & _
                                "무시하고 계속 하시겠습니까?", "확인", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If
        Dim frmMsg As New frmMessage

        ' The message form is shown only when printing; a preview never shows it.
        If isPreview Then
        Else
            frmMsg.Show()
        End If
        Dim Data() As String
        Dim MyxmlLoadProcesser As New CXmlLoadProcessor01
        MyxmlLoadProcesser._Version = _Version
        MyxmlLoadProcesser._FormName = _FormName
        MyxmlLoadProcesser._XMLSaveData = MakeXMLSaveData()

        Dim _ChildDoPrintAddDataForPrint01 As New List(Of IUIFormStandard.MyDataAddFileSaveCallBack)
        _ChildDoPrintAddDataForPrint01.Add(AddressOf DoPrintAddDataForPrint01)

        ' The file name is the local time as four digits of year, then two digits each of month,
        ' day, hour, minute and second, then three digits of milliseconds. For example, hour 9
        ' becomes "09" and millisecond 7 becomes "007".
        strFileName = Date.Now.Year.ToString.PadLeft(4, "0")
        strFileName = strFileName & Date.Now.Month.ToString.PadLeft(2, "0")
        strFileName = strFileName & Date.Now.Day.ToString.PadLeft(2, "0")

        strFileName = strFileName & Date.Now.Hour.ToString.PadLeft(2, "0")
        strFileName = strFileName & Date.Now.Minute.ToString.PadLeft(2, "0")
        strFileName = strFileName & Date.Now.Second.ToString.PadLeft(2, "0")
        strFileName = strFileName & Date.Now.Millisecond.ToString.PadLeft(3, "0")

        strFileName = dm.TEMP & C_SEPARATE_DIR & strFileName & ".xml"
        file.CreateDirectory(dm.TEMP)
        ' The temp folder is emptied before the new XML is written, so after this step it holds
        ' only this run's file.
        file.DeleteFile(dm.TEMP & C_SEPARATE_DIR & "*.*")

        ' Writes the control's meta values together with the values that DoPrintAddDataForPrint01
        ' adds through the callback list.
        CXmlLoadProcessor01.SaveXMLDataFile(strFileName, _FormName, _Version, MyxmlLoadProcesser._XMLSaveData.MetaValues, _ChildDoPrintAddDataForPrint01)

        '=================================================================
        Dim startInfotitlebar As String = ""
        Dim ParentForm As Form = Me.ParentForm
        If TypeOf (ParentForm) Is frmUserInterfaceForm Then
            startInfotitlebar = CType(ParentForm, frmUserInterfaceForm).ThisApplicationInfo.Title
            Dim strExecString As String = ""
            Dim callRetrunStr As String = ""
            ' The XML path is passed in quotes so that spaces in the temp path stay within one
            ' argument. The output line that comes back is parsed below.
            callRetrunStr = file.ExecuteStandardOutputReadLine(dm.APP32 & "\VisPageCreateImage.exe", Chr(34) & strFileName & Chr(34))

            If IsNothing(callRetrunStr) = False Then
                If callRetrunStr.Trim.Equals("") = False Then
                    ' The output is split on "|" and its second field is split on "^". For
                    ' "x|a.png^b.png", Data becomes {"a.png", "b.png"}, and each piece is a file
                    ' to preview or print. If the first piece is "0", the run failed, and the
                    ' third "|" field holds the message that is shown.
                    Data = Split(callRetrunStr, "|")
                    Data = Split(Data(1), "^")
                If Data(0).Trim.Equals("0") = True Then
                    Data = Split(callRetrunStr, "|")
                    MessageBox.Show("미리보기(출력)을 할 수 없습니다." & vbCrLf & vbCrLf & Data(2), "확인", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' The failure path deletes the same files and folders as the normal path and
                    ' also closes the message form before returning False.
                    file.DeleteFile(strFileName)
                    file.DeleteFile(dm.INPUT & "\*.*")
                    file.DeleteFile(dm.OUTPUT & "\*.*")
                    file.DeleteFile(dm.TEMP & "\*.*")
                    file = Nothing
                    dm = Nothing
                    frmMsg.Close()
                    frmMsg.Dispose()
                    returnvalue = False
                    Return returnvalue
                Else
                    If isPreview = True Then
                        DirectCast(ParentForm, frmUserInterfaceForm).DoPreviewPrint(Data)
                    Else
                        For i = 0 To Data.Length - 1
                            ' Each file gets four quoted arguments: the image path, the default
                            ' printer's name, the parent form's title and 1.
                            strExecString = Chr(34) & Data(i) & Chr(34) & " " & Chr(34) & DefaultPrinter.PrinterName & Chr(34) & " " & Chr(34) & startInfotitlebar & Chr(34) & " " & Chr(34) & 1 & Chr(34)
                            file.ExecuteStandardOutputReadLine(dm.APP32 & "\VisImagePrint.exe", strExecString)
                            ' Each image is deleted right after its print call, and DoEvents lets
                            ' the UI repaint between jobs.
                            file.DeleteFile(Data(i))
                            System.Windows.Forms.Application.DoEvents()
                        Next
                    End If
                End If
                End If
            End If
        End If
        ' The normal path, including preview, deletes the XML file and empties the INPUT, OUTPUT
        ' and TEMP folders.
        file.DeleteFile(strFileName)
        System.Windows.Forms.Application.DoEvents()

        file.DeleteFile(dm.INPUT & "\*.*")
        file.DeleteFile(dm.OUTPUT & "\*.*")
        file.DeleteFile(dm.TEMP & "\*.*")
        file = Nothing
        dm = Nothing
        ' In preview mode the message form was never shown, so it is only disposed.
        If isPreview = True Then
        Else
            frmMsg.Close()

        End If
        frmMsg.Dispose()
        Return returnvalue
    End Function


    ''' <summary>
    ''' Adds print-only meta values built from the option buttons and text boxes, after the saved
    ''' values; it always returns True.
    ''' </summary>
    Function DoPrintAddDataForPrint01(ByRef returnvalue As List(Of PairCollection(Of String, String))) As Boolean
        Dim bResult As Boolean = False
        Dim _Fee_PaidBy As String = ""
        Dim _Exp_Fee_PaidBy As String = ""
        Dim AMOUNTEX As String = ""
        ' The foreign amount takes precedence, and the won amount is used only when the foreign
        ' box is blank. The chosen text is kept untrimmed.
        If curExAmount.Text.Trim.Length > 0 Then
            AMOUNTEX = curExAmount.Text
        ElseIf curWonAmount.Text.Trim.Length > 0 Then
            AMOUNTEX = curWonAmount.Text
        End If
        Dim CUR_AMOUNTEX As String = ""

        ' A currency prefix is added only for a non-empty code other than KRW. For example, USD
        ' with "1,000.00" gives "USD1,000.00", while KRW leaves M6_1 empty.
        If Me.cboCur.SelectedValue.ToString() <> "" And Me.cboCur.SelectedValue.ToString() <> "KRW" Then
            CUR_AMOUNTEX = CType(Me.cboCur.SelectedValue, String) + AMOUNTEX
        End If
        ' M5 is "N" for optFee1, "Y" for optFee2, and empty when neither is checked.
        If optFee1.Checked = True Then
            _Fee_PaidBy = "N"
        ElseIf optFee2.Checked = True Then
            _Fee_PaidBy = "Y"
        End If
        If optCharge1.Checked = True Then
            _Exp_Fee_PaidBy = ""
        ElseIf optCharge2.Checked = True Then
            _Exp_Fee_PaidBy = ""
        End If
        Dim sendMethod As String = ""
        ' optSend1, optSend2 and optSend3 map to "1", "2" and "3". Every other state, including
        ' optSend5 or optSend6, maps to "4". The same value is written under both M48 and M3.
        If optSend1.Checked Then
            sendMethod = "1"
        ElseIf optSend2.Checked Then
            sendMethod = "2"
        ElseIf optSend3.Checked Then
            sendMethod = "3"
        ElseIf optSend5.Checked Or optSend6.Checked Then
            sendMethod = "4"
        Else
            sendMethod = "4" '        2019.05.07 추가
        End If

        Dim _Fee_Code As String = ""
        ' The fee and charge codes each fall back to "2" when neither of their options is checked.
        If Me.optFee1.Checked Then
            _Fee_Code = "1"
        ElseIf Me.optFee2.Checked Then
            _Fee_Code = "2"
        Else
            _Fee_Code = "2"
        End If
        Dim _CHARGE_CODE As String = ""
        If Me.optCharge1.Checked Then
            _CHARGE_CODE = "1"
        ElseIf Me.optCharge2.Checked Then
            _CHARGE_CODE = "2"
        Else
            _CHARGE_CODE = "2"
        End If

        Dim _Pay_Purpose As String = ""
        ' The purpose is limited by byte length, not character count. Text longer than 84 bytes is
        ' cut by LeftCutHangul to 84 and then gets ".." appended.
        If Me.GetStringByteLength(txtPayReason.Text.Trim) > 84 Then
            _Pay_Purpose = Me.LeftCutHangul(txtPayReason.Text.Trim, 84) & ".."
        Else
            _Pay_Purpose = txtPayReason.Text.Trim
        End If
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M37", _Pay_Purpose, "STRING", ""))
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M48", sendMethod, "STRING", ""))
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M49", _Fee_Code, "STRING", ""))
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M50", _CHARGE_CODE, "STRING", ""))

        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M3", sendMethod, "STRING", ""))
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M6_1", CUR_AMOUNTEX, "STRING", ""))
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M5", _Fee_PaidBy, "STRING", ""))
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("M9", _Exp_Fee_PaidBy, "STRING", ""))

        'Internet_Banking 버전 01~~
        returnvalue.Add(CXml_META_VALUE.MakeMetaValue("DOCINFO", "20" & Me._Version.Substring(0, 2) & "." & Me._Version.Substring(2, 2) & "." & Me._Version.Substring(4, 2) & "." & Me._Version.Substring(6, 1), "STRING", ""))


        bResult = True
        Return bResult
    End Function


    Function OnClose() As Boolean Implements ITopToolBar.OnClose, IUIFormStandard.OnClose
        Dim returnvalue As Boolean = False

        Return returnvalue
    End Function

    ''' <summary>
    ''' When the loaded template has this version, its default values are applied. When versions
    ''' exist but not this one, the method shows an error, logs it, closes the parent form and
    ''' returns False. When no form name or no versions were loaded, the template step is skipped
    ''' and setup continues.
    ''' </summary>
    Function InitalizeFormControls() As Boolean Implements IUIFormStandard.InitalizeFormControls
        Dim returnvalue As Boolean = False

        If XmlLoadProcesser._LoadedXMLFormVersionsData.FormName.Length > 0 And XmlLoadProcesser._LoadedXMLFormVersionsData.Versions.Count > 0 Then
            If XmlLoadProcesser._LoadedXMLFormVersionsData.Versions.Contains(_Version) Then
                Dim MyXmlVersion As CXml_FormVersion = CType(XmlLoadProcesser._LoadedXMLFormVersionsData.Versions(_Version), CXml_FormVersion)
                CXmlLoadProcessor01.SetFormControlDefaultValues(Me, MyXmlVersion.MetaControls)
            Else
                Windows.Forms.MessageBox.Show("해당 버전의 템플릿이 존재하지 않습니다." & vbCrLf & vbCrLf & _
                                              "예시은행 시스템 관리자에게 문의 하십시오.", "확인", MessageBoxButtons.OK, MessageBoxIcon.Error)
                VisLogger01.Log("FormName: " & Me._FormName & "Version " & Me._Version & " : InitalizeFormControls", "설정 파일 (MetaControl.xml)에 해당 데이터 없음")
                Dim parent As Form = Me.ParentForm
                If TypeOf (parent) Is frmUserInterfaceForm Then
                    Dim thisform As frmUserInterfaceForm = parent
                    thisform.CloseWithoutQuestion()
                End If
                parent.Close()
                Return False
            End If
        Else
        End If

        ' When customer info exists, it fills the sender fields; without it those boxes keep
        ' whatever they held.
        Dim myCustInfo As CustInfo = GetCustinfo()

        If IsNothing(myCustInfo) = False Then
            txtSendEName.Text = myCustInfo.ENGNAME.Trim
            txtSendIDNo.Text = myCustInfo.IDNUMBER.Trim

            txtSendHName.Text = myCustInfo.KORNAME.Trim
            txtSendTelNo.Text = myCustInfo.TEL.Trim
            txtSendEmail.Text = myCustInfo.MAIL
            ' The four English address parts are joined with spaces, and Trim removes only the
            ' outer spaces. Empty middle parts therefore leave double spaces, as in "A  C" when
            ' the second part is empty.
            txtSendAddr.Text = (myCustInfo.ENGADDRESS1 & " " & myCustInfo.ENGADDRESS2 & " " & myCustInfo.ENGADDRESS3 & " " & myCustInfo.ENGADDRESS4).Trim

            ' The agent ID box receives the same ID number as the sender.
            txtAgentPid.Text = myCustInfo.IDNUMBER.Trim

        End If
        myCustInfo = Nothing
        ' Everything is enabled first and the two amount boxes are disabled afterwards. Reversing
        ' this order would leave the amount boxes enabled.
        EnableControls(Me)
        curExAmount.BackColor = System.Drawing.SystemColors.ControlDark
        curWonAmount.BackColor = System.Drawing.SystemColors.ControlDark
        curExAmount.Enabled = False
        curWonAmount.Enabled = False

        System.Windows.Forms.Application.DoEvents()
        Me.btnWrite.Focus()
        returnvalue = True
        Return returnvalue
    End Function


    ''' <summary>
    ''' ControlFromThisForm Control의 하부 콘트롤을 순환 참조하면서 Control을 전부 Ensable시킨다.
    ''' </summary>
    ''' <param name="UserControlForm">FromThisForm Control의 하부 콘트롤을 순환 참조하면서 Control을 전부 Ensable시킨다.</param>
    ''' <param name="DoExtraAction">기타 처리 (금액,돈 이면 0 처리...) - 향후 확장시 사용 여부 만듬.</param>
    ''' <returns>성공 여부</returns>
    ''' <remarks></remarks>
    Function EnableControls(ByVal UserControlForm As Control, Optional ByVal DoExtraAction As Boolean = False) As Boolean
        ' Works depth first, enabling the children before the control itself. The recursive call
        ' uses the default DoExtraAction of False, so text clearing applies only to the control
        ' passed in.
        Dim returnvalue As Boolean = False

        Try

            If UserControlForm.Controls.Count > 0 Then
                For Each formControl As Control In UserControlForm.Controls
                    If EnableControls(formControl) = False Then
                        Return False
                    End If
                Next
            End If

            If UserControlForm.Enabled = False Then
                UserControlForm.Enabled = True
            End If
            If DoExtraAction = False Then
            Else
                ' With DoExtraAction set, a text box is cleared unless its text equals the sender
                ' English name or the applicant text.
                If TypeOf UserControlForm Is TextBox Or TypeOf UserControlForm Is CInputTextBox Then
                    If UserControlForm.Text = txtSendEName.Text Or UserControlForm.Text = txtAppl.Text Then
                    Else
                        UserControlForm.Text = ""
                    End If
                End If
            End If
        Catch ex As Exception
            returnvalue = False
        End Try
        returnvalue = True

        Return returnvalue
    End Function

    Function LoadXMLData(ByVal FilePath As String) As CXml_META_VALUE
        Return XmlLoadProcesser.LoadXMLData(FilePath, Me, _FormName, _Version)
    End Function
    ''' <summary>
    ''' When the parent is not a frmUserInterfaceForm, an empty CXml_META_VALUE is returned. Callers
    ''' such as OnErrorCheck and PrintReview then work with no values.
    ''' </summary>
    Function MakeXMLSaveData() As CXml_META_VALUE
        Dim returnVAlue As New CXml_META_VALUE
        Dim ParentForm As Form = Me.ParentForm
        If TypeOf (ParentForm) Is frmUserInterfaceForm Then
            returnVAlue = CType(ParentForm, frmUserInterfaceForm).MakeXMLSaveData(XmlLoadProcesser, Me, _FormName, _Version)
        End If
        Return returnVAlue
    End Function

    ''' <summary>
    ''' The setup order matters: currency lists, combo binding, template load, control setup, then
    ''' ALLItem_Enable(False).
    ''' </summary>
    Private Sub ucRemittance_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim dm As DirectoryManager = New DirectoryManager
        dm.ProgramName = Application.ProductName
        Dim myComboItems As List(Of CComboItem)

        ' Both lists come from the same code-data file. The CURRENCY section is read with its
        ' DECIMAL and ALIGN attributes, and the remittance currency codes with TEXT and VALUE.
        listCurrency = XmlLoadProcesser.LoadXmlSection(dm.CONFIG & C_SEPARATE_DIR & C_FILE_CODEDATA, "CURRENCY", _
                                                                       New String() {"DECIMAL", "ALIGN"})

        listCurrency1 = XmlLoadProcesser.LoadXmlSection(dm.CONFIG & C_SEPARATE_DIR & C_FILE_CODEDATA, "CURRENCY_CODE_REMITTANCE", _
                                                                                New String() {"TEXT", "VALUE"})

        myComboItems = CComboItem.MakeComboData(listCurrency1, vbNullString, vbNullString, "TEXT", "VALUE")

        cboCur.DataSource = myComboItems
        cboCur.DisplayMember = "Text"
        cboCur.ValueMember = "VALUE"
        ' Index 0 is selected so that cboCur.SelectedValue is set before DoPrintAddDataForPrint01
        ' reads it. This requires the section to supply at least one item.
        cboCur.SelectedIndex = 0

        ' The template is stored in the shared XmlLoadProcesser, where OnErrorCheck and
        ' InitalizeFormControls read it later.
        XmlLoadProcesser._LoadedXMLFormVersionsData = XmlLoadProcesser.LoadXmlVersionedForm(XmlLoadProcesser._FilePathXmlVersionedForm, _FormName)

        ' When no versions were loaded, the method shows a message and returns without
        ' InitalizeFormControls or ALLItem_Enable, so controls keep their designer state.
        If XmlLoadProcesser._LoadedXMLFormVersionsData.Versions.Count = 0 Then
            '// 메시지 출력 하는 부분
            Windows.Forms.MessageBox.Show("예시은행 고객지원센터(1500-0000 또는 1500-0001)에 아래 내용을 문의하십시오." & vbCrLf & vbCrLf & _
                                          "MetaControl.xml 파일이 존재하지 않습니다.", "확인", MessageBoxButtons.OK, MessageBoxIcon.Error)

            dm = Nothing
            Return
        End If
        InitalizeFormControls()

        ' Called after InitalizeFormControls, which has already enabled every control through
        ' EnableControls.
        Call ALLItem_Enable(False)

        dm = Nothing

    End Sub
End Class
