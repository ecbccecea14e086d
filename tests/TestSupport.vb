' The forms share FormatABG and one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestSupport
    ''' <summary>
    ''' Runs click, which opens a modal dialog of type T, and drives that dialog once it is open:
    ''' drive sets its controls and presses OK or Cancel.
    ''' </summary>
    Sub DriveDialog(Of T As Form)(ByVal click As Action, ByVal drive As Action(Of T))
        Dim failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                    If dialog Is Nothing OrElse Not dialog.Visible Then Return
                    timer.Stop()
                    Try
                        drive(dialog)
                    Catch ex As Exception
                        failure = ex
                        dialog.Close()
                    End Try
                End Sub
            timer.Start()
            click()
        End Using
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>An image file of 2291 bytes, byte i being (i * 7 + 3) Mod 256.</summary>
    Function ImageBytes() As Byte()
        Return Enumerable.Range(0, CFormatAB.FileSize).Select(Function(i) CByte((i * 7 + 3) Mod 256)).ToArray()
    End Function

    Function TempFile(ByVal data() As Byte) As String
        Dim name As String = Path.GetTempFileName()
        If data IsNot Nothing Then File.WriteAllBytes(name, data)
        Return name
    End Function

    ''' <summary>The control on page whose Tag is tag.</summary>
    Function ByTag(Of T As Control)(ByVal page As Control, ByVal tag As String) As T
        Return page.Controls.OfType(Of T)().First(Function(c) CStr(c.Tag) = tag)
    End Function

    ''' <summary>Raises a control's event the way Windows Forms does, through its On... method.</summary>
    Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub
End Module
