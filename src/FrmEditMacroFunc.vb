''' <summary>
''' A dialog that edits one CFormatAB.CScanCodeEntry in place: it decodes the entry into controls
''' when it loads and encodes them back into the same object when it closes with OK. Load fills the
''' combo lists and stacks the four mode panels at one position. It then splits on the top two bits
''' of Flag (&amp;H40 function, &amp;H80 macro, &amp;HC0 numlock-shift, otherwise normal), checks
''' the matching radio button and fills that mode's controls from the five code bytes. The radio
''' CheckedChanged handlers show only the panel of the checked mode. FormClosed does the reverse
''' encoding, so the caller sees the edits through its own reference to the entry.
''' </summary>
Public Class FrmEditMacroFunc
    ''' <summary>
    ''' The caller must set this before the form loads; when it is Nothing, Load cancels and closes
    ''' the form and FormClosed writes nothing.
    ''' </summary>
    Public ScanCodeEntry As CFormatAB.CScanCodeEntry

    Private Sub FrmEditMacroFunc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim count As Integer


        If ScanCodeEntry Is Nothing Then
            Exit Sub
        End If
        ' Each mode block below runs only when its own radio button is checked, and nothing is
        ' written unless the dialog closed with OK.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            If rbMacroKey.Checked Then
                ' The five macro keys go to the bytes in the order USBCode1, USBCode0,
                ' PS2Set1Code, PS2Set2Code, PS2Set3Code, which is the order Load reads them back
                ' into cboKey0 to cboKey4.
                ScanCodeEntry.USBCode1 = CByte(cboKey0.SelectedIndex)
                ScanCodeEntry.USBCode0 = CByte(cboKey1.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = CByte(cboKey2.SelectedIndex)
                ScanCodeEntry.PS2Set2Code = CByte(cboKey3.SelectedIndex)
                ScanCodeEntry.PS2Set3Code = CByte(cboKey4.SelectedIndex)
                ' The macro length is the index of the last non-zero slot plus one, and index 0
                ' counts as an empty slot. Gaps before it still count, so keys 5,0,7,0,0 give a
                ' count of 3.
                count = 5
                If (ScanCodeEntry.PS2Set3Code = 0) Then
                    count = 4
                    If (ScanCodeEntry.PS2Set2Code = 0) Then
                        count = 3
                        If (ScanCodeEntry.PS2Set1Code = 0) Then
                            count = 2
                            If (ScanCodeEntry.USBCode0 = 0) Then
                                count = 1
                                If (ScanCodeEntry.USBCode1 = 0) Then
                                    count = 0
                                End If
                            End If
                        End If
                    End If
                End If
                ' Bit 7 (128) marks a macro, bits &H30 hold the type, and the low bits hold the
                ' count. For example, type 1 with count 3 gives 144 + 3 = &H93. Load reads &H93
                ' And &HC0 = &H80 as a macro and &H93 And &H30 = &H10 as type 1. A count of at
                ' most 5 never reaches the type bits. Any other type index leaves Flag as it was.
                Select Case Me.cboMacroType.SelectedIndex
                    Case 0 'Make All Break All
                        ScanCodeEntry.Flag = CByte(128 + count)
                    Case 1 'Sequential at Press
                        ScanCodeEntry.Flag = CByte(144 + count)
                    Case 2 'Unknown, type bits &H20
                        ScanCodeEntry.Flag = CByte(160 + count)
                End Select
            End If
            If rbFunctionKey.Checked Then
                ' 64 is &H40, the value Load's first test matches.
                ScanCodeEntry.Flag = 64 'Function
                ' USBCode1 is cleared and rebuilt from the four checkboxes as bits &H1, &H4, &H10
                ' and &H40. For example, Make0 plus Break2 gives &H41, and Load tests each bit
                ' separately to restore the boxes.
                ScanCodeEntry.USBCode1 = 0

                If chkMake0.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H1)
                End If

                If chkMake2.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H4)
                End If

                If chkBreak0.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H10)
                End If

                If chkBreak2.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H40)
                End If

                ' Each parameter list holds "0" to "255" in order, so the selected index is the
                ' parameter value itself.
                ScanCodeEntry.USBCode0 = CByte(cboFunc0.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = CByte(cboFunc0Param.SelectedIndex)
                ScanCodeEntry.PS2Set2Code = CByte(cboFunc2.SelectedIndex)
                ScanCodeEntry.PS2Set3Code = CByte(cboFunc2Param.SelectedIndex)
            End If
            If rbNumlockShift.Checked Then
                ' 192 is &HC0, the numlock-shift mode. Only the off and on keys are kept, and the
                ' other three bytes are zeroed.
                ScanCodeEntry.Flag = 192
                ScanCodeEntry.USBCode1 = CByte(Me.cboNumlockShiftOffKey.SelectedIndex)
                ScanCodeEntry.USBCode0 = CByte(Me.cboNumlockShiftOnKey.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = 0
                ScanCodeEntry.PS2Set2Code = 0
                ScanCodeEntry.PS2Set3Code = 0
            End If
            If rbNormalKey.Checked Then
                ' Flag starts at 0 so its top two bits stay clear and Load takes the normal path.
                ' The options then add &H8 for E0, &H4 for not typematic and &H1 for
                ' shift-numlock.
                ScanCodeEntry.Flag = 0
                ' Cleared first, so USBCode1 stays 0 if no page button is checked.
                ScanCodeEntry.USBCode1 = 0
                If chkPS2Set12E0.Checked Then
                    ScanCodeEntry.Flag = CByte(ScanCodeEntry.Flag Or &H8)
                End If
                If chkPS2Set12NotTypematic.Checked Then
                    ScanCodeEntry.Flag = CByte(ScanCodeEntry.Flag Or &H4)
                End If
                If chkPS2Set12ShiftNumlock.Checked Then
                    ScanCodeEntry.Flag = CByte(ScanCodeEntry.Flag Or &H1)
                End If
                ' The USB high byte is built as page bits Or low nibble Or &H10 for
                ' report-disable. For example, page C, nibble 3 and report disabled give 128 Or 3
                ' = &H83, then Or 16 = &H93. Load maps &H93 back to page C with the box checked
                ' and nibble 3. Bit &H20 is never set here.
                Me.hexUSBCodeHigh.Value = Me.hexUSBCodeHigh.Value And 15
                If rbPage1.Checked Then ScanCodeEntry.USBCode1 = CByte(64 Or Me.hexUSBCodeHigh.Value)
                If Me.rbPage7.Checked Then ScanCodeEntry.USBCode1 = CByte(Me.hexUSBCodeHigh.Value)
                If Me.rbPageC.Checked Then ScanCodeEntry.USBCode1 = CByte(128 Or Me.hexUSBCodeHigh.Value)
                If chkUsbReportDis.Checked Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or 16)
                End If
                ' The low USB byte is stored whole, with no page or flag bits mixed in.
                ScanCodeEntry.USBCode0 = CByte(Me.hexUSBCodeLow.Value)

                ' Masking to the low nibble, as Load reads it back, keeps bits &H10 to &H80 from the
                ' typed value, so those come only from the page and report-disable choices.
                Me.hexPS2Set1.Value = Me.hexPS2Set1.Value And 15
                If Me.rbI2cPage1.Checked Then ScanCodeEntry.PS2Set1Code = CByte(64 Or Me.hexPS2Set1.Value)
                If Me.rbI2cPage7.Checked Then ScanCodeEntry.PS2Set1Code = CByte(Me.hexPS2Set1.Value)
                If Me.rbI2cPageC.Checked Then ScanCodeEntry.PS2Set1Code = CByte(128 Or Me.hexPS2Set1.Value)
                If chkI2cReportDis.Checked Then
                    ScanCodeEntry.PS2Set1Code = CByte(ScanCodeEntry.PS2Set1Code Or 16)
                End If

                ' PS2 set 2 and set 3 codes are stored as full bytes.
                ScanCodeEntry.PS2Set3Code = CByte(Me.hexPS2Set3.Value)
                ScanCodeEntry.PS2Set2Code = CByte(Me.hexPS2Set2.Value)
            End If

        End If


    End Sub

    ''' <summary>
    ''' The order matters here. The lists are filled before any SelectedIndex is set, and the
    ''' defaults are reset before the entry is decoded, so every control shows either the entry's
    ''' value or a neutral one.
    ''' </summary>
    Private Sub FrmEditMacroFunc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim param As Integer
        Dim code As Integer


        ' All four panels share pnlMacro's position, so switching modes changes only which panel
        ' is visible.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        pnlNumlockShift.Left = pnlMacro.Left
        pnlNumlockShift.Top = pnlMacro.Top

        With cboKey0
            .BeginUpdate()
            cboKey1.BeginUpdate()
            cboKey2.BeginUpdate()
            cboKey3.BeginUpdate()
            cboKey4.BeginUpdate()
            cboNumlockShiftOffKey.BeginUpdate()
            cboNumlockShiftOnKey.BeginUpdate()
            ' All seven key combos get the same list, so an item's index equals its key code. Load
            ' later assigns stored bytes as indices, so each stored key byte must be less than
            ' SKKeyName.Length.
            For code = 0 To Common.FormatABG.SKKeyName.Length - 1
                ' A placeholder keeps the indices aligned when a name is missing, for example code
                ' = 26 gives "SKKey1A".
                If Common.FormatABG.SKKeyName(code) Is Nothing Then
                    Me.cboKey0.Items.Add("SKKey" & Hex(code))
                    Me.cboKey1.Items.Add("SKKey" & Hex(code))
                    Me.cboKey2.Items.Add("SKKey" & Hex(code))
                    Me.cboKey3.Items.Add("SKKey" & Hex(code))
                    Me.cboKey4.Items.Add("SKKey" & Hex(code))
                    Me.cboNumlockShiftOffKey.Items.Add("SKKey" & Hex(code))
                    Me.cboNumlockShiftOnKey.Items.Add("SKKey" & Hex(code))
                Else
                    Me.cboKey0.Items.Add(Common.FormatABG.SKKeyName(code))
                    Me.cboKey1.Items.Add(Common.FormatABG.SKKeyName(code))
                    Me.cboKey2.Items.Add(Common.FormatABG.SKKeyName(code))
                    Me.cboKey3.Items.Add(Common.FormatABG.SKKeyName(code))
                    Me.cboKey4.Items.Add(Common.FormatABG.SKKeyName(code))
                    Me.cboNumlockShiftOffKey.Items.Add(Common.FormatABG.SKKeyName(code))
                    Me.cboNumlockShiftOnKey.Items.Add(Common.FormatABG.SKKeyName(code))
                End If
            Next
            Me.cboMacroType.SelectedIndex = 0
            Me.cboKey0.SelectedIndex = 0
            Me.cboKey1.SelectedIndex = 0
            Me.cboKey2.SelectedIndex = 0
            Me.cboKey3.SelectedIndex = 0
            Me.cboKey4.SelectedIndex = 0
            Me.cboNumlockShiftOffKey.SelectedIndex = 0
            Me.cboNumlockShiftOnKey.SelectedIndex = 0
            Me.cboKey0.EndUpdate()
            Me.cboKey1.EndUpdate()
            Me.cboKey2.EndUpdate()
            Me.cboKey3.EndUpdate()
            Me.cboKey4.EndUpdate()
            Me.cboNumlockShiftOffKey.EndUpdate()
            Me.cboNumlockShiftOnKey.EndUpdate()
        End With
        With cboFunc0
            .BeginUpdate()
            cboFunc2.BeginUpdate()
            cboFunc0Param.BeginUpdate()
            cboFunc2Param.BeginUpdate()
            ' The function combos follow the same scheme, with a "null" placeholder, so an index
            ' equals the function code stored in USBCode0 or PS2Set2Code.
            For code = 0 To Common.FormatABG.SKFuncName.Length - 1
                If (Common.FormatABG.SKFuncName(code) Is Nothing) Then
                    Me.cboFunc0.Items.Add("null" & Hex(code))
                    Me.cboFunc2.Items.Add("null" & Hex(code))
                Else
                    Me.cboFunc0.Items.Add(Common.FormatABG.SKFuncName(code))
                    Me.cboFunc2.Items.Add(Common.FormatABG.SKFuncName(code))
                End If

            Next
            Me.cboFunc0.SelectedIndex = 0
            Me.cboFunc2.SelectedIndex = 0
            param = 0
            ' A do-while adds 256 items, "0" to "255", so any stored byte value is a valid index.
            Do

                cboFunc0Param.Items.Add(param.ToString)
                cboFunc2Param.Items.Add(param.ToString)
                param = param + 1
            Loop While (param <= 255)

            Me.cboFunc0Param.SelectedIndex = 0
            Me.cboFunc2Param.SelectedIndex = 0
            cboFunc0.EndUpdate()
            cboFunc2.EndUpdate()
            cboFunc0Param.EndUpdate()
            cboFunc2Param.EndUpdate()
        End With
        ' These resets matter because the report-disable boxes below are only ever set to True,
        ' never cleared. Page 7 stays checked when the stored page bits match no case.
        rbPage7.Checked = True
        rbI2cPage7.Checked = True
        hexUSBCodeHigh.Value = 0
        hexUSBCodeLow.Value = 0
        hexPS2Set1.Value = 0
        hexPS2Set2.Value = 0
        hexPS2Set3.Value = 0
        chkPS2Set12E0.Checked = False
        chkPS2Set12NotTypematic.Checked = False
        chkPS2Set12ShiftNumlock.Checked = False
        chkUsbReportDis.Checked = False
        chkI2cReportDis.Checked = False
        ' Closing from inside Load with Cancel still raises FormClosed, which then returns at once
        ' because the entry is Nothing.
        If ScanCodeEntry Is Nothing Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            ' Bits &H40 and &H80 of Flag select the mode, and &H00 falls to the normal branch. For
            ' example, Flag &H0C gives a normal key with E0 and not-typematic checked.
            If ((ScanCodeEntry.Flag And &HC0) = &H40) Then
                rbFunctionKey.Checked = True
                chkMake0.Checked = ((ScanCodeEntry.USBCode1 And &H1) = &H1)
                chkMake2.Checked = ((ScanCodeEntry.USBCode1 And &H4) = &H4)
                chkBreak0.Checked = ((ScanCodeEntry.USBCode1 And &H10) = &H10)
                chkBreak2.Checked = ((ScanCodeEntry.USBCode1 And &H40) = &H40)
                cboFunc0Param.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboFunc2Param.SelectedIndex = ScanCodeEntry.PS2Set3Code
                cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code
            ElseIf ((ScanCodeEntry.Flag And &HC0) = &H80) Then
                ' A type value of &H30 matches no case, so the type combo keeps index 0 from the
                ' earlier reset.
                Select Case ScanCodeEntry.Flag And &H30
                    Case 0
                        cboMacroType.SelectedIndex = 0
                    Case 16
                        cboMacroType.SelectedIndex = 1
                    Case 32
                        cboMacroType.SelectedIndex = 2
                End Select
                rbMacroKey.Checked = True
                cboKey0.SelectedIndex = ScanCodeEntry.USBCode1
                cboKey1.SelectedIndex = ScanCodeEntry.USBCode0
                cboKey2.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboKey3.SelectedIndex = ScanCodeEntry.PS2Set2Code
                cboKey4.SelectedIndex = ScanCodeEntry.PS2Set3Code
            ElseIf ((ScanCodeEntry.Flag And &HC0) = &HC0) Then
                rbNumlockShift.Checked = True
                cboNumlockShiftOffKey.SelectedIndex = ScanCodeEntry.USBCode1
                cboNumlockShiftOnKey.SelectedIndex = ScanCodeEntry.USBCode0
            Else
                rbNormalKey.Checked = True
                If (ScanCodeEntry.Flag And &H8) <> 0 Then
                    chkPS2Set12E0.Checked = True
                Else
                    chkPS2Set12E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H4) <> 0 Then
                    chkPS2Set12NotTypematic.Checked = True
                Else
                    chkPS2Set12NotTypematic.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H1) <> 0 Then
                    chkPS2Set12ShiftNumlock.Checked = True
                Else
                    chkPS2Set12ShiftNumlock.Checked = False
                End If

                ' Page bits of &HC0 match no case, so rbPage7 stays checked from the defaults.
                ' Saving then writes the entry back as page 7.
                Select Case ScanCodeEntry.USBCode1 And &HC0
                    Case &H40 'Page 1
                        rbPage1.Checked = True
                    Case &H80 'Page C
                        rbPageC.Checked = True
                    Case &H0 'Page 7
                        rbPage7.Checked = True
                End Select

                If (ScanCodeEntry.USBCode1 And &H10) = &H10 Then
                    chkUsbReportDis.Checked = True
                End If
                ' Only the low nibble goes into the control; the page and report-disable bits were
                ' decoded above.
                Me.hexUSBCodeHigh.Value = ScanCodeEntry.USBCode1 And &HF
                Me.hexUSBCodeLow.Value = ScanCodeEntry.USBCode0

                Select Case ScanCodeEntry.PS2Set1Code And &HC0
                    Case &H40 'Page 1
                        rbI2cPage1.Checked = True
                    Case &H80 'Page C
                        rbI2cPageC.Checked = True
                    Case &H0 'Page 7
                        rbI2cPage7.Checked = True
                End Select

                If (ScanCodeEntry.PS2Set1Code And &H10) = &H10 Then
                    chkI2cReportDis.Checked = True
                End If
                Me.hexPS2Set1.Value = ScanCodeEntry.PS2Set1Code And &HF
                Me.hexPS2Set3.Value = ScanCodeEntry.PS2Set3Code
                Me.hexPS2Set2.Value = ScanCodeEntry.PS2Set2Code
            End If
        End If
        ' Setting Checked to the value it already has raises no CheckedChanged event. This call
        ' therefore shows the macro panel when rbMacroKey was already checked before the decode;
        ' when another mode is checked, it changes nothing.
        rbMacroKey_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The handler acts only when its button becomes checked. The button that becomes checked in
    ''' its place shows its own panel through its own handler.
    ''' </summary>
    Private Sub rbMacroKey_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMacroKey.CheckedChanged
        If rbMacroKey.Checked Then
            pnlMacro.Visible = True
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbFunctionKey_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFunctionKey.CheckedChanged
        If rbFunctionKey.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = True
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbNormalKey_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNormalKey.CheckedChanged
        If rbNormalKey.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The entry is written back in FormClosed, not here.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub

    Private Sub rbNumlockShift_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNumlockShift.CheckedChanged
        If rbNumlockShift.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = True
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub cboFunc0_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFunc0.SelectedIndexChanged
        ' The parameter combo appears only when the function name has a "#" after its first
        ' character. IndexOf returns 0 for a "#" in first place, and that case keeps the combo
        ' hidden. The parameter is still saved on close while the combo is hidden.
        If cboFunc0.SelectedItem.ToString.IndexOf("#") > 0 Then
            cboFunc0Param.Visible = True
        Else
            cboFunc0Param.Visible = False
        End If
    End Sub

    Private Sub cboFunc2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFunc2.SelectedIndexChanged
        ' Same rule as cboFunc0: cboFunc2Param is shown only for a function name with "#" past
        ' position 0.
        If cboFunc2.SelectedItem.ToString.IndexOf("#") > 0 Then
            cboFunc2Param.Visible = True
        Else
            cboFunc2Param.Visible = False
        End If
    End Sub

End Class
