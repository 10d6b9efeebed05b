Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's windows as Sub Main does, and plays the user: clicks, typing and answers to dialogs.
''' </summary>
Public Module Ui
    Public ReadOnly CustInfoFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "CustInfo.xml")

    ''' <summary>frmMDIMain with the stand-in profile, shown: it opens a new remittance window.</summary>
    Public Function StartProgram(Optional ByVal saveDir As String = "") As frmMDIMain
        Dim main As New frmMDIMain
        main.CUST_INFO = Program.LoadCustInfo(CustInfoFile)
        main.SaveDir = saveDir
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The remittance form in the MDI child window that was opened last.</summary>
    Public Function Remittance(ByVal main As frmMDIMain) As ucRemittance
        Return FindAll(Of ucRemittance)(main.MdiChildren.Last()).First()
    End Function

    Public Function Window(ByVal form As ucRemittance) As frmUserInterfaceForm
        Return CType(form.ParentForm, frmUserInterfaceForm)
    End Function

    Public Function FindAll(Of T As Control)(ByVal parent As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then found.Add(CType(child, T))
            found.AddRange(FindAll(Of T)(child))
        Next
        Return found
    End Function

    ''' <summary>Presses a toolbar button of the window by its text.</summary>
    Public Sub Toolbar(ByVal form As ucRemittance, ByVal buttonText As String)
        FindAll(Of ToolStrip)(Window(form)).SelectMany(Function(bar) bar.Items.Cast(Of ToolStripItem)()).First(Function(item) item.Text = buttonText).PerformClick()
    End Sub

    ''' <summary>Raises a control's event as Windows Forms does, through its protected On... method.</summary>
    Public Sub Raise(ByVal target As Control, ByVal onMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>Types text into a box key by key: the key goes in unless a KeyPress handler takes it.</summary>
    Public Sub TypeKeys(ByVal box As TextBox, ByVal text As String)
        For Each key As Char In text
            Dim e As New KeyPressEventArgs(key)
            Raise(box, "OnKeyPress", e)
            If Not e.Handled Then box.AppendText(key)
        Next
    End Sub

    ''' <summary>Selects a row of a list and clicks it.</summary>
    Public Sub ClickRow(ByVal list As ListView, ByVal index As Integer)
        list.Items(index).Selected = True
        Raise(list, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs the action and answers each modal window it opens, in order: a String presses the button with that text
    ''' (in a file dialog, a path is typed as the file name and confirmed), an Action(Of Form) does what a user does there.
    ''' Gives the texts of the message boxes shown.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ParamArray answers As Object()) As List(Of String)
        Dim messages As New List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim lastAnswered As Form = Nothing
        Using timer As New Timer With {.Interval = 150}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    If dialog Is Nothing OrElse dialog Is lastAnswered OrElse pending.Count = 0 Then Return
                    lastAnswered = dialog
                    Dim answer As Object = pending.Dequeue()
                    Dim messageText As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If messageText IsNot Nothing Then messages.Add(CStr(messageText.GetValue(dialog)))
                    dialog.BeginInvoke(New MethodInvoker(Sub() AnswerDialog(dialog, answer)))
                End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function

    Private Sub AnswerDialog(ByVal dialog As Form, ByVal answer As Object)
        If TypeOf answer Is Action(Of Form) Then
            CType(answer, Action(Of Form)).Invoke(dialog)
            Return
        End If
        Dim text As String = CStr(answer)
        If text.Contains("/") Then
            FindAll(Of ComboBox)(dialog).First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = text
            text = If(dialog.Text = "Save As", "Save", "Open")
        End If
        FindAll(Of Button)(dialog).First(Function(b) b.Text = text).PerformClick()
    End Sub
End Module
