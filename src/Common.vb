''' <summary>
''' State shared by the forms and controls.
''' </summary>
Public Module Common
    ''' <summary>The image being edited.</summary>
    Public FormatABG As CFormatAB

    ''' <summary>
    ''' The name of an SK key code as the key lists show it, with FrmEditMacroFunc's placeholder
    ''' ("SKKey" and the code in hex) where the name is Nothing.
    ''' </summary>
    Public Function SKKeyText(ByVal code As Integer) As String
        If FormatABG.SKKeyName(code) Is Nothing Then Return "SKKey" & Hex(code)
        Return FormatABG.SKKeyName(code)
    End Function
End Module
