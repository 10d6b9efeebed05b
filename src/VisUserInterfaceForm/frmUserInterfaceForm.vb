Imports System.IO

Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 창 제목(Title)과 상태 표시줄이 처음 보여 주는 이름(Name)
    ''' </summary>
    Public Class CApplicationInfo
        Public Title As String = ""
        Public Name As String = ""
    End Class

    ''' <summary>
    ''' 양식 컨트롤 하나를 담는 창. 툴바 버튼은 ITopToolBar, IUIFormStandard로 양식을 호출한다.
    ''' </summary>
    Public Class frmUserInterfaceForm
        Inherits Form

        ''' <summary>
        ''' Read only in Load, so changing it later does not change the window title or the status
        ''' text.
        ''' </summary>
        Public ThisApplicationInfo As New CApplicationInfo
        Public CUST_INFO As CustInfo
        Public SaveDir As String = ""
        ''' <summary>
        ''' Load sets its first text to ThisApplicationInfo.Name.
        ''' </summary>
        Public tsslBottom As New ToolStripStatusLabel
        ''' <summary>
        ''' Starts hidden and is docked at the bottom, above the status bar.
        ''' </summary>
        Public ucFooter As New ucFooter
        Private tsMain As New ToolStrip
        ''' <summary>
        ''' Must implement both ITopToolBar and IUIFormStandard. ToolButton_Click casts it to both
        ''' on every click, and a missing interface throws InvalidCastException.
        ''' </summary>
        Private ReadOnly formControl As UserControl
        Private closeWithoutAsking As Boolean = False
        ''' <summary>
        ''' True only while SetVisibleCore runs, which includes the Load event on first show.
        ''' </summary>
        Private showing As Boolean = False

        Public Sub New(ByVal hostedControl As UserControl)
            formControl = hostedControl
            ' The width is the hosted control's width plus 30; a control 800 wide gives a client
            ' width of 830. The height is fixed at 700 and the panel scrolls.
            ClientSize = New Size(hostedControl.Width + 30, 700)
            Dim body As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True}
            body.Controls.Add(hostedControl)
            Dim statusBar As New StatusStrip
            statusBar.Items.Add(tsslBottom)
            ucFooter.Dock = DockStyle.Bottom
            ucFooter.Visible = False
            ' Each entry is a Name and a caption. The Name decides the action, so a new button
            ' needs a matching Case in ToolButton_Click.
            Dim buttons As String()() = {New String() {"tsbOpen", "열기"}, New String() {"tsbSave", "저장"}, New String() {"tsbClear", "초기화"},
                                          New String() {"tsbErrorCheck", "오류검증"}, New String() {"tsbPreview", "미리보기"},
                                          New String() {"tsbPrint", "인쇄"}, New String() {"tsbClose", "닫기"}}
            For Each button In buttons
                tsMain.Items.Add(New ToolStripButton(button(1), Nothing, AddressOf ToolButton_Click) With {.Name = button(0)})
            Next
            ' Docking is laid out from the last-added control. The toolbar and status bar take
            ' their edges first, the footer sits above the status bar, and the Fill panel gets the
            ' space left over.
            Controls.Add(body)
            Controls.Add(ucFooter)
            Controls.Add(statusBar)
            Controls.Add(tsMain)
        End Sub

        Private Sub frmUserInterfaceForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            Text = ThisApplicationInfo.Title
            tsslBottom.Text = ThisApplicationInfo.Name
        End Sub

        Private Sub ToolButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim toolBar As ITopToolBar = CType(formControl, ITopToolBar)
            Dim standard As IUIFormStandard = CType(formControl, IUIFormStandard)
            Select Case CType(sender, ToolStripItem).Name
                ' The Boolean results of the form's handlers are ignored.
                Case "tsbOpen" : toolBar.OnOpen()
                Case "tsbSave" : standard.OnSave()
                Case "tsbClear" : standard.OnClear()
                Case "tsbErrorCheck" : toolBar.OnErrorCheck()
                Case "tsbPreview" : toolBar.OnPreview()
                Case "tsbPrint" : toolBar.OnPrint()
                ' Close runs after OnClose whatever it returns. It still asks for confirmation in
                ' FormClosing unless CloseWithoutQuestion was called.
                Case "tsbClose"
                    toolBar.OnClose()
                    Close()
            End Select
        End Sub

        ''' <summary>
        ''' 이후의 닫기는 묻지 않는다.
        ''' </summary>
        Public Sub CloseWithoutQuestion()
            ' Nothing resets this flag, so it stays set for the life of the form.
            closeWithoutAsking = True
        End Sub

        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            ' Surrounds the base call so FormClosing can tell a close raised during showing, such
            ' as one from Load, from a normal close.
            showing = True
            MyBase.SetVisibleCore(value)
            showing = False
        End Sub

        Private Sub frmUserInterfaceForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
            ' A form that closes its window while it loads (the window is still being shown) is closed right after the showing.
            If showing Then
                ' Cancels, then posts Close through the message queue so the showing finishes
                ' first. The posted Close runs FormClosing again with showing False, so the prompt
                ' can still appear.
                e.Cancel = True
                BeginInvoke(New MethodInvoker(AddressOf Close))
                Return
            End If
            ' Skips the prompt for every close reason, including closes started by the
            ' application.
            If closeWithoutAsking Then Return
            If MessageBox.Show("양식을 닫으시겠습니까?", "확인", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then e.Cancel = True
        End Sub

        ''' <summary>
        ''' 페이지 이미지들을 미리보기 창에 보인다. 이미지는 메모리로 읽으므로 호출한 쪽이 바로 파일을 지워도 된다.
        ''' </summary>
        Public Sub DoPreviewPrint(ByVal pages As String())
            Dim preview As New Form With {.Text = ThisApplicationInfo.Title & " - 미리보기", .Size = New Size(880, 900)}
            Dim pageList As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            For Each page As String In pages
                ' Each file is read fully into bytes, so no file lock remains. The MemoryStream is
                ' not disposed because the Image needs its stream open for as long as the Image is
                ' used.
                pageList.Controls.Add(New PictureBox With {.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(page))), .SizeMode = PictureBoxSizeMode.AutoSize})
            Next
            preview.Controls.Add(pageList)
            ' Shown modeless and with no owner, so this method returns at once.
            preview.Show()
        End Sub

        ''' <summary>
        ''' 버전의 MetaControls에 있는 컨트롤마다 값 하나를 컨트롤의 종류에 따라 읽는다.
        ''' </summary>
        Public Function MakeXMLSaveData(ByVal processor As CXmlLoadProcessor01, ByVal control As Control, ByVal formName As String, ByVal version As String) As CXml_META_VALUE
            Dim saveData As New CXml_META_VALUE
            ' Versions is keyed by the NO string, so version must match it exactly. An unknown
            ' version returns an empty result.
            Dim formVersion As CXml_FormVersion = CType(processor._LoadedXMLFormVersionsData.Versions(version), CXml_FormVersion)
            If formVersion Is Nothing Then Return saveData
            For Each metaControl In formVersion.MetaControls
                Dim controlName As String = metaControl.Value.FindByKey("NAME")(0).Value
                ' Controls that are not on the form are left out, so the result can have fewer
                ' values than the version defines.
                Dim found As Control() = control.Controls.Find(controlName, True)
                If found.Length > 0 Then
                    ' Values follow the MetaControls order. Each holds the ID, the current value,
                    ' TYPE and the control name, which LoadXMLData uses to restore the control.
                    saveData.MetaValues.Add(CXml_META_VALUE.MakeMetaValue(metaControl.Key, CXmlLoadProcessor01.GetControlValue(found(0)),
                                                                          metaControl.Value.FindByKey("TYPE")(0).Value, controlName))
                End If
            Next
            Return saveData
        End Function
    End Class

    ''' <summary>
    ''' 양식 아래의 오류 목록. 오류를 누르면 그 컨트롤로 이동한다.
    ''' </summary>
    Public Class ucFooter
        Inherits UserControl

        Public WithEvents lstError As New ListBox With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' Runs parallel to lstError.Items: index i holds the control name for error i, which
        ''' lstError_Click depends on. Clear empties both lists together.
        ''' </summary>
        Private ReadOnly errCtrlNames As New List(Of String)
        ''' <summary>
        ''' The container last passed to FillErrlist. Clicks search for controls within it.
        ''' </summary>
        Private formControl As Control

        Public Sub New()
            Height = 110
            Controls.Add(lstError)
        End Sub

        Public Sub Clear()
            lstError.Items.Clear()
            errCtrlNames.Clear()
        End Sub

        ''' <summary>
        ''' Adds to the list rather than replacing it, so call Clear first to show only new errors.
        ''' An error with code AMT appears as "[AMT] message".
        ''' </summary>
        Public Sub FillErrlist(ByVal errorList As List(Of PairCollection(Of String, String)), ByVal control As Control)
            formControl = control
            For Each errorItem In errorList
                lstError.Items.Add("[" & errorItem.FindByKey(CInputType.Error_list_Item.ErrorCode.ToString)(0).Value & "] " &
                                   errorItem.FindByKey(CInputType.Error_list_Item.Errorstring.ToString)(0).Value)
                errCtrlNames.Add(errorItem.FindByKey(CInputType.Error_list_Item.ErrCtrlName.ToString)(0).Value)
            Next
        End Sub

        Private Sub lstError_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lstError.Click
            ' No item is selected, so nothing is focused.
            If lstError.SelectedIndex < 0 Then Return
            ' The search covers nested controls and focuses the first match. A name with no
            ' matching control does nothing.
            Dim found As Control() = formControl.Controls.Find(errCtrlNames(lstError.SelectedIndex), True)
            If found.Length > 0 Then found(0).Focus()
        End Sub
    End Class
End Namespace
