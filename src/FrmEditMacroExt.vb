''' <summary>
''' Edits a macro that spans several slots, in place. The caller sets ScanCodeEntry before showing
''' the form: the head slot and the slots after it, Nothing past slot 255. The head's Flag holds the
''' type (&amp;H80 Make All Break All, &amp;H90 Sequential at Press) plus the key count; the head
''' holds keys 0 to 4 in USBCode1 to PS2Set3Code, the next slot keys 5 to 10 in all six bytes from
''' Flag on, and the slot after that keys 11 to 14.
''' </summary>
Public Class FrmEditMacroExt
    Public ScanCodeEntry(4) As CFormatAB.CScanCodeEntry

    Private Function KeyBoxes() As ComboBox()
        Return {cboKey0, cboKey1, cboKey2, cboKey3, cboKey4, cboKey5, cboKey6, cboKey7, cboKey8, cboKey9, cboKey10, cboKey11, cboKey12, cboKey13, cboKey14}
    End Function

    ' Key i is byte (i + 1) Mod 6 of slot (i + 1) \ 6, the head's Flag being byte 0 of slot 0.
    Private Shared Function SlotOf(ByVal key As Integer) As Integer
        Return (key + 1) \ 6
    End Function

    ' The key count of the head, 0 when the head is no macro.
    Private Function HeadCount() As Integer
        If (ScanCodeEntry(0).Flag And &HC0) <> &H80 Then Return 0
        Return ScanCodeEntry(0).Flag And &HF
    End Function

    Private Sub FrmEditMacroExt_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim count As Integer = HeadCount()
        Dim isMacro As Boolean = (ScanCodeEntry(0).Flag And &HC0) = &H80
        cboMacroType.SelectedIndex = If(isMacro AndAlso (ScanCodeEntry(0).Flag And &H30) = &H10, 1, 0)
        Dim boxes() As ComboBox = KeyBoxes()
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).BeginUpdate()
            For code As Integer = 0 To FormatABG.SKKeyName.Length - 1
                boxes(i).Items.Add(SKKeyText(code))
            Next
            boxes(i).EndUpdate()
            Dim slot As Integer = SlotOf(i)
            ' Only the slots handed in can hold keys.
            boxes(i).Enabled = ScanCodeEntry(slot) IsNot Nothing
            ' A following slot holds keys of this macro only when the count reaches into it.
            If isMacro AndAlso boxes(i).Enabled AndAlso count >= 6 * slot Then
                boxes(i).SelectedIndex = ScanCodeEntry(slot).ToBytes()((i + 1) Mod 6)
            Else
                boxes(i).SelectedIndex = 0
            End If
        Next
    End Sub

    ''' <summary>Changes reach the slots only on OK.</summary>
    Private Sub FrmEditMacroExt_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim boxes() As ComboBox = KeyBoxes()
        ' The count is the index of the last non-zero key plus one, as FrmEditMacroFunc finds it.
        Dim count As Integer = 0
        For i As Integer = 0 To boxes.Length - 1
            If boxes(i).SelectedIndex > 0 Then count = i + 1
        Next
        ' A following slot is written when the macro reaches into it now or did before, so that a
        ' shortened macro leaves no keys behind.
        Dim oldCount As Integer = HeadCount()
        For slot As Integer = 0 To SlotOf(boxes.Length - 1)
            If ScanCodeEntry(slot) Is Nothing OrElse (count < 6 * slot AndAlso oldCount < 6 * slot) Then Continue For
            Dim data() As Byte = ScanCodeEntry(slot).ToBytes()
            For i As Integer = 0 To boxes.Length - 1
                If SlotOf(i) = slot Then data((i + 1) Mod 6) = CByte(boxes(i).SelectedIndex)
            Next
            ScanCodeEntry(slot).SetBytes(data, 0)
        Next
        ScanCodeEntry(0).Flag = CByte(If(cboMacroType.SelectedIndex = 1, 144, 128) + count)
    End Sub
End Class
