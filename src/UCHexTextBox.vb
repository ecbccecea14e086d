''' <summary>
''' A hex number box: Value shows as upper-case hex, and what the user types is read back into
''' Value as hex. An empty box is 0, and a character that is not hex is not taken.
''' </summary>
Public Class UCHexTextBox
    Inherits TextBox

    Public Sub New()
        CharacterCasing = CharacterCasing.Upper
    End Sub

    Public Property Value As Long
        Get
            Dim v As Long
            Long.TryParse(Text, Globalization.NumberStyles.AllowHexSpecifier, Nothing, v)
            Return v
        End Get
        Set(ByVal v As Long)
            Text = Hex(v)
        End Set
    End Property

    Private Sub UCHexTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Control characters (Backspace, Ctrl+C, Ctrl+V) still work.
        If Not Char.IsControl(e.KeyChar) AndAlso Not Uri.IsHexDigit(e.KeyChar) Then e.Handled = True
    End Sub
End Class
