''' <summary>
''' Checks the hex box's conversions both ways and its keystroke filter, then a matrix cell in a new
''' main window: its one-item list, the full list after a drop-down, and how its pick is written
''' into its own matrix.
''' </summary>
Public Class ControlTests
    <Fact>
    Public Sub HexBoxShowsValueInHexAndReadsWhatIsTyped()
        Using box As New UCHexTextBox
            box.Value = 171
            Assert.Equal("AB", box.Text)
            box.Text = "1a"
            Assert.Equal(26, box.Value)
            box.Text = ""
            Assert.Equal(0, box.Value)
            ' Text that cannot be parsed reads as 0, because TryParse leaves its result at 0 when
            ' it fails.
            box.Text = "zz"
            Assert.Equal(0, box.Value)

            Dim typed As New KeyPressEventArgs("z"c)
            Raise(box, "OnKeyPress", typed)
            Assert.True(typed.Handled)
            ' ChrW(8) is Backspace, a control character, so it gets through the filter just as the
            ' hex digits do in either case.
            For Each key As Char In "9fF" & ChrW(8)
                typed = New KeyPressEventArgs(key)
                Raise(box, "OnKeyPress", typed)
                Assert.False(typed.Handled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MatrixCellListsTheKeysWhenOpenedAndWritesThePickIntoItsMatrix()
        Using f As New FrmFormatAB
            Dim cell As UCFABMatrixKey = ByTag(Of UCFABMatrixKey)(f.tpgMatrix1, "9F")
            ' A new image is all zeros, so until the list is filled the cell lists only the name
            ' for code 0.
            Assert.Equal({"None"}, cell.Items.Cast(Of String)())
            Raise(cell, "OnDropDown", EventArgs.Empty)
            Assert.Equal(Enumerable.Range(0, 256).Select(AddressOf SKKeyText), cell.Items.Cast(Of String)())
            cell.SelectedIndex = 255
            Assert.Equal(255, FormatABG.Matrix(1)(&H9F))
            Assert.True({0, 2, 3}.All(Function(m) FormatABG.Matrix(m).All(Function(b) b = 0)))
            FormatABG.Matrix(1)(&H9F) = 4
            cell.LoadData()
            Assert.Equal("A", cell.Text)
        End Using
    End Sub
End Class
