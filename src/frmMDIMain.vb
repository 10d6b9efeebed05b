''' <summary>
''' 주 창 (MDI). 시작하면 새 해외송금신청서 창을 연다.
''' </summary>
Public Class frmMDIMain
    Inherits Form

    Public CUST_INFO As CustInfo
    Public SaveDir As String = ""

    Public Sub New()
        Text = "FENVELIX"
        IsMdiContainer = True
        Size = New Size(1000, 800)
    End Sub

    Private Sub frmMDIMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The startup window gets no file path, so ClearDataFileName falls back to SaveDir, or to
        ' the window title plus the save extension when SaveDir is empty.
        OpenRemittanceWindow().ClearDataFileName()
    End Sub

    Private Function OpenRemittanceWindow() As ucRemittance
        Dim remittance As New ucRemittance
        Dim window As New frmUserInterfaceForm(remittance)
        window.MdiParent = Me
        window.CUST_INFO = CUST_INFO
        window.SaveDir = SaveDir
        window.ThisApplicationInfo.Title = "해외송금신청서"
        window.ThisApplicationInfo.Name = "해외송금신청서"
        window.Show()
        Return remittance
    End Function

    ''' <summary>
    ''' 열기 대화상자에서 고른 문서를 새 창에 연다.
    ''' </summary>
    Public Sub DocOpenFile(ByVal folder As String)
        Using dialog As New OpenFileDialog
            dialog.Filter = C_STRING_FILTER_READONLY
            dialog.InitialDirectory = folder
            dialog.Title = "열기"
            ' Cancelling returns before any window is created.
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            Dim remittance As ucRemittance = OpenRemittanceWindow()
            ' A failed load closes the empty window that was just opened, calling
            ' CloseWithoutQuestion before Close, the same order InitalizeFormControls uses.
            If remittance.LoadXMLData(dialog.FileName) Is Nothing Then
                CType(remittance.ParentForm, frmUserInterfaceForm).CloseWithoutQuestion()
                remittance.ParentForm.Close()
                Return
            End If
            ' Only after a successful load does the chosen file become the window's data file
            ' path.
            remittance.ClearDataFileName(dialog.FileName)
        End Using
    End Sub
End Class
