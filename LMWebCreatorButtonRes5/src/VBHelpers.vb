' Reads the label's font and its text, outline and shadow colours, passes them with the window
' handle and both language strings to the utility's ChooseFontA, and writes the colours back to
' the label only when that call returns nonzero.
Imports Microsoft.VisualBasic
Imports LMUtilCOM5

Module VBHelpers
    
#Region "Externals"

    Public Const SW_NORMAL As Integer = 1
    Public Const SW_MAXIMIZE As Integer = 3
    Public Const SW_MINIMIZE As Integer = 6

#End Region

    Public Function ChooseFont(ByVal hwnd As IntPtr, _
                                ByVal lang As String, _
                                ByVal slang As String, _
                                ByVal lbl As LMHypButtonWrp5.CLMLabel) As Font

        Dim fntLbl As Long
        Dim clrLbl As Long
        Dim fOutline As Boolean
        Dim clrOL As Long
        Dim clrShadow As Long
        Dim util As LMUtilCOM5.CLMUtil
        Dim iRet As Integer

        lbl.GetFont(fntLbl)
        lbl.GetTextColor(clrLbl, clrOL, clrShadow, fOutline)
        util = New LMUtilCOM5.CLMUtilClass
        iRet = util.ChooseFontA(hwnd, _
                    fntLbl, clrLbl, clrOL, clrShadow, lang, slang)
        ' A zero return leaves the label's colours as they were, and the outline flag read earlier
        ' goes back to the label unchanged.
        If Not iRet = 0 Then
            lbl.SetTextColor(clrLbl, clrOL, clrShadow, fOutline)
        End If

    End Function

End Module
