' Stand-in for the maker's utility library (LMUtilCOM5): the font and colour chooser.
Imports LMHypKernelWrp5

Namespace LMUtilCOM5

    Public Class CLMUtil
        ' Opens a font dialog on the font behind the handle, with color as a 0xBBGGRR value. On OK
        ' the font is changed in place, color takes the chosen colour, and the result is nonzero;
        ' the other two colours pass through.
        Public Function ChooseFontA(ByVal hwnd As Object, ByRef font As Object, ByRef color As Object, ByRef color2 As Object, ByRef color3 As Object, ByVal lang As String, ByVal slang As String) As Integer
            Dim target As LMFontRef = LMFontRef.FromHandle(CLng(font))
            Using dlg As New FontDialog
                dlg.ShowColor = True
                If target IsNot Nothing Then dlg.Font = target.Font
                dlg.Color = ColorTranslator.FromWin32(CInt(color))
                If dlg.ShowDialog() <> DialogResult.OK Then Return 0
                If target IsNot Nothing Then target.Font = dlg.Font
                color = CLng(ColorTranslator.ToWin32(dlg.Color))
                Return 1
            End Using
        End Function
    End Class

    Public Class CLMUtilClass
        Inherits CLMUtil
    End Class

End Namespace
