' Holds window show-state constants and a check on names for generated script objects: a name must
' start with a letter or underscore, continue with letters, digits or underscores, and differ from
' every listed reserved word.
Imports LMHypKernelWrp5
Imports LMScriptParserPrj

Public Class VBHelpers

    Public Const SW_NORMAL = 1
    Public Const SW_MINIMIZE = 6
    Public Const SW_MAXIMIZE = 3

    ''' <summary>
    ''' The names are compared case-sensitively, so "Class" passes while "class" is rejected.
    ''' </summary>
    Private jsKeywords() As String = New String() { _
        "abstract", "boolean", "break", "byte", "case", "catch", "char", "class", _
        "const", "continue", "default", "delete", "do", "double", "else", "extends", _
        "false", "final", "finally", "float", "for", "function", "goto", "if", _
        "implements", "import", "in", "instanceof", "int", "interface", "long", "native", _
        "new", "null", "package", "private", "protected", "public", "return", "short", _
        "static", "super", "switch", "synchronized", "this", "throw", "throws", "transient", _
        "true", "try", "typeof", "var", "void", "while", "with", "reset", _
        "submit"}

    'Check whether the String can be accepted as a Object name
    Function IsObjectNameValid(ByVal kern As CLMKernel, ByVal name As String) As Boolean
        Dim i As Integer

        ' OrElse skips the first-character test for an empty name, and UCase makes letter checks
        ' case-insensitive.
        If Len(name) = 0 OrElse InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ_", UCase(Mid(name, 1, 1))) = 0 Then
            IsObjectNameValid = False
            Exit Function
        End If
        ' A one-character name such as "x" skips this loop, since 2 To 1 is empty.
        For i = 2 To Len(name)
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ01234567890_", UCase(Mid(name, i, 1))) = 0 Then
                IsObjectNameValid = False
                Exit Function
            End If
        Next

        For i = 0 To UBound(jsKeywords)
            If name = jsKeywords(i) Then
                IsObjectNameValid = False
                Exit Function
            End If
        Next

        IsObjectNameValid = True
    End Function
End Class
