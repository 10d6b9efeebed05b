' Checks and formats the old reference number when focus leaves txtOldRefNo. A 16-character value
' without hyphens is split into 4, 3 and 9 characters, each part is checked by
' txtOldRefNo_CheckValidate, and the value is rewritten with hyphens. An 18-character value with
' hyphens at positions 4 and 8 is split on the hyphens and each part is checked in place. Any
' other value is rejected with a message and cleared. The check routine picks its rule by the
' segment's length, shows its own message and returns focus to the box, so the Leave handler only
' stops on failure.
Partial Public Class ucRemittance
    Inherits System.Windows.Forms.UserControl
    Implements VisUserInterfaceForm.ITopToolBar
    Implements VisUserInterfaceForm.IUIFormStandard

    Private Sub txtOldRefNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOldRefNo.Leave
        ' For example, "1234ABC123456789" becomes "1234-ABC-123456789", since 4 + 3 + 9 = 16.
        If Me.txtOldRefNo.Text.Length = 16 And Me.txtOldRefNo.Text.Contains("-") = False Then
            Dim szFront As String = Me.txtOldRefNo.Text.Substring(0, 4)
            If txtOldRefNo_CheckValidate(szFront) = False Then
                Exit Sub
            End If

            Dim szMiddle As String = Me.txtOldRefNo.Text.Substring(4, 3)
            If txtOldRefNo_CheckValidate(szMiddle) = False Then
                Exit Sub
            End If

            ' Takes the last 9 characters, so all 16 are covered.
            Dim szEnd As String = Me.txtOldRefNo.Text.Substring(7, 9)
            If txtOldRefNo_CheckValidate(szEnd) = False Then
                Exit Sub
            End If

            Dim szTotal As String = szFront & "-" & szMiddle & "-" & szEnd

            ' This point is reached only if all three parts pass; otherwise the text stays
            ' unformatted and focus is back in the box.
            Me.txtOldRefNo.Clear()
            Me.txtOldRefNo.Text = szTotal

        ElseIf Me.txtOldRefNo.Text.Length = 18 And Me.txtOldRefNo.Text.Contains("-") = True Then
            ' With extra hyphens, Split yields a part whose length is not 3, 4 or 9. For example,
            ' "1234-ABC-12345-789" gives "12345", which clears the box.
            If Me.txtOldRefNo.Text.Substring(4, 1).Equals("-") And Me.txtOldRefNo.Text.Substring(8, 1).Equals("-") Then
                Dim strSplitArray() As String

                strSplitArray = Split(Me.txtOldRefNo.Text, "-")

                For Each item As String In strSplitArray
                    If txtOldRefNo_CheckValidate(item) = False Then
                        Exit Sub
                    End If
                Next
            Else
                MessageBox.Show("거래번호를 확인하여 주시기바랍니다.")
                Me.txtOldRefNo.Clear()
            End If
        Else
            MessageBox.Show("과거 거래번호는 16자리로 입력바랍니다.")
            Me.txtOldRefNo.Clear()
        End If

    End Sub

    Private Function txtOldRefNo_CheckValidate(ByVal text As String) As Boolean
        Dim bResult As Boolean = True

        ' A three-character part fails as soon as one character parses as an Integer, so letters
        ' and other non-digit characters pass.
        If text.Length = 3 Then
            For i As Integer = 0 To text.Length - 1
                Dim szItem As String = text.Substring(i, 1)
                Dim nResult As Integer

                If Integer.TryParse(szItem, nResult) Then
                    MessageBox.Show("중간 3자리는 영문만 입력 가능합니다.")
                    bResult = False
                    Me.txtOldRefNo.Focus()
                    Exit For
                End If
            Next
        ElseIf text.Length = 4 Then
            ' A four-character part passes only if each character parses as an Integer on its own.
            For i As Integer = 0 To text.Length - 1
                Dim szItem As String = text.Substring(i, 1)
                Dim nResult As Integer

                If Integer.TryParse(szItem, nResult) = False Then
                    MessageBox.Show("앞 4자리는 숫자만 입력 가능합니다.")
                    bResult = False
                    Me.txtOldRefNo.Focus()
                    Exit For
                End If
            Next
        ElseIf text.Length = 9 Then
            ' The nine-character part follows the same rule as the four-character part.
            For i As Integer = 0 To text.Length - 1
                Dim szItem As String = text.Substring(i, 1)
                Dim nResult As Integer

                If Integer.TryParse(szItem, nResult) = False Then
                    MessageBox.Show("앞 9자리는 숫자만 입력 가능합니다.")
                    bResult = False
                    Me.txtOldRefNo.Focus()
                    Exit For
                End If
            Next
        Else
            ' Any other length is rejected with no message, and the box is cleared and refocused.
            Me.txtOldRefNo.Clear()
            Me.txtOldRefNo.Focus()
            bResult = False
        End If

        Return bResult

    End Function

End Class
