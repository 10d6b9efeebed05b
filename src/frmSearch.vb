''' <summary>
''' A dialog for picking a payment reason, which writes the chosen text into a TextBox named
''' "txtPayReason" found anywhere inside the UserControl passed to the constructor. It has two
''' paths. Clicking the first list copies the item text, minus its leading number, straight into the
''' box and closes. Clicking the second list passes the item's index to PopupMenu, which maps it to
''' a bracketed category and opens CDlgSubSeach with it; the sub-dialog's SelectText then fills the
''' box. All handlers share formControl as the target.
''' </summary>
Public Class frmSearch
    ''' <summary>
    ''' Target container searched for "txtPayReason"; every write below goes through it, and nothing
    ''' else in this form sets it besides the constructor.
    ''' </summary>
    Dim formControl As UserControl

    ''' <summary>
    ''' Use this constructor. The parameterless one leaves formControl as Nothing, and every list
    ''' click would then fail.
    ''' </summary>
    Public Sub New(ByVal formControl As UserControl)
        InitializeComponent()
        Me.formControl = formControl
    End Sub

    ''' <summary>
    ''' Writes sReason into the target box if one exists, then closes. Any runtime error jumps to
    ''' ErrorHandle, is cleared and swallowed, and the form stays open.
    ''' </summary>
    Private Sub CtrlReason(ByRef sReason As String)

        On Error GoTo ErrorHandle

        ' Find with True searches nested child controls too. The length check prevents an index
        ' error on (0) when no control has that name.
        If formControl.Controls.Find("txtPayReason", True).Length > 0 Then
            DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Text = sReason
        End If

        Me.Close()
        ' Exit Sub is needed here so the normal path does not fall through into the error label.
        Exit Sub

