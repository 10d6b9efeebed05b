' Stand-in for the maker's currency text box library (not to be had): a user control holding one right-aligned TextBox that shows an amount with thousands separators.
Public Class CurrencyTextBox
    Inherits UserControl

    Private WithEvents inner As TextBox

    ' Raised from the inner TextBox's KeyPress, with the inner TextBox as sender; e.Handled drops the key.
    Public Shadows Event KeyPress As KeyPressEventHandler

    Public Sub New()
        inner = New TextBox()
        inner.Dock = DockStyle.Fill
        inner.TextAlign = HorizontalAlignment.Right
        Controls.Add(inner)
    End Sub

    ' The largest number of integer digits (kept only).
    Public Property AmountLength As Integer = 13

    ' The number of decimals shown.
    Public Property DecimalLength As Integer = 0

    Public Shadows Property BorderStyle As BorderStyle
        Get
            Return inner.BorderStyle
        End Get
        Set(value As BorderStyle)
            inner.BorderStyle = value
        End Set
    End Property

    ' The amount shown (the inner TextBox's text).
    <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    Public Overrides Property Text As String
        Get
            If inner Is Nothing Then Return ""
            Return inner.Text
        End Get
        Set(value As String)
            If inner IsNot Nothing Then inner.Text = value
        End Set
    End Property

    ' The raw amount: the shown text without thousands separators.
    Public Property CurrencyData As String
        Get
            Return inner.Text.Replace(",", "")
        End Get
        Set(value As String)
            inner.Text = FormatAmount(value)
        End Set
    End Property

    Public WriteOnly Property SetCurrencyData As String
        Set(value As String)
            CurrencyData = value
        End Set
    End Property

    Private Function FormatAmount(value As String) As String
        If String.IsNullOrEmpty(value) Then Return ""
        Dim amount As Decimal
        If Not Decimal.TryParse(value.Replace(",", ""), NumberStyles.Number, CultureInfo.InvariantCulture, amount) Then Return value
        Dim pattern As String = "#,##0"
        If DecimalLength > 0 Then pattern &= "." & New String("0"c, DecimalLength)
        Return amount.ToString(pattern, CultureInfo.InvariantCulture)
    End Function

    Private Sub inner_KeyPress(sender As Object, e As KeyPressEventArgs) Handles inner.KeyPress
        RaiseEvent KeyPress(inner, e)
    End Sub

    Private Sub inner_Leave(sender As Object, e As EventArgs) Handles inner.Leave
        inner.Text = FormatAmount(inner.Text)
    End Sub

    ' Keeps the size the form gives it, also when AutoSize is on.
    Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
        Return Size
    End Function

    Protected Overrides Sub OnGotFocus(e As EventArgs)
        MyBase.OnGotFocus(e)
        inner.Focus()
    End Sub

    Protected Overrides Sub OnBackColorChanged(e As EventArgs)
        MyBase.OnBackColorChanged(e)
        inner.BackColor = BackColor
    End Sub

End Class
