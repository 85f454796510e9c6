Imports LMHypKernelWrp5
Imports LMScriptParserPrj
 
Public Class Util
    Public Function ChooseColor(ByRef kernel As CLMKernel, ByVal parent As System.Windows.Forms.Form, ByVal col As System.Drawing.Color) As System.Drawing.Color
        Dim arr As Array
        Dim ofd As New System.Windows.Forms.ColorDialog
        ofd.AllowFullOpen = True
        ofd.AnyColor = True
        ofd.Color = col
        kernel.GetCustomColors(arr)
        With ofd
            .CustomColors = arr
            ' Custom colors are stored back only on OK, so cancelling keeps the kernel's saved
            ' set.
            If .ShowDialog(parent) = Windows.Forms.DialogResult.OK Then
                kernel.SetCustomColors(.CustomColors)
            End If
        End With
        ' Read before Dispose; after Cancel this is still col.
        ChooseColor = ofd.Color
        ofd.Dispose()

    End Function
End Class
