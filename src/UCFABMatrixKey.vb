''' <summary>
''' A cell of a matrix tab. Tag is its matrix position in hex ("0" to "9F"); it shows the SK key
''' name stored there in its matrix of FormatABG, and the SK code the user picks goes straight
''' into the image. UCFABMatrix0Key to UCFABMatrix3Key differ only in the matrix they show.
''' </summary>
Public Class UCFABMatrixKey
    Inherits ComboBox

    Private ReadOnly MatrixIndex As Integer
    Private IsInLoad As Boolean
    Private IsFilled As Boolean

    Public Sub New(ByVal matrixIndex As Integer)
        Me.MatrixIndex = matrixIndex
        DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private ReadOnly Property Position As Integer
        Get
            Return Convert.ToInt32(CStr(Tag), 16)
        End Get
    End Property

    Public Sub LoadData()
        If Tag Is Nothing OrElse FormatABG Is Nothing Then Return
        Dim code As Byte = FormatABG.Matrix(MatrixIndex)(Position)
        IsInLoad = True
        If IsFilled Then
            SelectedIndex = code
        Else
            Items.Clear()
            Items.Add(SKKeyText(code))
            SelectedIndex = 0
        End If
        IsInLoad = False
    End Sub

    ' The 256 names are listed only once the user comes to the cell, so that the 640 cells of the
    ' main window are made quickly; until then the cell lists only its own key.
    Private Sub FillList(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Enter, Me.DropDown
        If IsFilled OrElse FormatABG Is Nothing Then Return
        IsInLoad = True
        BeginUpdate()
        Items.Clear()
        For code As Integer = 0 To 255
            Items.Add(SKKeyText(code))
        Next
        EndUpdate()
        IsFilled = True
        LoadData()
    End Sub

    Private Sub UCFABMatrixKey_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.SelectedIndexChanged
        If IsInLoad OrElse Not IsFilled OrElse SelectedIndex < 0 Then Return
        FormatABG.Matrix(MatrixIndex)(Position) = CByte(SelectedIndex)
    End Sub
End Class

Public Class UCFABMatrix0Key
    Inherits UCFABMatrixKey
    Public Sub New()
        MyBase.New(0)
    End Sub
End Class

Public Class UCFABMatrix1Key
    Inherits UCFABMatrixKey
    Public Sub New()
        MyBase.New(1)
    End Sub
End Class

Public Class UCFABMatrix2Key
    Inherits UCFABMatrixKey
    Public Sub New()
        MyBase.New(2)
    End Sub
End Class

Public Class UCFABMatrix3Key
    Inherits UCFABMatrixKey
    Public Sub New()
        MyBase.New(3)
    End Sub
End Class
