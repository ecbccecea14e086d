''' <summary>
''' Loads an image from bytes and checks the first and last byte of each block against the layout's
''' offsets. It then saves the image back and compares the bytes, and checks that a file one byte
''' short is refused without touching the image.
''' </summary>
Public Class ImageFileTests
    <Fact>
    Public Sub ReadsAndWritesTheImageByteForByteInItsLayout()
        Dim data() As Byte = ImageBytes()
        Dim image As New CFormatAB
        image.Load(TempFile(data))

        Assert.Equal(data(0), image.Header(0))
        Assert.Equal(data(59), image.Header(59))
        Assert.Equal(data(60), image.SFunc(0))
        Assert.Equal(data(114), image.SFunc(54))
        Assert.Equal(data(115), image.Matrix(0)(0))
        ' 115 + 3 * 160 + 159 = 754, the last byte before the scan code table, which starts at
        ' 755.
        Assert.Equal(data(115 + 3 * 160 + 159), image.Matrix(3)(159))
        Assert.Equal(data(755), image.ScanCodeTable(0).Flag)
        ' 755 + 6 * 255 + 5 = 2290, the last of the 2291 bytes.
        Assert.Equal(data(755 + 6 * 255 + 5), image.ScanCodeTable(255).PS2Set3Code)

        Dim copy As String = TempFile(Nothing)
        image.Save(copy)
        Assert.Equal(data, File.ReadAllBytes(copy))
    End Sub

    <Fact>
    Public Sub RefusesAFileOfAnotherSizeAndKeepsTheImage()
        Dim image As New CFormatAB
        image.Matrix(2)(7) = 9
        Assert.Throws(Of InvalidDataException)(Sub() image.Load(TempFile(ImageBytes().Take(CFormatAB.FileSize - 1).ToArray())))
        Assert.Equal(&HAB, image.Header(0))
        Assert.Equal(9, image.Matrix(2)(7))
        Assert.Equal(0, image.ScanCodeTable(0).Flag)
    End Sub
End Class
