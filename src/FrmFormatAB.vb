''' <summary>
''' The main window: shows FormatABG on its tabs, takes the edits back into it and keeps it in a
''' file, in the layout that CFormatAB describes.
''' </summary>
Partial Public Class FrmFormatAB
    ' The file last opened or saved; Save asks for a name while there is none.
    Private FileName As String = ""

    Public Sub New()
        InitializeComponent()
        For Each row As UCFABMacroKey In MacroKeyRows()
            AddHandler row.DefinitionChanged, AddressOf MacroKey_DefinitionChanged
        Next
        mnuNew_Click(Nothing, EventArgs.Empty)
    End Sub

    ' The header bytes in file order.
    Private Function HeaderBoxes() As UCHexTextBox()
        Return {hexFormatID, hexReserved00, hexReserved01, hexReserved02, hexReserved03, hexReserved04, hexReserved05, hexReserved06,
            hexMfrData0, hexMfrData1, hexMfrData2, hexMfrData3, hexMfrData4, hexMfrData5, hexMfrData6, hexMfrData7, hexMfrData8, hexMfrData9,
            hexMfrData10, hexMfrData11, hexMfrData12, hexMfrData13, hexMfrData14, hexMfrData15, hexMfrData16, hexMfrData17, hexMfrData18, hexMfrData19,
            hexReserved10, hexReserved11, hexReserved12, hexReserved13, hexReserved14, hexReserved15, hexReserved16, hexReserved17,
            hexReserved20, hexReserved21, hexDebounceDownTime, hexDebounceUpTime,
            hexCol00GhostDisabled, hexCol01GhostDisabled, hexCol02GhostDisabled, hexCol03GhostDisabled, hexCol04GhostDisabled,
            hexCol05GhostDisabled, hexCol06GhostDisabled, hexCol07GhostDisabled, hexCol08GhostDisabled, hexCol09GhostDisabled,
            hexCol10GhostDisabled, hexCol11GhostDisabled, hexCol12GhostDisabled, hexCol13GhostDisabled, hexCol14GhostDisabled,
            hexCol15GhostDisabled, hexCol16GhostDisabled, hexCol17GhostDisabled, hexCol18GhostDisabled, hexCol19GhostDisabled}
    End Function

    ' SFunc bytes 1 to 54 in file order; byte 0 is the flags byte of the check boxes and combos.
    Private Function SFuncBoxes() As UCHexTextBox()
        Return {hexLedSpecialEnL, hexLedSpecialEnH, hexI2cConfigL, hexI2cConfigH,
            hexSFuncReserved0_0, hexSFuncReserved0_1, hexSFuncReserved0_2, hexSFuncReserved0_3, hexSFuncReserved0_4, hexSFuncReserved0_5,
            hexCleanLockLEDSelMask, hexCleanRemindBlinkPeriod, hexCleanLockBlinkPeriod, hexGeneralLEDBlinkEnabled, hexCleanRemindFadingSetting,
            hexSFuncReserved0_11, hexSFuncReserved0_12, hexSFuncReserved0_13, hexSFuncReserved0_14, hexSFuncReserved0_15, hexSFuncReserved0_16, hexSFuncReserved0_17,
            hexPWMOnDuty, hexPWMPeriod, hexPWMStep, hexPWMFlags, hexPWMAutoOffTimeH, hexPWMAutoOffTimeL,
            hexSFuncReserved1_0, hexSFuncReserved1_1, hexSFuncReserved1_2, hexSFuncReserved1_3, hexSFuncReserved1_4, hexSFuncReserved1_5,
            hexSFuncReserved1_6, hexSFuncReserved1_7, hexSFuncReserved1_8, hexSFuncReserved1_9, hexSFuncReserved1_10, hexSFuncReserved1_11,
            hexSFuncReserved1_12, hexSFuncReserved1_13, hexSFuncReserved1_14, hexSFuncReserved1_15, hexSFuncReserved1_16, hexSFuncReserved1_17,
            hexSFuncReserved1_18, hexSFuncReserved1_19, hexSFuncReserved1_20, hexSFuncReserved1_21, hexSFuncReserved1_22, hexSFuncReserved1_23,
            hexSFuncReserved1_24, hexSFuncReserved1_25}
    End Function

    ' Each SFunc check box is one bit: SFuncBitByte is its SFunc byte (0 the flags, 26 the PWM
    ' flags) and SFuncBitMask the bit.
    Private Function SFuncChecks() As CheckBox()
        Return {chkLfnPowerOn, chkRfnPowerOn, chkAutoSaveSetting, chkBacklitAutoOffTimerPrescalerSel, chkCleanRemindFadingEn,
            chkPWMAutoKeyOn, chkPWMAutoPorOn, chkPWM_PWMInverted, chkPWMAutoOffEn}
    End Function
    Private ReadOnly SFuncBitByte() As Integer = {0, 0, 0, 0, 0, 26, 26, 26, 26}
    Private ReadOnly SFuncBitMask() As Integer = {&H1, &H2, &H20, &H40, &H80, &H1, &H2, &H4, &H8}

    Private Function MacroKeyRows() As List(Of UCFABMacroKey)
        Dim rows As New List(Of UCFABMacroKey)
        For Each page As TabPage In {tpgMacroKeys0, tpgMacroKeys1, tpgMacroKeys2, tpgMacroKeys3, tpgMacroKeys4, tpgMacroKeys5}
            For Each c As Control In page.Controls
                If TypeOf c Is UCFABMacroKey Then rows.Add(DirectCast(c, UCFABMacroKey))
            Next
        Next
        Return rows
    End Function

    Private Function MatrixPages() As TabPage()
        Return {tpgMatrix0, tpgMatrix1, tpgMatrix2, tpgMatrix3}
    End Function

    ' Shows the cells of one matrix tab.
    Private Sub ShowMatrix(ByVal page As TabPage)
        For Each c As Control In page.Controls
            If TypeOf c Is UCFABMatrixKey Then DirectCast(c, UCFABMatrixKey).LoadData()
        Next
    End Sub

    ' Shows the whole image on every tab.
    Private Sub ShowImage()
        Dim boxes() As UCHexTextBox = HeaderBoxes()
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Value = FormatABG.Header(i)
        Next
        boxes = SFuncBoxes()
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Value = FormatABG.SFunc(i + 1)
        Next
        Dim checks() As CheckBox = SFuncChecks()
        For i As Integer = 0 To checks.Length - 1
            checks(i).Checked = (FormatABG.SFunc(SFuncBitByte(i)) And SFuncBitMask(i)) <> 0
        Next
        ' LFn mode 3 has no name: the combo then shows none, and the image keeps it.
        Dim lfnMode As Integer = (FormatABG.SFunc(0) >> 2) And 3
        cboLFnMode.SelectedIndex = If(lfnMode < cboLFnMode.Items.Count, lfnMode, -1)
        cboRFnMode.SelectedIndex = (FormatABG.SFunc(0) >> 4) And 1
        For Each page As TabPage In MatrixPages()
            ShowMatrix(page)
        Next
        MacroKey_DefinitionChanged(Me, EventArgs.Empty)
    End Sub

    ' Takes every hex box, check box and combo back into the image. The matrix cells and the
    ' macro key dialogs write into it as they are edited.
    Private Sub TakeImage()
        Dim boxes() As UCHexTextBox = HeaderBoxes()
        For i As Integer = 0 To boxes.Length - 1
            FormatABG.Header(i) = CByte(boxes(i).Value)
        Next
        boxes = SFuncBoxes()
        For i As Integer = 0 To boxes.Length - 1
            FormatABG.SFunc(i + 1) = CByte(boxes(i).Value)
        Next
        Dim flags As Integer = FormatABG.SFunc(0)
        If cboLFnMode.SelectedIndex >= 0 Then flags = (flags And Not &HC) Or (cboLFnMode.SelectedIndex << 2)
        flags = (flags And Not &H10) Or (cboRFnMode.SelectedIndex << 4)
        FormatABG.SFunc(0) = CByte(flags)
        Dim checks() As CheckBox = SFuncChecks()
        For i As Integer = 0 To checks.Length - 1
            If checks(i).Checked Then
                FormatABG.SFunc(SFuncBitByte(i)) = CByte(FormatABG.SFunc(SFuncBitByte(i)) Or SFuncBitMask(i))
            Else
                FormatABG.SFunc(SFuncBitByte(i)) = CByte(FormatABG.SFunc(SFuncBitByte(i)) And Not SFuncBitMask(i))
            End If
        Next
    End Sub

    ' Runs a menu's file job; an error is shown, and the job stops where it failed.
    Private Sub RunFileJob(ByVal job As Action)
        Try
            job()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Reads the image file and shows it; a file that can't be read leaves the image as it was.
    Friend Sub OpenImage(ByVal name As String)
        FormatABG.Load(name)
        FileName = name
        ShowImage()
    End Sub

    Friend Sub SaveImage(ByVal name As String)
        TakeImage()
        FormatABG.Save(name)
        FileName = name
    End Sub

    ' Only the four matrices of the image file replace the current ones.
    Friend Sub ImportMatrices(ByVal name As String)
        Dim image As New CFormatAB
        image.Load(name)
        FormatABG.Matrix = image.Matrix
        For Each page As TabPage In MatrixPages()
            ShowMatrix(page)
        Next
    End Sub

    ' Close leaves no file open: like New, it starts over on an empty image.
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuNew.Click, mnuClose.Click
        FormatABG = New CFormatAB
        FileName = ""
        ShowImage()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOpen.Click
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then RunFileJob(Sub() OpenImage(OpenFileDialog1.FileName))
    End Sub

    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSave.Click
        If FileName = "" Then
            mnuSaveAs_Click(sender, e)
        Else
            RunFileJob(Sub() SaveImage(FileName))
        End If
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSaveAs.Click
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then RunFileJob(Sub() SaveImage(SaveFileDialog1.FileName))
    End Sub

    Private Sub mnuImport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuImport.Click
        If ImportFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then RunFileJob(Sub() ImportMatrices(ImportFileDialog1.FileName))
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click
        Close()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAbout.Click
        MessageBox.Show(Me, Application.ProductName & " " & Application.ProductVersion, "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnClearMatrix_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearMatrix0.Click, btnClearMatrix1.Click, btnClearMatrix2.Click, btnClearMatrix3.Click
        Dim m As Integer = Array.IndexOf({btnClearMatrix0, btnClearMatrix1, btnClearMatrix2, btnClearMatrix3}, sender)
        Array.Clear(FormatABG.Matrix(m), 0, CFormatAB.MatrixSize)
        ShowMatrix(MatrixPages()(m))
    End Sub

    ' Copy to Matrix1, 2 and 3 copy Matrix0; Copy to Matrix3 on the Matrix 2 tab copies Matrix2.
    Private Sub btnCopyMatrix_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopyToMatrix1.Click, btnCopyToMatrix2.Click, btnCopyToMatrix3.Click, btnCopyMatrix2To3.Click
        Dim source As Integer = If(sender Is btnCopyMatrix2To3, 2, 0)
        Dim target As Integer = If(sender Is btnCopyToMatrix1, 1, If(sender Is btnCopyToMatrix2, 2, 3))
        FormatABG.Matrix(source).CopyTo(FormatABG.Matrix(target), 0)
        ShowMatrix(MatrixPages()(target))
    End Sub

    ' An ext macro changes the rows after its own too, so every row is shown again.
    Private Sub MacroKey_DefinitionChanged(ByVal sender As Object, ByVal e As EventArgs)
        For Each row As UCFABMacroKey In MacroKeyRows()
            row.LoadData()
        Next
    End Sub
End Class
