Imports System.IO
Imports System.Xml

Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 설정 XML(CodeData.xml, MetaControl.xml)을 읽고, 양식의 값을 데이터 파일로 저장하고 다시 읽는다.
    ''' </summary>
    Public Class CXmlLoadProcessor01
        ''' <summary>
        ''' This class keeps form state: _Version, _FormName, _XMLSaveData and _DataFilePath are
        ''' written out together by SaveXmlData.
        ''' </summary>
        Public _Version As String = ""
        Public _FormName As String = ""
        Public _XMLSaveData As New CXml_META_VALUE
        ''' <summary>
        ''' An empty or relative path makes SaveXmlData ask for a file. After a successful save it
        ''' holds the full path that was used, so later saves write straight to it.
        ''' </summary>
        Public _DataFilePath As String = ""
        ''' <summary>
        ''' Filled by LoadXmlVersionedForm. frmUserInterfaceForm.MakeXMLSaveData looks up a version
        ''' here by its number string.
        ''' </summary>
        Public _LoadedXMLFormVersionsData As New CXml_VersionedForm
        ''' <summary>
        ''' Built once for each instance: the XML folder beside the program (DirectoryManager.XML)
        ''' plus MetaControl.xml.
        ''' </summary>
        Public _FilePathXmlVersionedForm As String = Path.Combine(New DirectoryManager().XML, "MetaControl.xml")

        ''' <summary>
        ''' section 요소의 하위 요소마다 CODE 속성을 키로, attributes 속성들을 값으로 돌려준다.
        ''' </summary>
        Public Function LoadXmlSection(ByVal file As String, ByVal section As String, ByVal attributes As String()) As PairCollection(Of String, PairCollection(Of String, String))
            Dim doc As New XmlDocument
            doc.Load(file)
            ' "//" finds the first element with that name anywhere in the document. If there is
            ' none, ReadEntries returns an empty collection. Example: a child with CODE="USD"
            ' NAME="Dollar" and attributes {"NAME"} becomes the key USD with [NAME=Dollar].
            Return ReadEntries(doc.SelectSingleNode("//" & section), "CODE", attributes)
        End Function

        ''' <summary>
        ''' MetaControl.xml에서 양식의 버전들을 읽는다. 파일이나 양식이 없으면 버전이 없는 결과를 돌려준다.
        ''' </summary>
        Public Function LoadXmlVersionedForm(ByVal file As String, ByVal formName As String) As CXml_VersionedForm
            Dim result As New CXml_VersionedForm
            If Not IO.File.Exists(file) Then Return result
            Dim doc As New XmlDocument
            doc.Load(file)
            ' Only the first FORM with a matching NAME is used. Without one, the result has an
            ' empty FormName and no versions.
            Dim formNode As XmlNode = doc.SelectSingleNode("//FORM[@NAME='" & formName & "']")
            If formNode Is Nothing Then Return result
            result.FormName = formName
            For Each versionNode As XmlElement In formNode.SelectNodes("VERSION")
                Dim formVersion As New CXml_FormVersion
                ' Each child element of VERSION becomes one control definition, keyed by its ID.
                formVersion.MetaControls = ReadEntries(versionNode, "ID", New String() {"NAME", "TYPE", "DEFAULT"})
                ' Keys are the NO attribute as a string, so lookups must use the same string ("1",
                ' not 1). A repeated NO replaces the earlier version.
                result.Versions(versionNode.GetAttribute("NO")) = formVersion
            Next
            Return result
        End Function

        Private Shared Function ReadEntries(ByVal parent As XmlNode, ByVal keyAttribute As String, ByVal attributes As String()) As PairCollection(Of String, PairCollection(Of String, String))
            Dim entries As New PairCollection(Of String, PairCollection(Of String, String))
            If parent Is Nothing Then Return entries
            ' "*" selects only direct child elements. An attribute that is absent reads as an
            ' empty string, so every name in attributes is present in values.
            For Each entry As XmlElement In parent.SelectNodes("*")
                Dim values As New PairCollection(Of String, String)
                For Each attributeName As String In attributes
                    values.Add(attributeName, entry.GetAttribute(attributeName))
                Next
                ' Repeated key values are all kept in document order, because PairCollection
                ' allows duplicate keys.
                entries.Add(entry.GetAttribute(keyAttribute), values)
            Next
            Return entries
        End Function

        ''' <summary>
        ''' 목록의 컨트롤마다 기본값을 넣는다. 기본값이 없으면 비운다.
        ''' </summary>
        Public Shared Sub SetFormControlDefaultValues(ByVal control As Control, ByVal MetaControls As PairCollection(Of String, PairCollection(Of String, String)))
            For Each metaControl In MetaControls
                ' The search covers nested controls. Only the first control with the name is set,
                ' and a name with no control is skipped. An empty DEFAULT clears the control
                ' through SetControlValue; a date picker is set to today.
                Dim found As Control() = control.Controls.Find(metaControl.Value.FindByKey("NAME")(0).Value, True)
                If found.Length > 0 Then SetControlValue(found(0), metaControl.Value.FindByKey("DEFAULT")(0).Value)
            Next
        End Sub

        ''' <summary>
        ''' 경로가 전체 경로가 아니면 fileName을 제안하는 저장 대화상자를 띄우고, 전체 경로면 그 파일에 바로 저장한다. 취소하거나 쓸 수 없으면 False.
        ''' </summary>
        Public Function SaveXmlData(ByVal owner As IWin32Window, ByVal fileName As String) As Boolean
            Dim targetPath As String = _DataFilePath
            If String.IsNullOrEmpty(targetPath) OrElse Not Path.IsPathRooted(targetPath) Then
                Using dialog As New SaveFileDialog
                    dialog.Filter = C_STRING_FILTER_READONLY
                    dialog.FileName = fileName
                    ' Cancel returns False and leaves _DataFilePath unchanged.
                    If dialog.ShowDialog(owner) <> DialogResult.OK Then Return False
                    targetPath = dialog.FileName
                End Using
            End If
            Try
                ' No callbacks are passed, so only _XMLSaveData.MetaValues is written.
                SaveXMLDataFile(targetPath, _FormName, _Version, _XMLSaveData.MetaValues, Nothing)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                MessageBox.Show("파일을 저장할 수 없습니다." & vbCrLf & vbCrLf & targetPath & vbCrLf & ex.Message, "확인", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            ' Set only after the write succeeds. If a write to a path chosen in the dialog fails,
            ' the next save shows the dialog again.
            _DataFilePath = targetPath
            Return True
        End Function

        ''' <summary>
        ''' 콜백마다 값을 더한 뒤 양식의 값들을 데이터 파일로 쓴다.
        ''' </summary>
        Public Shared Sub SaveXMLDataFile(ByVal filePath As String, ByVal formName As String, ByVal version As String,
                                          ByVal metaValues As List(Of PairCollection(Of String, String)),
                                          ByVal callbacks As List(Of IUIFormStandard.MyDataAddFileSaveCallBack))
            ' This is a new outer list, so callbacks can add entries without changing the caller's
            ' list. The inner pair collections are the same objects.
            Dim values As New List(Of PairCollection(Of String, String))(metaValues)
            If callbacks IsNot Nothing Then
                For Each callback In callbacks
                    callback(values)
                Next
            End If
            Dim doc As New XmlDocument
            Dim root As XmlElement = doc.CreateElement("DOCUMENT")
            root.SetAttribute("FORM", formName)
            root.SetAttribute("VERSION", version)
            doc.AppendChild(doc.CreateXmlDeclaration("1.0", "utf-8", Nothing))
            doc.AppendChild(root)
            ' Each value becomes one META element whose attributes are its pairs. SetAttribute
            ' replaces, so a repeated key keeps only its last value.
            For Each metaValue In values
                Dim element As XmlElement = doc.CreateElement("META")
                For Each pair In metaValue
                    element.SetAttribute(pair.Key, pair.Value)
                Next
                root.AppendChild(element)
            Next
            ' Save overwrites an existing file at filePath.
            doc.Save(filePath)
        End Sub

        ''' <summary>
        ''' 저장한 값을 컨트롤에 다시 넣는다. 선택 버튼, 체크박스와 통화를 먼저 넣고 (chgFrm과 통화 변경이 칸을 비우므로) 나머지를 넣는다.
        ''' 파일이 없거나 XML이 아니거나 다른 양식의 문서면 Nothing.
        ''' </summary>
        Public Function LoadXMLData(ByVal filePath As String, ByVal control As Control, ByVal formName As String, ByVal version As String) As CXml_META_VALUE
            Dim doc As New XmlDocument
            Try
                ' A missing file or malformed XML leaves the document empty, which leads to the
                ' not-this-form message below.
                If File.Exists(filePath) Then doc.Load(filePath)
            Catch ex As XmlException
                doc.RemoveAll()
            End Try
            ' Only the FORM attribute is compared with formName.
            If doc.DocumentElement Is Nothing OrElse doc.DocumentElement.GetAttribute("FORM") <> formName Then
                MessageBox.Show("이 양식의 문서가 아닙니다." & vbCrLf & vbCrLf & filePath, "확인", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If
            Dim loaded As New CXml_META_VALUE
            For Each element As XmlElement In doc.DocumentElement.SelectNodes("META")
                ' MakeMetaValue always builds the pairs in the order ID, VALUE, TYPE, NAME. The
                ' index lookups below depend on this: (1) is VALUE and (3) is NAME.
                loaded.MetaValues.Add(CXml_META_VALUE.MakeMetaValue(element.GetAttribute("ID"), element.GetAttribute("VALUE"), element.GetAttribute("TYPE"), element.GetAttribute("NAME")))
            Next
            ' In the first pass (True), only radio buttons, check boxes and combo boxes are set,
            ' because isChoice = firstPass. The second pass sets all other controls.
            For Each firstPass As Boolean In {True, False}
                For Each metaValue In loaded.MetaValues
                    ' Only the first control with the saved name is restored. Names that are not
                    ' on the form are skipped.
                    Dim found As Control() = control.Controls.Find(metaValue(3).Value, True)
                    If found.Length = 0 Then Continue For
                    Dim isChoice As Boolean = TypeOf found(0) Is RadioButton OrElse TypeOf found(0) Is CheckBox OrElse TypeOf found(0) Is ComboBox
                    If isChoice = firstPass Then SetControlValue(found(0), metaValue(1).Value)
                Next
            Next
            Return loaded
        End Function

        Friend Shared Sub SetControlValue(ByVal target As Control, ByVal value As String)
            If TypeOf target Is RadioButton Then
                ' Only the exact string "Y" checks the control. Anything else, such as "y" or an
                ' empty string, unchecks it.
                CType(target, RadioButton).Checked = (value = "Y")
            ElseIf TypeOf target Is CheckBox Then
                CType(target, CheckBox).Checked = (value = "Y")
            ElseIf TypeOf target Is ComboBox Then
                ' Selects the item whose bound value equals the string. This depends on the
                ' combo's ValueMember binding.
                CType(target, ComboBox).SelectedValue = value
            ElseIf TypeOf target Is DateTimePicker Then
                ' Dates are stored as 8-digit year-month-day strings, the same format
                ' GetControlValue writes. An empty string gives today, and any other format throws
                ' FormatException.
                CType(target, DateTimePicker).Value = If(value = "", Today, Date.ParseExact(value, "yyyyMMdd", Nothing))
            Else
                target.Text = value
            End If
        End Sub

        Friend Shared Function GetControlValue(ByVal source As Control) As String
            If TypeOf source Is RadioButton Then
                ' The check state is stored as "Y" or "N", the strings SetControlValue reads back.
                Return If(CType(source, RadioButton).Checked, "Y", "N")
            ElseIf TypeOf source Is CheckBox Then
                Return If(CType(source, CheckBox).Checked, "Y", "N")
            ElseIf TypeOf source Is ComboBox Then
                ' Stores the combo's bound value, not the text it shows.
                Return CStr(CType(source, ComboBox).SelectedValue)
            ElseIf TypeOf source Is DateTimePicker Then
                Return CType(source, DateTimePicker).Value.ToString("yyyyMMdd")
            End If
            ' Any other control, including text boxes, stores its Text unchanged.
            Return source.Text
        End Function
    End Class
End Namespace
