' Remittance document editor built as a user control that implements the framework's ITopToolBar
' and IUIFormStandard interfaces. OnInitCheck gives the host a table of input rules keyed by item
' code. OnClear resets the controls after the user confirms and chooses the path that new data is
' saved under. OnSave packs the form into XML and writes it through the shared XmlLoadProcesser.
' DataFilePath is the state these share: OnClear seeds it, OnSave hands it to the processor and
' reads the processor's path back after a successful save, and OpenFolderPath derives the
' open-dialog folder from it.
Imports FENVELIX.VisUserInterfaceForm
Imports System.IO
Partial Public Class ucRemittance
    Inherits System.Windows.Forms.UserControl
    Implements VisUserInterfaceForm.ITopToolBar, VisUserInterfaceForm.IUIFormStandard

    ''' <summary>
    ''' The WithEvents declarations let handler methods attach to these controls' events with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents curWonAmount As VisCurrencyTextBox.CurrencyTextBox
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents optAuto01 As System.Windows.Forms.RadioButton
    Public WithEvents optAuto02 As System.Windows.Forms.RadioButton
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents optSendInfo3 As System.Windows.Forms.RadioButton
    Public WithEvents optSendInfo1 As System.Windows.Forms.RadioButton
    Public WithEvents optSendInfo2 As System.Windows.Forms.RadioButton
    Public WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents dpkApplDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents fraBody4 As System.Windows.Forms.GroupBox
    Friend WithEvents fraBody1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents optCharge3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents btnWrite2 As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblNotify06 As System.Windows.Forms.Label
    Friend WithEvents lblNotify05 As System.Windows.Forms.Label
    Friend WithEvents lblNotify04 As System.Windows.Forms.Label
    Friend WithEvents lblNotify08 As System.Windows.Forms.Label
    Friend WithEvents lblNotify03 As System.Windows.Forms.Label
    Friend WithEvents lblNotify02 As System.Windows.Forms.Label
    Friend WithEvents lblNotify01 As System.Windows.Forms.Label
    Friend WithEvents grpNotify As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotify07 As System.Windows.Forms.Label
    Public WithEvents optSend6 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents txtDetailPayMent As VisUserInterfaceForm.CInputTextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtCountryName2 As VisUserInterfaceForm.CInputTextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents txtCityName2 As VisUserInterfaceForm.CInputTextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtOldRefNo As VisUserInterfaceForm.CInputTextBox
    Friend WithEvents txtBeneName1 As VisUserInterfaceForm.CInputTextBox
    Public WithEvents Label30 As System.Windows.Forms.Label

    ''' <summary>
    ''' MetaControl.xml과 TemplatePreview.xml에 이 양식이 올라 있는 이름
    ''' </summary>
    Public _FormName As String = "ucRemittance"
    ''' <summary>
    ''' 양식 버전 (yyMMddN)
    ''' </summary>
    Public _Version As String = "1905071"
    ''' <summary>
    ''' Empty until OnClear or a successful OnSave sets it, so OpenFolderPath returns an empty
    ''' string before either runs.
    ''' </summary>
    Public DataFilePath As String = ""
    ''' <summary>
    ''' Rebuilt from scratch on every OnInitCheck call, so rules from an earlier call do not
    ''' survive.
    ''' </summary>
    Public MyDefineCheckList As Hashtable
    ''' <summary>
    ''' One processor instance serves every save, so the version, form name, XML data and path set
    ''' on it by OnSave persist between calls.
    ''' </summary>
    Public XmlLoadProcesser As New CXmlLoadProcessor01
    Public listCurrency As PairCollection(Of String, PairCollection(Of String, String))
    Public listCurrency1 As PairCollection(Of String, PairCollection(Of String, String))

    ''' <summary>
    ''' 열기 대화상자가 시작하는 폴더: 문서가 저장된 폴더
    ''' </summary>
    Public ReadOnly Property OpenFolderPath As String
        Get
            ' Only a rooted path yields a folder; for example, "C:\docs\a.sav" gives "C:\docs",
            ' while a relative or empty path falls through to an empty string.
            If Path.IsPathRooted(DataFilePath) Then Return Path.GetDirectoryName(DataFilePath)
            Return ""
        End Get
    End Property

    Private Function GetCustinfo() As CustInfo
        Dim MyCustInfo As CustInfo = Nothing
        Dim MyTopForm As Form = Me.ParentForm
        ' TypeOf is False when ParentForm is Nothing, so a control that is not yet hosted, or is
        ' hosted elsewhere, returns Nothing instead of throwing.
        If TypeOf MyTopForm Is frmUserInterfaceForm Then
            MyCustInfo = CType(MyTopForm, frmUserInterfaceForm).CUST_INFO
        End If
        Return MyCustInfo
    End Function
    ''' <summary>
    ''' 점검 아이템 인터페이스
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function OnInitCheck() As Collections.Hashtable Implements IUIFormStandard.OnInitCheck
        ' Each item code maps to its own PairCollection of attribute-name/value pairs.
        ' Hashtable.Add throws on a repeated key, so every item code added here must be distinct.
        MyDefineCheckList = New Hashtable(250)
        Dim MyPair As New Fenvelix.VisUserInterfaceForm.PairCollection(Of String, String)

        ' The attribute keys are the enum member names as strings, so M10 accepts any character
        ' and is length-checked to at most 60 bytes.
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.ITEM_INPUT_MODE), System.Enum.GetName(GetType(CInputType.InputModeAttrName), CInputType.InputModeAttrName.ANY_CHAR))
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.LENGTH_CHECK), "Y")
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.MAX_BYTE_LENGTH), "60")
        MyDefineCheckList.Add("M10", MyPair)

        ' A fresh collection is needed for each item; reusing MyPair's previous instance would
        ' make the table entries share and overwrite one set of rules.
        MyPair = New Fenvelix.VisUserInterfaceForm.PairCollection(Of String, String)
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.ITEM_INPUT_MODE), System.Enum.GetName(GetType(CInputType.InputModeAttrName), CInputType.InputModeAttrName.ANY_CHAR))
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.LENGTH_CHECK), "Y")
        ' M18 gets the same rules as M10 but with a 50-byte limit, and M44 below gets a 35-byte
        ' limit.
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.MAX_BYTE_LENGTH), "50")
        MyDefineCheckList.Add("M18", MyPair)

        MyPair = New Fenvelix.VisUserInterfaceForm.PairCollection(Of String, String)
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.ITEM_INPUT_MODE), System.Enum.GetName(GetType(CInputType.InputModeAttrName), CInputType.InputModeAttrName.ANY_CHAR))
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.LENGTH_CHECK), "Y")
        MyPair.Add(System.Enum.GetName(GetType(CInputType.CheckItemAttrName), CInputType.CheckItemAttrName.MAX_BYTE_LENGTH), "35")
        MyDefineCheckList.Add("M44", MyPair)

        Return MyDefineCheckList
    End Function

    ''' <summary>
    ''' 초기화버튼 
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function OnClear() As Boolean Implements IUIFormStandard.OnClear
        Dim ReturnedValue As Boolean = False
        ' No is the default button, so pressing Enter leaves the document untouched, and the
        ' method returns False without resetting anything.
        If MessageBox.Show("문서를 초기화 하시겠습니까?", "확인", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Return ReturnedValue
        Dim MyTopForm As Form = Me.ParentForm
        InitalizeFormControls()
        ' Items are disabled after the controls are reset, since InitalizeFormControls enables
        ' every control.
        ALLItem_Enable(False)
        ' A non-empty SaveDir becomes the data path; otherwise the path is built from the title
        ' plus the save extension, or from the form name outside a frmUserInterfaceForm.
        If TypeOf MyTopForm Is frmUserInterfaceForm AndAlso Not String.IsNullOrEmpty(CType(MyTopForm, frmUserInterfaceForm).SaveDir) Then
            DataFilePath = CType(MyTopForm, frmUserInterfaceForm).SaveDir

        Else
            If TypeOf MyTopForm Is frmUserInterfaceForm Then
                ' Only this branch pushes the new path into XmlLoadProcesser and the status bar.
                ' The SaveDir branch and the fallback below update only DataFilePath, which OnSave
                ' later copies into the processor.
                DataFilePath = CType(MyTopForm, frmUserInterfaceForm).ThisApplicationInfo.Title & GlobalConst.C_EXT_SAV
                XmlLoadProcesser._DataFilePath = DataFilePath
                CType(MyTopForm, frmUserInterfaceForm).tsslBottom.Text = DataFilePath
            Else
                DataFilePath = _FormName & GlobalConst.C_EXT_SAV
            End If
        End If

        ReturnedValue = True
        Return ReturnedValue
    End Function
    ''' <summary>
    ''' 저장버튼 
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function OnSave() As Boolean Implements IUIFormStandard.OnSave
        Dim ReturnedValue As Boolean = False
        ' The version, form name and XML payload are loaded onto the processor before SaveXmlData,
        ' because that call writes whatever the processor holds at that moment.
        XmlLoadProcesser._Version = _Version
        XmlLoadProcesser._FormName = _FormName
        XmlLoadProcesser._XMLSaveData = MakeXMLSaveData()

        ' Outside a frmUserInterfaceForm, the form name itself becomes the file name.
        Dim _fileName As String = _FormName
        '임의 양식지NAME
        Dim MyTopForm As Form = Me.ParentForm
        If TypeOf MyTopForm Is frmUserInterfaceForm Then
            Dim Mygf As New GlobalFunction
            Dim _APPfileName As String = ""
            Dim _formfileName As String = ""
            ' Line breaks are stripped from both names before they are compared, so a title that
            ' differs from the status text only by a CRLF still counts as a match.
            _APPfileName = CType(MyTopForm, frmUserInterfaceForm).ThisApplicationInfo.Name.Replace(vbCrLf, "")
            _formfileName = CType(MyTopForm, frmUserInterfaceForm).tsslBottom.Text.Replace(vbCrLf, "")
            ' When the status text still equals the application name, that name is used as the
            ' file title. Otherwise the status text is treated as a path, and only its last
            ' component is kept. Both results pass through FilteringSaveFileTitleName.
            If _APPfileName = _formfileName Then
                _fileName = Mygf.FilteringSaveFileTitleName(_APPfileName)
            Else
                _fileName = Path.GetFileName(_formfileName)
                _fileName = Mygf.FilteringSaveFileTitleName(_fileName)
            End If
            Mygf = Nothing
        End If

        ' The processor starts from the form's current path, and its path is read back after the
        ' call in case SaveXmlData changed it.
        XmlLoadProcesser._DataFilePath = DataFilePath
        If XmlLoadProcesser.SaveXmlData(Nothing, _fileName) Then
            ReturnedValue = True
            ' An empty path after a successful save leaves DataFilePath and the status bar
            ' unchanged, although the method still returns True.
            If Not String.IsNullOrEmpty(XmlLoadProcesser._DataFilePath) Then
                If TypeOf MyTopForm Is frmUserInterfaceForm Then
                    ' The status bar shows the directory, then GlobalConst.C_SEPARATE_DIR, then
                    ' the file name without its extension. A saved path of "C:\docs\a.sav" yields
                    ' "C:\docs" followed by that separator and "a".
                    CType(MyTopForm, frmUserInterfaceForm).tsslBottom.Text = Path.GetDirectoryName(XmlLoadProcesser._DataFilePath) & GlobalConst.C_SEPARATE_DIR & Path.GetFileNameWithoutExtension(XmlLoadProcesser._DataFilePath)
                End If
                DataFilePath = XmlLoadProcesser._DataFilePath
            End If
        End If

        ' True only when SaveXmlData reported success. A failed save leaves DataFilePath and the
        ' status bar as they were.
        Return ReturnedValue
    End Function


End Class
