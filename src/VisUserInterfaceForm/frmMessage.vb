Namespace VisUserInterfaceForm
    ''' <summary>
    ''' 출력하는 동안 보이는 작은 창
    ''' </summary>
    Public Class frmMessage
        Inherits Form

        ''' <summary>
        ''' A fixed-size dialog with no control box, so it cannot be closed from its title bar. The
        ''' code that shows it must close it.
        ''' </summary>
        Public Sub New()
            Text = "출력"
            FormBorderStyle = FormBorderStyle.FixedDialog
            ControlBox = False
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(280, 70)
            Controls.Add(New Label With {.Text = "출력 중입니다. 잠시 기다려 주십시오.", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        End Sub
    End Class
End Namespace