ErrorHandle:
        Err.Clear()
    End Sub
    ''' <summary>
    ''' idx is the zero-based index in lvPayReason2, whose displayed numbers start at 7. For
    ''' example, clicking "10. 임차료" gives idx 3, which maps to "&lt;임차료&gt;". Indexes 0 to 26 open
    ''' the sub-dialog, 27 switches to direct entry, and any other value does nothing.
    ''' </summary>
    Public Sub PopupMenu(ByVal idx As Integer)
        Dim sPayReason As String
        ' Nothing acts as the sentinel for "no sub-dialog". Every Case except 27 replaces it.
        sPayReason = Nothing

        Select Case idx

            '-----관련규정이 명확하지않을시에는 직접입력--------------
            Case 0 '증여, 개인송금
                sPayReason = "<증여>"
            Case 1 '여행, 유학경비
                sPayReason = "<여행>"
            Case 2 '운수항목
                sPayReason = "<운수>"
            Case 3 '임차료
                sPayReason = "<임차료>"
            Case 4 '수수료
                sPayReason = "<수수료>"
            Case 5 '지사경비
                sPayReason = "<지사경비>"
            Case 6 '건설용역
                sPayReason = "<건설용역>"
            Case 7 '기술용역 및 특허권
                sPayReason = "<기술용역 및 특허권>"
            Case 8 '정보통신,문화오락 마케팅
                sPayReason = "<정보통신,문화오락 마케팅>"
            Case 9 '임금
                sPayReason = "<임금>"
            Case 10 '기타(잡용역)
                sPayReason = "<기타(잡용역)>"
            Case 11 '투자수익
                sPayReason = "<투자수익>"
            Case 12 '정부거래
                sPayReason = "<정부거래>"
            Case 13 '보험
                sPayReason = "<보험>"
            Case 14 '공공차관
                sPayReason = "<공공차관>"
            Case 15
                sPayReason = "<거주자의 해외예금 및 신탁>"
            Case 16 '거주자의 해외대출
                sPayReason = "<거주자의 해외대출>"
            Case 17 '거주자의 해외차입
                sPayReason = "<거주자의 해외차입>"
            Case 18
                sPayReason = "<거주자의 차입증권 해외발행(외화 및 원화)>"
            Case 19 '거주자의 해외직접투자
                sPayReason = "<거주자의 해외직접투자>"
            Case 20 '거주자의 해외간접투자
                sPayReason = "<거주자의 해외간접투자>"
            Case 21 '거주자의 자산해외매각
                sPayReason = "<거주자의 자산 해외매각>"
            Case 22 '비거주자의 국내직접투자
                sPayReason = "<비거주자의 국내직접투자>"
            Case 23 '비거주자의 국내간접투자
                sPayReason = "<비거주자의 국내간접투자>"
            Case 24  '비거주자의 국내증권발행
                sPayReason = "<비거주자의 국내증권발행>"

            Case 25 '한국은행 자본거래
                sPayReason = "<한국은행 자본거래>"
            Case 26 '기타거래
                sPayReason = "<기타거래>"

            Case 27 '직접입력
                sPayReason = Nothing

                ' Direct entry enables, clears and focuses the box, then closes, but only when the
                ' box exists. sPayReason stays Nothing, so the check below ends the method.
                If formControl.Controls.Find("txtPayReason", True).Length > 0 Then

                    DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Enabled = True
                    DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Text = ""
                    DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Focus()
                    Me.Close()
                End If

        End Select

        ' This ends the method for direct entry and for any idx with no Case.
        If IsNothing(sPayReason) = True Then Exit Sub

        ' The bracketed category string is the sub-dialog's only input.
        Dim ReasonDlg As New CDlgSubSeach(sPayReason)

        ' SelectText is used only when the sub-dialog returns OK with a row chosen. Otherwise the
        ' box keeps its text and this dialog stays open.
        If ReasonDlg.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso Not IsNothing(ReasonDlg.SelectText) Then
            If formControl.Controls.Find("txtPayReason", True).Length > 0 Then
                ' The box is enabled before Focus, since a disabled control cannot take focus.
                DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Enabled = True
                DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Text = ReasonDlg.SelectText
                DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Focus()
                Me.Close()
            End If

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Fills both lists. The item order in itemList2 must match the Case order in PopupMenu, or
    ''' clicks map to the wrong category.
    ''' </summary>
    Private Sub frmSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim itemList1() As String = New String() {"1.  국내이체거래", _
                                                        "2.  사전송금방식 수입대금 송금", _
                                                        "3.  사후송금방식 수입대금 송금", _
                                                        "4.  중계무역으로 인하여 통관이 안되고 수입대금을 지급한 경우", _
                                                        "5.  사전송금방식 수출대금 영수분 반송", _
                                                        "6.  선박, 항공기, 철도차량 관련 영수분 반환"}

        Dim itemList2() As String = New String() {"7.  증여, 개인송금", _
                                                        "8.  여행, 유학경비", _
                                                        "9.  운수항목", _
                                                        "10. 임차료", _
                                                        "11. 수수료", _
                                                        "12. 지사경비", _
                                                        "13. 건설용역", _
                                                        "14. 기술용역 및 특허권", _
                                                        "15. 정보통신,문화오락 마케팅", _
                                                        "16. 임금", _
                                                        "17. 기타(잡용역)", _
                                                        "18. 투자수익", _
                                                        "19. 정부거래", _
                                                        "20. 보험", _
                                                        "21. 공공차관", _
                                                        "22. 거주자의 해외예금 및 신탁", _
                                                        "23. 거주자의 해외대출", _
                                                        "24. 거주자의 해외차입", _
                                                        "25. 거주자의 차입증권 해외발행(외화 및 원화)", _
                                                        "26. 거주자의 해외직접투자", _
                                                        "27. 거주자의 해외간접투자", _
                                                        "28. 거주자의 자산해외매각", _
                                                        "29. 비거주자의 국내직접투자", _
                                                        "30. 비거주자의 국내간접투자", _
                                                        "31. 비거주자의 국내증권발행", _
                                                        "32. 한국은행 자본거래", _
                                                        "33. 기타거래", _
                                                        "34. 직접입력"}

        lvPayReason1.Items.Clear()

        For Each str As String In itemList1
            lvPayReason1.Items.Add(str)
        Next
        ' This makes the single column span the view. It requires a designer-defined column, since
        ' Columns(0) fails without one.
        lvPayReason1.Columns(0).Width = lvPayReason1.Width - 10

        lvPayReason2.Items.Clear()

        For Each str As String In itemList2
            lvPayReason2.Items.Add(str)
        Next
        lvPayReason2.Columns(0).Width = lvPayReason2.Width - 10

    End Sub

    Private Sub lvPayReason2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPayReason2.Click

        ' SelectedItems(0) requires a selected item when the click fires; with none, it throws.
        PopupMenu(lvPayReason2.SelectedItems(0).Index)

    End Sub

    Private Sub lvPayReason1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPayReason1.Click

        Dim pos As Integer
        Dim strItem As String

        ' InStr gives the 1-based position of the first dot, or 0 if there is none. For "1.
        ' 국내이체거래", pos is 2.
        pos = InStr(lvPayReason1.SelectedItems(0).Text, ".")

        strItem = ""

        If pos > 1 Then
            ' With pos 2, Mid starts at character 4, the second of the two spaces, and takes Len -
            ' 3 characters, which is everything to the end. The stray leading space is removed by
            ' Trim below. When pos is 0 or 1, the whole text is used.
            strItem = Mid(lvPayReason1.SelectedItems(0).Text, pos + 2, Len(lvPayReason1.SelectedItems(0).Text) - (pos + 1))
        Else
            strItem = lvPayReason1.SelectedItems(0).Text
        End If

        If formControl.Controls.Find("txtPayReason", True).Length > 0 Then
            ' Trim removes the leftover space from the Mid cut.
            DirectCast(formControl.Controls.Find("txtPayReason", True)(0), TextBox).Text = Trim(strItem)
        End If

        ' The dialog closes even when no target box was found.
        Me.Close()

    End Sub

End Class
