''' <summary>
''' Drives macro editing from the main window: each test builds a main window, which starts a new
''' all-zero FormatABG, then clicks a row's button to open FrmEditMacroExt or FrmEditMacroFunc. It
''' fills in the dialog and checks the bytes that reach ScanCodeTable and the labels the rows show.
''' Row finds a slot's row by its Tag across the six macro tabs and brings that tab forward. Define
''' and DefineAndConfirm fill the fifteen key boxes from key 0, and DefineAndConfirm also presses
''' OK.
''' </summary>
Public Class MacroKeyTests
    Private Shared Function Row(ByVal f As FrmFormatAB, ByVal slot As Integer) As UCFABMacroKey
        For Each page As TabPage In {f.tpgMacroKeys0, f.tpgMacroKeys1, f.tpgMacroKeys2, f.tpgMacroKeys3, f.tpgMacroKeys4, f.tpgMacroKeys5}
            Dim found As UCFABMacroKey = page.Controls.OfType(Of UCFABMacroKey)().FirstOrDefault(Function(c) CStr(c.Tag) = CStr(slot))
            If found IsNot Nothing Then
                ' PerformClick only acts on a button that can be selected, which needs it to be
                ' visible, so the row's tab is brought to the front.
                f.tabFAB.SelectedTab = page
                Return found
            End If
        Next
        Return Nothing
    End Function

    Private Shared Function Keys(ByVal dialog As FrmEditMacroExt) As ComboBox()
        Return Enumerable.Range(0, 15).Select(Function(i) DirectCast(dialog.Controls("cboKey" & i), ComboBox)).ToArray()
    End Function

    ' Sets the dialog's type and its keys, from key 0 on.
    Private Shared Sub Define(ByVal dialog As FrmEditMacroExt, ByVal type As Integer, ByVal ParamArray codes() As Integer)
        dialog.cboMacroType.SelectedIndex = type
        Dim boxes() As ComboBox = Keys(dialog)
        For i As Integer = 0 To 14
            ' Boxes past the given codes are set to 0, None, so no key from the loaded macro
            ' survives.
            boxes(i).SelectedIndex = If(i < codes.Length, codes(i), 0)
        Next
    End Sub

    Private Shared Sub DefineAndConfirm(ByVal dialog As FrmEditMacroExt, ByVal type As Integer, ByVal ParamArray codes() As Integer)
        Define(dialog, type, codes)
        dialog.btnOK.PerformClick()
    End Sub

    <Fact>
    Public Sub ExtMacroSpansTheNextSlotAndEditReopensIt()
        Using f As New FrmFormatAB
            f.Show()
            Dim head As UCFABMacroKey = Row(f, 200)
            DriveDialog(Of FrmEditMacroExt)(AddressOf head.btnExtMacro.PerformClick, Sub(d) DefineAndConfirm(d, 1, 4, 5, 6, 7, 8, 9, 10, 11))

            ' Type 1 is Sequential at Press, &H90, plus eight keys: &H98.
            Assert.Equal(&H98, FormatABG.ScanCodeTable(200).Flag)
            Assert.Equal({"SeqMacro", "A", "B", "C", "D", "E"}, {head.lblMacro.Text, head.lblKey0.Text, head.lblKey1.Text, head.lblKey2.Text, head.lblKey3.Text, head.lblKey4.Text})
            Dim cont As UCFABMacroKey = Row(f, 201)
            ' Slot 201 holds keys 5 to 10 from its Flag on: F, G, H, then 0.
            Assert.Equal({"Cont   F", "G", "H", "None"}, {cont.lblMacro.Text, cont.lblKey0.Text, cont.lblKey1.Text, cont.lblKey2.Text})
            Assert.False(cont.btnEdit.Visible)

            Dim before As Byte()() = FormatABG.ScanCodeTable.Select(Function(s) s.ToBytes()).ToArray()
            Dim shown As Integer() = Nothing
            head = Row(f, 200)
            DriveDialog(Of FrmEditMacroExt)(AddressOf head.btnEdit.PerformClick,
                Sub(d)
                    shown = Keys(d).Select(Function(c) c.SelectedIndex).ToArray()
                    Define(d, 0, 1)
                    d.btnCancel.PerformClick()
                End Sub)
            ' Keys 8 to 14 show 0: slot 201's bytes after H are zero, and the count of 8 is below
            ' 12, so slot 202 is not read.
            Assert.Equal({4, 5, 6, 7, 8, 9, 10, 11, 0, 0, 0, 0, 0, 0, 0}, shown)
            ' Cancel writes nothing, because the dialog writes back only on OK.
            Assert.Equal(before, FormatABG.ScanCodeTable.Select(Function(s) s.ToBytes()).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ExtMacroCountsToItsLastKeyAndAShorterOneClearsWhatItLeaves()
        Using f As New FrmFormatAB
            f.Show()
            Dim head As UCFABMacroKey = Row(f, 130)
            Dim codes(12) As Integer
            codes(0) = 4 : codes(12) = 5
            DriveDialog(Of FrmEditMacroExt)(AddressOf head.btnExtMacro.PerformClick, Sub(d) DefineAndConfirm(d, 0, codes))
            ' The count is the index of the last non-zero key plus one: 12 + 1 = 13, and &H80 + 13
            ' = &H8D.
            Assert.Equal(&H8D, FormatABG.ScanCodeTable(130).Flag)
            ' Key 12 sits in slot (12 + 1) \ 6 = 2 at byte 13 Mod 6 = 1, which is slot 132's
            ' USBCode1.
            Assert.Equal({0, 5, 0, 0, 0, 0}, FormatABG.ScanCodeTable(132).ToBytes().Select(Function(b) CInt(b)))
            Assert.StartsWith("Cont", Row(f, 132).lblMacro.Text)

            ' Slot 133 lies past the three slots the dialog writes; this mark shows that it stays
            ' untouched.
            FormatABG.ScanCodeTable(133).Flag = &H40
            DriveDialog(Of FrmEditMacroExt)(AddressOf Row(f, 130).btnExtMacro.PerformClick, Sub(d) DefineAndConfirm(d, 0, 4, 6))
            Assert.Equal({&H82, 4, 6, 0, 0, 0}, FormatABG.ScanCodeTable(130).ToBytes().Select(Function(b) CInt(b)))
            ' The old count of 13 reached slot 2, so slots 131 and 132 are rewritten with zeros
            ' even though the new count is 2.
            Assert.Equal(New Byte(5) {}, FormatABG.ScanCodeTable(131).ToBytes())
            Assert.Equal(New Byte(5) {}, FormatABG.ScanCodeTable(132).ToBytes())
            Assert.Equal(&H40, FormatABG.ScanCodeTable(133).Flag)
            Assert.True(Row(f, 132).pnlNormal.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExtMacroOffersNoMoreKeysThanTheSlotsItWasHanded()
        Using f As New FrmFormatAB
            f.Show()
            Dim enabled As Boolean() = Nothing
            DriveDialog(Of FrmEditMacroExt)(AddressOf Row(f, 254).btnExtMacro.PerformClick,
                Sub(d)
                    enabled = Keys(d).Select(Function(c) c.Enabled).ToArray()
                    d.btnCancel.PerformClick()
                End Sub)
            ' From slot 254 only slots 254 and 255 are handed in, and keys 0 to 10 fall in slots 0
            ' and 1: key 10 is in (10 + 1) \ 6 = 1, key 11 in slot 2.
            Assert.Equal(Enumerable.Range(0, 15).Select(Function(i) i < 11), enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EditDefinesAMacroKeyAndEveryRowOfItsSlotShowsIt()
        Using f As New FrmFormatAB
            f.Show()
            ' Every row on this tab tagged 184 is checked.
            Dim rows As UCFABMacroKey() = f.tpgMacroKeys3.Controls.OfType(Of UCFABMacroKey)().Where(Function(r) CStr(r.Tag) = "184").ToArray()
            f.tabFAB.SelectedTab = f.tpgMacroKeys3
            DriveDialog(Of FrmEditMacroFunc)(AddressOf rows(0).btnEdit.PerformClick,
                Sub(d)
                    d.rbMacroKey.Checked = True
                    d.cboMacroType.SelectedIndex = 1
                    d.cboKey0.SelectedIndex = 4
                    d.cboKey2.SelectedIndex = 6
                    d.btnOK.PerformClick()
                End Sub)
            ' &H93 is Sequential at Press, &H90, plus a count of 3, since key 2 is the last
            ' non-zero key.
            Assert.Equal({&H93, 4, 0, 6, 0, 0}, FormatABG.ScanCodeTable(184).ToBytes().Select(Function(b) CInt(b)))
            For Each r As UCFABMacroKey In rows
                Assert.Equal({"SeqMacro", "A", "None", "C"}, {r.lblMacro.Text, r.lblKey0.Text, r.lblKey1.Text, r.lblKey2.Text})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EditWritesBackTheMacroTypeAndTheI2cCodeAsItReadsThem()
        Using f As New FrmFormatAB
            f.Show()
            FormatABG.ScanCodeTable(130).SetBytes(New Byte() {&HA2, 4, 5, 0, 0, 0}, 0)
            Dim r As UCFABMacroKey = Row(f, 130)
            DriveDialog(Of FrmEditMacroFunc)(AddressOf r.btnEdit.PerformClick,
                Sub(d)
                    d.cboKey2.SelectedIndex = 6
                    d.btnOK.PerformClick()
                End Sub)
            ' The upper nibble &HA0 read from the slot is kept, and the count rises from 2 to 3
            ' once key 2 is set.
            Assert.Equal(&HA3, FormatABG.ScanCodeTable(130).Flag)

            DriveDialog(Of FrmEditMacroFunc)(AddressOf r.btnEdit.PerformClick,
                Sub(d)
                    d.rbNormalKey.Checked = True
                    d.hexPS2Set1.Text = "1A"
                    d.btnOK.PerformClick()
                End Sub)
            Assert.Equal(&HA, FormatABG.ScanCodeTable(130).PS2Set1Code)
        End Using
    End Sub
End Class
