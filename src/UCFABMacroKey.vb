''' <summary>
''' A user control that shows one entry of FormatABG's scan-code table, using the control's Tag as
''' the table index, and opens an editor for it. Load stacks the four display panels at the macro
''' panel's position. LoadData then decodes the entry's Flag byte to choose a key type, fills that
''' layout's labels and makes only that panel visible. Both edit buttons open modal editors on table
''' entries. After OK they re-run LoadData and raise DefinitionChanged. Tag must hold a numeric
''' index and FormatABG must be set before anything is shown.
''' </summary>
Public Class UCFABMacroKey
    Private IsInInit As Boolean

#Region "Property"

    Public Enum eKeyType
        NormalKey = 0
        MacroKey = 1
        FunctionKey = 2
        NumlockShiftKey = 3
        ExtMacroKey = 4
        ExtMacroCont = 5
    End Enum

    ''' <summary>
    ''' LoadData assigns this in the continuation, function, macro and numlock-shift branches; the
    ''' normal branch and an unknown macro kind leave the earlier value in place.
    ''' </summary>
    Public KeyType As eKeyType

    ''' <summary>
    ''' Raised only after an editor dialog returns OK and this control has reloaded its own display.
    ''' </summary>
    Public Event DefinitionChanged As EventHandler
#End Region


    Private Sub UCFABMacroKey_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' All panels share one location, so showing a different layout is only a matter of
        ' toggling Visible; this must run before LoadData picks a panel.
        pnlFunction.Left = pnlMacro.Left : pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left : pnlNormal.Top = pnlMacro.Top
        pnlNumlockShift.Left = pnlMacro.Left : pnlNumlockShift.Top = pnlMacro.Top
        LoadData()
    End Sub


    Public Sub LoadData()
        ' Without a Tag there is no table index, so the labels keep whatever they held before.
        If Me.Tag Is Nothing Then Return
        Try
            ' Reset on every call because the continuation branch hides both buttons; without
            ' this, a reused control would keep them hidden after its entry changed type.
            btnEdit.Visible = True
            btnExtMacro.Visible = True
            If FormatABG Is Nothing Then Return

            lblSKeyName.Text = "Key " + Me.Tag + " (" + FormatABG.SKKeyName(Me.Tag) + ")"

            Dim scanEntry As CFormatAB.CScanCodeEntry = FormatABG.ScanCodeTable(CInt(Me.Tag))

            ' Check ext macro cont
            If CInt(Me.Tag) >= 1 Then
                ' An entry counts as a continuation when the previous entry's Flag has top bits 10
                ' with a low nibble of 6 or more. Example: Tag 5 and entry 4 Flag &H87 gives &H80
                ' and 7, so entry 5 is a continuation.
                Dim headEntry As CFormatAB.CScanCodeEntry = FormatABG.ScanCodeTable(CInt(Me.Tag) - 1)
                If (headEntry.Flag And &HC0) = &H80 AndAlso (headEntry.Flag And &HF) >= 6 Then
                    ' ext macro cont
                    lblMacro.Text = "Cont   " + FormatABG.SKKeyName(scanEntry.Flag)
                    ' A continuation entry has no header byte of its own, so Flag and all five
                    ' code bytes are shown as key names; there is nothing to edit, hence the
                    ' hidden buttons.
                    lblKey0.Text = FormatABG.SKKeyName(scanEntry.USBCode1)
                    lblKey1.Text = FormatABG.SKKeyName(scanEntry.USBCode0)
                    lblKey2.Text = FormatABG.SKKeyName(scanEntry.PS2Set1Code)
                    lblKey3.Text = FormatABG.SKKeyName(scanEntry.PS2Set2Code)
                    lblKey4.Text = FormatABG.SKKeyName(scanEntry.PS2Set3Code)
                    KeyType = eKeyType.ExtMacroCont
                    btnEdit.Visible = False
                    btnExtMacro.Visible = False
                    pnlFunction.Visible = False : pnlMacro.Visible = True : pnlNumlockShift.Visible = False : pnlNormal.Visible = False
                    Exit Sub
                End If
            End If
            If CInt(Me.Tag) >= 2 Then
                ' Same test two entries back with a low nibble of 12 or more. Example: entry 3
                ' Flag &H8C has low nibble 12, so entry 5 is also a continuation.
                Dim headEntry As CFormatAB.CScanCodeEntry = FormatABG.ScanCodeTable(CInt(Me.Tag) - 2)
                If (headEntry.Flag And &HC0) = &H80 AndAlso (headEntry.Flag And &HF) >= 12 Then
                    ' ext macro cont
                    lblMacro.Text = "Cont   " + FormatABG.SKKeyName(scanEntry.Flag)
                    lblKey0.Text = FormatABG.SKKeyName(scanEntry.USBCode1)
                    lblKey1.Text = FormatABG.SKKeyName(scanEntry.USBCode0)
                    lblKey2.Text = FormatABG.SKKeyName(scanEntry.PS2Set1Code)
                    lblKey3.Text = FormatABG.SKKeyName(scanEntry.PS2Set2Code)
                    lblKey4.Text = FormatABG.SKKeyName(scanEntry.PS2Set3Code)
                    KeyType = eKeyType.ExtMacroCont
                    btnEdit.Visible = False
                    btnExtMacro.Visible = False
                    pnlFunction.Visible = False : pnlMacro.Visible = True : pnlNumlockShift.Visible = False : pnlNormal.Visible = False
                    Exit Sub
                End If
            End If

            ' The top two bits of Flag choose the layout: 01 function, 10 macro, 11 numlock-shift,
            ' and 00 falls through to the normal layout.
            If (scanEntry.Flag And &HC0) = &H40 Then
                ' Function Key
                KeyType = eKeyType.FunctionKey
                lblControl.Text = Hex(scanEntry.USBCode1)
                If FormatABG.SKFuncName(scanEntry.USBCode0) IsNot Nothing Then
                    lblFunc0.Text = FormatABG.SKFuncName(scanEntry.USBCode0)
                Else
                    ' A code with no function name is shown as "null" plus its hex value, e.g.
                    ' &H3F gives "null3F".
                    lblFunc0.Text = "null" + Hex(scanEntry.USBCode0)
                End If
                lblFunc1.Text = scanEntry.PS2Set1Code.ToString
                If FormatABG.SKFuncName(scanEntry.PS2Set2Code) IsNot Nothing Then
                    lblFunc2.Text = FormatABG.SKFuncName(scanEntry.PS2Set2Code)
                Else
                    lblFunc2.Text = "null" + Hex(scanEntry.PS2Set2Code)
                End If
                lblFunc3.Text = scanEntry.PS2Set3Code.ToString

                pnlFunction.Visible = True : pnlMacro.Visible = False : pnlNumlockShift.Visible = False : pnlNormal.Visible = False
            ElseIf (scanEntry.Flag And &HC0) = &H80 Then
                ' Flag Key
                Select Case scanEntry.Flag And &H30
                    ' Bits 4–5 of Flag choose the macro kind; &H20 and &H30 show "Unknown" but
                    ' still fill the key labels and the macro panel.
                    Case &H0
                        KeyType = eKeyType.MacroKey
                        lblMacro.Text = "Macro"
                    Case &H10
                        KeyType = eKeyType.MacroKey
                        lblMacro.Text = "SeqMacro"
                    Case Else
                        lblMacro.Text = "Unknown"
                End Select
                lblKey0.Text = FormatABG.SKKeyName(scanEntry.USBCode1)
                lblKey1.Text = FormatABG.SKKeyName(scanEntry.USBCode0)
                lblKey2.Text = FormatABG.SKKeyName(scanEntry.PS2Set1Code)
                lblKey3.Text = FormatABG.SKKeyName(scanEntry.PS2Set2Code)
                lblKey4.Text = FormatABG.SKKeyName(scanEntry.PS2Set3Code)

                pnlFunction.Visible = False : pnlMacro.Visible = True : pnlNumlockShift.Visible = False : pnlNormal.Visible = False
            ElseIf (scanEntry.Flag And &HC0) = &HC0 Then
                ' SW switch key
                KeyType = eKeyType.NumlockShiftKey
                ' Only the first two code bytes are used here: one name for the off state and one
                ' for the on state.
                lblNumlockShiftOffKey.Text = FormatABG.SKKeyName(scanEntry.USBCode1)
                lblNumlockShiftOnKey.Text = FormatABG.SKKeyName(scanEntry.USBCode0)

                pnlFunction.Visible = False : pnlMacro.Visible = False : pnlNumlockShift.Visible = True : pnlNormal.Visible = False
            Else
                ' For a normal key, the top two bits of USBCode1 pick the page label and its low
                ' nibble is joined to USBCode0. Example: USBCode1 &H47 and USBCode0 &H2A give "Pg1
                ' - 72A". Hex does not pad, so USBCode0 = 5 would appear as "5".
                lblNormalControl.Text = Hex(scanEntry.Flag)
                Select Case scanEntry.USBCode1 And &HC0
                    Case &H0
                        lblUSBCode.Text = "Pg7"
                    Case &H40
                        lblUSBCode.Text = "Pg1"
                    Case &H80
                        lblUSBCode.Text = "PgC"
                    Case Else
                        lblUSBCode.Text = "Pg?"
                End Select
                lblUSBCode.Text = lblUSBCode.Text + " - " + Hex(scanEntry.USBCode1 And &HF) + Hex(scanEntry.USBCode0)
                Select Case scanEntry.PS2Set1Code And &HC0
                    Case &H0
                        lblPS2Set1Code.Text = "Pg7"
                    Case &H40
                        lblPS2Set1Code.Text = "Pg1"
                    Case &H80
                        lblPS2Set1Code.Text = "PgC"
                    Case Else
                        lblPS2Set1Code.Text = "Pg?"
                End Select
                ' Bit 4 of PS2Set1Code adds "Dis-" and "I2C-" is always prefixed. Example:
                ' PS2Set1Code &H52 with PS2Set3Code &H10 gives "I2C-Dis-Pg1 - 210".
                If (scanEntry.PS2Set1Code And &H10) = &H10 Then lblPS2Set1Code.Text = "Dis-" + lblPS2Set1Code.Text
                lblPS2Set1Code.Text = "I2C-" + lblPS2Set1Code.Text
                lblPS2Set1Code.Text = lblPS2Set1Code.Text + " - " + Hex(scanEntry.PS2Set1Code And &HF) + Hex(scanEntry.PS2Set3Code)
                ' Bit 3 of Flag marks an extended set-2 code, displayed with an "E0 " prefix.
                If (scanEntry.Flag And &H8) <> 0 Then
                    lblPS2Set2Code.Text = "E0 " + Hex(scanEntry.PS2Set2Code)
                Else
                    lblPS2Set2Code.Text = Hex(scanEntry.PS2Set2Code)
                End If
                ' PS2Set3Code is already shown as part of the set-1 label, so its own label is
                ' cleared.
                lblPS2Set3Code.Text = ""
                pnlFunction.Visible = False : pnlMacro.Visible = False : pnlNumlockShift.Visible = False : pnlNormal.Visible = True
            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        Dim frm As New FrmEditMacroFunc
        frm.ScanCodeEntry = FormatABG.ScanCodeTable(Me.Tag)

        ' A Flag high nibble of 9 with a low nibble above 5 sends the edit to the multi-entry
        ' editor instead; that handler ignores its arguments, so passing Nothing is fine. The
        ' unused dialog is still disposed below.
        If (frm.ScanCodeEntry.Flag And &HF0) = &H90 AndAlso (frm.ScanCodeEntry.Flag And &HF) > 5 Then
            ' ext macro
            btnExtMacro_Click(Nothing, Nothing)
        Else
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LoadData()
                RaiseEvent DefinitionChanged(Me, EventArgs.Empty)
            End If
        End If
        frm.Dispose()

    End Sub

    Private Sub btnExtMacro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtMacro.Click
        Dim frm As New FrmEditMacroExt
        ' Copies up to five consecutive entries starting at this key. The bounds checks stop reads
        ' past index 255, so a key at 253 fills only slots 0–2.
        frm.ScanCodeEntry(0) = FormatABG.ScanCodeTable(CInt(Me.Tag))
        If CInt(Me.Tag) < 255 Then
            frm.ScanCodeEntry(1) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 1)
        End If
        If CInt(Me.Tag) < 254 Then
            frm.ScanCodeEntry(2) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 2)
        End If
        If CInt(Me.Tag) < 253 Then
            frm.ScanCodeEntry(3) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 3)
        End If
        If CInt(Me.Tag) < 252 Then
            frm.ScanCodeEntry(4) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 4)
        End If

        ' Only this control reloads; controls showing the following entries update only if a
        ' DefinitionChanged handler refreshes them.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LoadData()
            RaiseEvent DefinitionChanged(Me, EventArgs.Empty)
        End If
        frm.Dispose()
    End Sub
End Class
