''' <summary>
''' The keyboard controller's configuration image. It is kept as one binary file of 2291 bytes,
''' its blocks one after the other:
'''
''' | offset | bytes | block                                                                    |
''' |--------|-------|--------------------------------------------------------------------------|
''' | 0      | 60    | Header: Format ID, Revision (Reserved00), Reserved01-06, MfrData0-19,     |
''' |        |       | Reserved10-17, Reserved20-21, Debounce Down Time, Debounce Up Time,       |
''' |        |       | Col00-Col19 Ghost Disabled                                               |
''' | 60     | 55    | SFunc: flags (bit 0 LFn on at power on, bit 1 RFn on at power on, bits    |
''' |        |       | 2-3 LFn mode, bit 4 RFn mode, bit 5 auto save, bit 6 backlit auto off     |
''' |        |       | prescaler, bit 7 CleanRemind fading), LedSpecialEn L/H, I2cConfig L/H,    |
''' |        |       | SFuncReserved0_0-0_5, CleanLock LED Sel Mask, CleanRemind Blink Period,   |
''' |        |       | CleanLock Blink Period, General LED Blink Enabled, CleanRemind Fading     |
''' |        |       | Setting, SFuncReserved0_11-0_17, PWM On Duty, PWM Period, PWM Step, PWM   |
''' |        |       | Flags (bit 0 auto on at key, bit 1 auto on at power on, bit 2 inverted,   |
''' |        |       | bit 3 auto off), PWM Auto Off Time H/L, SFuncReserved1_0-1_25             |
''' | 115    | 640   | Matrix0 to Matrix3, 160 bytes each: the SK code at each matrix position   |
''' | 755    | 1536  | ScanCodeTable: 256 entries of Flag, USBCode1, USBCode0, PS2Set1Code,      |
''' |        |       | PS2Set2Code, PS2Set3Code                                                 |
''' </summary>
Public Class CFormatAB
    Public Const HeaderSize As Integer = 60
    Public Const SFuncSize As Integer = 55
    Public Const MatrixSize As Integer = 160
    Public Const FileSize As Integer = HeaderSize + SFuncSize + 4 * MatrixSize + 256 * 6

    ''' <summary>One slot of the scan code table: a normal, macro, function or Num Lock shift key.</summary>
    Public Class CScanCodeEntry
        Public Flag As Byte
        Public USBCode1 As Byte
        Public USBCode0 As Byte
        Public PS2Set1Code As Byte
        Public PS2Set2Code As Byte
        Public PS2Set3Code As Byte

        ''' <summary>The six bytes in file order.</summary>
        Public Function ToBytes() As Byte()
            Return {Flag, USBCode1, USBCode0, PS2Set1Code, PS2Set2Code, PS2Set3Code}
        End Function

        ''' <summary>Takes the six bytes in file order from data, starting at offset.</summary>
        Public Sub SetBytes(ByVal data() As Byte, ByVal offset As Integer)
            Flag = data(offset) : USBCode1 = data(offset + 1) : USBCode0 = data(offset + 2)
            PS2Set1Code = data(offset + 3) : PS2Set2Code = data(offset + 4) : PS2Set3Code = data(offset + 5)
        End Sub
    End Class

    Public Header(HeaderSize - 1) As Byte
    Public SFunc(SFuncSize - 1) As Byte
    Public Matrix()() As Byte = {New Byte(MatrixSize - 1) {}, New Byte(MatrixSize - 1) {}, New Byte(MatrixSize - 1) {}, New Byte(MatrixSize - 1) {}}
    Public ScanCodeTable(255) As CScanCodeEntry

    ''' <summary>
    ''' The SK key names by code: the standard keys by their USB HID keyboard usage; codes 124 to
    ''' 255 are the custom slots Cust_0 to Cust_131.
    ''' </summary>
    Public SKKeyName() As String = {"None", "ErrorRollOver", "POSTFail", "ErrorUndefined",
        "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z",
        "1", "2", "3", "4", "5", "6", "7", "8", "9", "0",
        "Enter", "Esc", "Backspace", "Tab", "Space", "-", "=", "[", "]", "\", "NonUS #", ";", "'", "`", ",", ".", "/", "CapsLock",
        "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12",
        "PrintScreen", "ScrollLock", "Pause", "Insert", "Home", "PageUp", "Delete", "End", "PageDown",
        "Right", "Left", "Down", "Up", "NumLock", "KP /", "KP *", "KP -", "KP +", "KP Enter",
        "KP 1", "KP 2", "KP 3", "KP 4", "KP 5", "KP 6", "KP 7", "KP 8", "KP 9", "KP 0", "KP .",
        "NonUS \", "Application", "Power", "KP =",
        "F13", "F14", "F15", "F16", "F17", "F18", "F19", "F20", "F21", "F22", "F23", "F24",
        "Execute", "Help", "Menu", "Select", "Stop", "Again", "Undo", "Cut"}

    ''' <summary>
    ''' The SK function names by code; a "#" after the first character marks a function that takes
    ''' a parameter.
    ''' </summary>
    Public SKFuncName() As String = {"None", "LFn", "RFn", "AutoSave Setting", "Backlit On/Off", "Backlit Up", "Backlit Down",
        "Backlit Level#", "CleanRemind Off", "CleanLock", "LedSpecialEn Toggle", "GPO Toggle"}

    ''' <summary>A new image: all zeros but its Format ID, &amp;HAB.</summary>
    Public Sub New()
        Header(0) = &HAB
        For i As Integer = 0 To 255
            ScanCodeTable(i) = New CScanCodeEntry
        Next
        ReDim Preserve SKKeyName(255)
        For i As Integer = 124 To 255
            SKKeyName(i) = "Cust_" & (i - 124)
        Next
        ReDim Preserve SKFuncName(255)
    End Sub

    ''' <summary>
    ''' Reads an image file. A file of another size is refused and the image stays as it was.
    ''' </summary>
    Public Sub Load(ByVal fileName As String)
        Dim data() As Byte = File.ReadAllBytes(fileName)
        If data.Length <> FileSize Then
            Throw New InvalidDataException(fileName & " has " & data.Length & " bytes; an image file has " & FileSize & ".")
        End If
        Dim p As Integer = 0
        Array.Copy(data, p, Header, 0, HeaderSize) : p += HeaderSize
        Array.Copy(data, p, SFunc, 0, SFuncSize) : p += SFuncSize
        For Each m As Byte() In Matrix
            Array.Copy(data, p, m, 0, MatrixSize) : p += MatrixSize
        Next
        For Each entry As CScanCodeEntry In ScanCodeTable
            entry.SetBytes(data, p) : p += 6
        Next
    End Sub

    ''' <summary>Writes the image file, in the layout that Load reads.</summary>
    Public Sub Save(ByVal fileName As String)
        Dim data As New List(Of Byte)(FileSize)
        data.AddRange(Header)
        data.AddRange(SFunc)
        For Each m As Byte() In Matrix
            data.AddRange(m)
        Next
        For Each entry As CScanCodeEntry In ScanCodeTable
            data.AddRange(entry.ToBytes())
        Next
        File.WriteAllBytes(fileName, data.ToArray())
    End Sub
End Class
