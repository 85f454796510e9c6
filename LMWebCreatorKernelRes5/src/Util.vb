' Shows a color picker seeded with the given color and with custom colors read from the kernel,
' and stores the edited custom colors back to the kernel only when the user clicks OK.
Imports LMHypKernelWrp5
Imports LMScriptParserPrj
 
Public Class Util
    Public Function ChooseColor(ByRef kernel As CLMKernel, ByVal parent As System.Windows.Forms.Form, ByVal col As System.Drawing.Color) As System.Drawing.Color
        Dim arr As Array
        Dim colorDialog As New System.Windows.Forms.ColorDialog
        colorDialog.AllowFullOpen = True
        colorDialog.AnyColor = True
        colorDialog.Color = col
        kernel.GetCustomColors(arr)
        With colorDialog
            .CustomColors = arr
            If .ShowDialog(parent) = Windows.Forms.DialogResult.OK Then
                kernel.SetCustomColors(.CustomColors)
            End If
        End With
        ' The result is read before Dispose so the dialog's color is captured.
        ChooseColor = colorDialog.Color
        colorDialog.Dispose()

    End Function
End Class
