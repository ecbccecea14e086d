''' <summary>
''' Exercises the FrmFormatAB editor window end to end. Each test writes an image file with TempFile
''' and loads it through OpenImage or ImportMatrices. It then checks the boxes, check boxes and
''' per-key cells on the tabs, or saves with SaveImage and compares the file byte for byte. Expected
''' files are built by patching the same byte arrays at the block offsets below, so those offsets
''' must match the image layout. Several tests also read the shared FormatABG image directly to
''' check what the buttons did to it.
''' </summary>
Public Class MainWindowTests
    ' Byte offsets of the blocks in an image file.
    Const SFuncAt As Integer = 60
    Const MatrixAt As Integer = 115
    Const ScanCodeAt As Integer = 755

    ' The image file of the Open tests: ImageBytes with known flags and keys.
    Private Shared Function KnownImage() As Byte()
        Dim data() As Byte = ImageBytes()
        data(SFuncAt) = &HB6        ' RFn on, LFn Toggle, RFn Toggle, auto save, CleanRemind fading
        data(SFuncAt + 26) = &H5A   ' PWM flags: auto on at power on, auto off
        ' Byte 594 (115 + 320 + &H9F) is cell 9F of matrix 2, which OpenShowsTheImageOnEveryTab
        ' expects to show "Backspace".
        data(MatrixAt + 2 * 160 + &H9F) = 42
        ' Slot 200: a normal key on page 1, USB code 1 04.
        Array.Copy(New Byte() {0, &H41, 4, 0, 0, 0}, 0, data, ScanCodeAt + 6 * 200, 6)
        Return data
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowOnANewImage()
        ' Calls the startup method by reflection, as the application framework does at launch,
        ' then reads back the form it set as MainForm.
        Dim app As New Global.FlexKeyMatrixEditor.My.MyApplication
        Dim hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Using f As FrmFormatAB = Assert.IsType(Of FrmFormatAB)(app.GetType().GetProperty("MainForm", hidden).GetValue(app))
            ' Twelve tabs in this order; the other tests reach pages through the tpg fields, not
            ' by index.
            Assert.Equal({"Header Registers", "SFunc", "Matrix 0", "Matrix 1", "Matrix 2", "Matrix 3", "MacroFuncKey 0", "MacroFuncKey 1",
                "MacroFuncKey 2", "MacroFuncKey 3", "MacroFuncKey 4", "MacroFuncKey 5"},
                f.tabFAB.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
            Assert.Equal("AB", f.hexFormatID.Text)
            Assert.Equal("0", f.hexMfrData19.Text)
            ' A fresh image has all-zero matrices, so the cell reads "None".
            Assert.Equal("None", ByTag(Of UCFABMatrixKey)(f.tpgMatrix3, "9F").Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpenShowsTheImageOnEveryTab()
        Dim data() As Byte = KnownImage()
        Using f As New FrmFormatAB
            f.OpenImage(TempFile(data))
            Assert.Equal(Hex(data(0)), f.hexFormatID.Text)
            ' Byte 59 is the last header byte, just before the SFunc block at 60.
            Assert.Equal(Hex(data(59)), f.hexCol19GhostDisabled.Text)
            Assert.Equal(Hex(data(SFuncAt + 1)), f.hexLedSpecialEnL.Text)
            Assert.Equal(Hex(data(SFuncAt + 54)), f.hexSFuncReserved1_25.Text)
            ' The expected states follow the bits of the &HB6 that KnownImage writes at SFuncAt.
            Assert.Equal({False, True, True, False, True}, {f.chkLfnPowerOn.Checked, f.chkRfnPowerOn.Checked, f.chkAutoSaveSetting.Checked,
                f.chkBacklitAutoOffTimerPrescalerSel.Checked, f.chkCleanRemindFadingEn.Checked})
            Assert.Equal("Toggle", f.cboLFnMode.Text)
            Assert.Equal("Toggle", f.cboRFnMode.Text)
            Assert.Equal("5A", f.hexPWMFlags.Text)
            ' These boxes mirror bits of the &H5A written at SFuncAt + 26.
            Assert.Equal({False, True, False, True}, {f.chkPWMAutoKeyOn.Checked, f.chkPWMAutoPorOn.Checked, f.chkPWM_PWMInverted.Checked, f.chkPWMAutoOffEn.Checked})
            Assert.Equal("Backspace", ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)
            ' Slot 200 starts at byte 1955 (755 + 6 * 200); its label comes from the six bytes
            ' copied there.
            Assert.Equal("Pg1 - 14", ByTag(Of UCFABMacroKey)(f.tpgMacroKeys2, "200").lblUSBCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsTakesTheEditsOfEveryTabIntoTheFile()
        Dim data() As Byte = KnownImage()
        Using f As New FrmFormatAB
            f.OpenImage(TempFile(data))
            ' Lowercase hex is accepted, and this box lands in byte 2 of the file.
            f.hexReserved01.Text = "1a"
            f.chkLfnPowerOn.Checked = True
            f.chkPWM_PWMInverted.Checked = True
            f.hexPWMFlags.Text = "F0"
            f.cboLFnMode.SelectedIndex = 2
            Dim cell As UCFABMatrixKey = ByTag(Of UCFABMatrixKey)(f.tpgMatrix1, "10")
            ' The cell is entered, as focus would do, before its selection changes.
            Raise(cell, "OnEnter", EventArgs.Empty)
            cell.SelectedIndex = &H1D

            Dim saved As String = TempFile(Nothing)
            f.SaveImage(saved)
            ' The expected file is the opened one plus exactly the edits above, so any other
            ' changed byte fails the comparison.
            data(2) = &H1A
            data(SFuncAt) = &HBB       ' LFn on at power on, LFn Sticky
            ' The expected byte is &HFE. The typed F0 supplies the high nibble, and &H2, &H4 and
            ' &H8 come from the three ticked PWM boxes.
            data(SFuncAt + 26) = &HF0 Or &H2 Or &H4 Or &H8
            ' Byte 291 (115 + 160 + &H10) is cell 10 of matrix 1.
            data(MatrixAt + 160 + &H10) = &H1D
            Assert.Equal(data, File.ReadAllBytes(saved))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesToTheFileLastOpened()
        Dim name As String = TempFile(ImageBytes())
        Using f As New FrmFormatAB
            f.OpenImage(name)
            f.hexMfrData0.Text = "5"
            f.mnuSave.PerformClick()
            ' hexMfrData0 is byte 8; mnuSave reuses the name given to OpenImage.
            Assert.Equal(5, File.ReadAllBytes(name)(8))
        End Using
    End Sub

    <Fact>
    Public Sub NewShowsAndSavesAnEmptyImage()
        Using f As New FrmFormatAB
            f.OpenImage(TempFile(KnownImage()))
            f.mnuNew.PerformClick()
            Assert.Equal("AB", f.hexFormatID.Text)
            Assert.Equal("0", f.hexSFuncReserved1_25.Text)
            Assert.False(f.chkRfnPowerOn.Checked)
            Assert.Equal("None", ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)

            Dim saved As String = TempFile(Nothing)
            f.SaveImage(saved)
            ' expected(FileSize - 1) gives FileSize zero bytes; a new image differs from that only
            ' in its format ID at byte 0.
            Dim expected(CFormatAB.FileSize - 1) As Byte
            expected(0) = &HAB
            Assert.Equal(expected, File.ReadAllBytes(saved))
        End Using
    End Sub

    <Fact>
    Public Sub ImportReplacesOnlyTheMatrices()
        Dim data() As Byte = KnownImage()
        Using f As New FrmFormatAB
            f.ImportMatrices(TempFile(data))
            Assert.Equal("Backspace", ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)
            Dim saved As String = TempFile(Nothing)
            f.SaveImage(saved)
            Dim expected(CFormatAB.FileSize - 1) As Byte
            expected(0) = &HAB
            ' Only the 640 matrix bytes from offset 115 come from the imported file; the flags and
            ' scan codes of KnownImage are not taken.
            Array.Copy(data, MatrixAt, expected, MatrixAt, 4 * 160)
            Assert.Equal(expected, File.ReadAllBytes(saved))
        End Using
    End Sub

    <Fact>
    Public Sub ClearAndCopyButtonsChangeTheMatricesAndTheirCells()
        Dim data() As Byte = KnownImage()
        Using f As New FrmFormatAB
            ' PerformClick does nothing on a control that cannot be selected, so the form is shown
            ' and each button's tab is selected before the click.
            f.Show()
            f.OpenImage(TempFile(data))
            ' ToArray snapshots matrix 2, so later copies into FormatABG don't change the expected
            ' value.
            Dim matrix2 As Byte() = FormatABG.Matrix(2).ToArray()
            f.tabFAB.SelectedTab = f.tpgMatrix2
            f.btnCopyMatrix2To3.PerformClick()
            Assert.Equal(matrix2, FormatABG.Matrix(3))
            Assert.Equal("Backspace", ByTag(Of UCFABMatrixKey)(f.tpgMatrix3, "9F").Text)

            f.tabFAB.SelectedTab = f.tpgMatrix0
            f.btnCopyToMatrix2.PerformClick()
            Assert.Equal(FormatABG.Matrix(0), FormatABG.Matrix(2))
            ' The copied cell shows the key text of byte 274 (115 + &H9F) of the file.
            Assert.Equal(SKKeyText(data(MatrixAt + &H9F)), ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)
            f.btnClearMatrix0.PerformClick()
            Assert.Equal(New Byte(159) {}, FormatABG.Matrix(0))
            Assert.Equal("None", ByTag(Of UCFABMatrixKey)(f.tpgMatrix0, "9F").Text)
            ' Matrix 3 keeps the copy made first; clearing matrix 0 and copying it to 2 leave it
            ' alone.
            Assert.Equal(matrix2, FormatABG.Matrix(3))
        End Using
    End Sub

    <Fact>
    Public Sub OpenOfAFileOfTheWrongSizeLeavesTheImage()
        Using f As New FrmFormatAB
            f.OpenImage(TempFile(KnownImage()))
            Dim image As CFormatAB = FormatABG
            ' New Byte(FileSize) {} holds FileSize + 1 bytes, one too many.
            Assert.Throws(Of InvalidDataException)(Sub() f.OpenImage(TempFile(New Byte(CFormatAB.FileSize) {})))
            ' The same object, the same contents and the same cells show that the failed open
            ' replaced nothing.
            Assert.Same(image, FormatABG)
            Assert.Equal(KnownImage()(SFuncAt + 54), FormatABG.SFunc(54))
            Assert.Equal("Backspace", ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveRefusesABoxAboveFF()
        Using f As New FrmFormatAB
            ' 1FF is 511, too large for a byte.
            f.hexDebounceUpTime.Text = "1FF"
            Dim saved As String = TempFile(Nothing)
            Assert.Throws(Of OverflowException)(Sub() f.SaveImage(saved))
            ' GetTempFileName creates an empty file, so a length of 0 means nothing was written.
            Assert.Equal(0, New FileInfo(saved).Length)
        End Using
    End Sub

    <Fact>
    Public Sub AnLFnModeWithoutANameIsKept()
        Dim data() As Byte = ImageBytes()
        ' Only the SFunc byte is set, to a value the LFn mode list has no entry for.
        data(SFuncAt) = &HC
        Using f As New FrmFormatAB
            f.OpenImage(TempFile(data))
            ' No entry is selected, yet the save still writes back the same value.
            Assert.Equal(-1, f.cboLFnMode.SelectedIndex)
            Dim saved As String = TempFile(Nothing)
            f.SaveImage(saved)
            Assert.Equal(&HC, File.ReadAllBytes(saved)(SFuncAt))
        End Using
    End Sub

    <Fact>
    Public Sub CloseStartsOverOnAnEmptyImageAndLeavesCtrlCToTheBoxes()
        Using f As New FrmFormatAB
            f.OpenImage(TempFile(KnownImage()))
            Dim processCmdKey As Reflection.MethodInfo = GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' False means the form did not take Ctrl+C as a shortcut, so it stays with the focused
            ' box.
            Assert.False(CBool(processCmdKey.Invoke(f, {New Message, Keys.Control Or Keys.C})))
            Assert.Equal("Backspace", ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)
            ' Close empties the image, so the cell shows "None" again.
            f.mnuClose.PerformClick()
            Assert.Equal("None", ByTag(Of UCFABMatrixKey)(f.tpgMatrix2, "9F").Text)
        End Using
    End Sub
End Class
