' Shows or prints the image files listed for a form in a template-preview XML file. previewImage
' looks up the user control's parent form, and only when it is a frmUserInterfaceForm does it get
' the file list from LoadPreviewTemplate. It then either passes the list to that form's
' DoPreviewPrint or, after a Yes answer, runs VisImagePrint.exe once per image. The module fields
' oDM and TemplatePreivewFile are created at the start of previewImage and set to Nothing at its
' end, so LoadPreviewTemplate relies on oDM having been created first.
Imports System.Drawing.Printing
Imports System.Xml
Imports FENVELIX.VisUserInterfaceForm
Module TemplatePreivew
    Private oDM As DirectoryManager
    Private TemplatePreivewFile As FileControl
    Public Enum PrintViewMode
        MODE_PRINT = 1
        MODE_PREVIEW = 2
    End Enum

    ''' <summary>
    ''' 이미지뷰어를 통해 템플릿을 미리보기로 호출함.
    ''' </summary>
    ''' <param name="ucUserControl"></param>
    ''' <param name="FormName"></param>
    ''' <param name="PrintMode"></param>
    ''' <remarks></remarks>
    Public Sub previewImage(ByVal ucUserControl As System.Windows.Forms.UserControl, ByVal FormName As String, ByVal PrintMode As PrintViewMode)
        Dim strTitle As String = ""

        'USER-CONTROL 이 속한 폼을 찾아냄.
        Dim oParentForm As Form = ucUserControl.ParentForm

        ' A PrinterSettings created without a printer name refers to the default printer, and that
        ' name is passed to the print tool.
        Dim prtCurrentPrinter As New PrinterSettings
        oDM = New DirectoryManager
        TemplatePreivewFile = New FileControl

        oDM.ProgramName = Application.ProductName
        ' If the parent form is Nothing or of another type, nothing is shown or printed and the
        ' fields are simply cleared.
        If TypeOf oParentForm Is frmUserInterfaceForm Then
            Dim oUIF As frmUserInterfaceForm = oParentForm

            strTitle = oUIF.ThisApplicationInfo.Title

            Dim PreviewList As String() = LoadPreviewTemplate(FormName)
            If PrintMode = PrintViewMode.MODE_PREVIEW Then
                oUIF.DoPreviewPrint(PreviewList)
            Else
                ' Button2 (No) is the default, so pressing Enter cancels printing.
                If MessageBox.Show("출력하시겠습니까?", "확인", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Dim strCommandLine As String
                    For i As Integer = 0 To PreviewList.Length - 1
                        ' Every argument is quoted, e.g. "C:\img\a.png" "PrinterX" "Title" "1", so
                        ' paths and names with spaces stay whole.
                        strCommandLine = """" & PreviewList(i) & """ """ & prtCurrentPrinter.PrinterName & """ """ & strTitle & """ ""1"""
                        TemplatePreivewFile.ExecuteStandardOutputReadLine(oDM.APP32 & "\VisImagePrint.exe", strCommandLine)
                        ' Lets the UI process pending messages between images.
                        Application.DoEvents()
                    Next
                End If
            End If
        End If

        prtCurrentPrinter = Nothing
        oDM = Nothing
        TemplatePreivewFile = Nothing
    End Sub

    ''' <summary>
    '''  템플릿 미리보기 설정을 로드함.
    ''' </summary>
    ''' <param name="FormName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function LoadPreviewTemplate(ByVal FormName As String) As String()
        Dim xdTempPreview As New XmlDocument
        Dim xnlTempFileList As XmlNodeList
        Dim strFileName As String
        ' Starts as a zero-length array, so the caller always gets an array and never Nothing.
        Dim strFileList(-1) As String
        Dim k As Integer = -1

        Try
            xdTempPreview.Load(oDM.XML & GlobalConst.C_SEPARATE_DIR & GlobalConst.C_FILE_TEMPLATE_PREVIEW)

            ' Matches every PREVIEW_ element for this form under any TEMPLATE element, e.g.
            ' FormName "ABC" gives //TEMPLATE//PREVIEW_ABC; several matches are all collected in
            ' document order.
            xnlTempFileList = xdTempPreview.SelectNodes("//TEMPLATE//PREVIEW_" & FormName)

            If xnlTempFileList.Count > 0 Then
                k = -1
                For i As Integer = 0 To xnlTempFileList.Count - 1
                    ' Each child element of a matched node stands for one image, named by its NAME
                    ' attribute.
                    For Each xeInfo As XmlElement In xnlTempFileList(i)
                        strFileName = xeInfo.GetAttribute("NAME")

                        ' Each entry grows the array by one, so with no match or a load error
                        ' the result is empty.
                        k = k + 1
                        ReDim Preserve strFileList(k)

                        ' Joins the image directory and the file name, e.g. IMAGE & separator &
                        ' "a.png".
                        strFileList(k) = oDM.IMAGE & GlobalConst.C_SEPARATE_DIR & strFileName
                    Next
                Next
            End If

        Catch ex As Exception
            ' After showing the error, the function still returns the paths gathered before the
            ' failure.
            MessageBox.Show(ex.Message, "오류", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        xdTempPreview = Nothing
        xnlTempFileList = Nothing
        Return strFileList
    End Function

End Module
