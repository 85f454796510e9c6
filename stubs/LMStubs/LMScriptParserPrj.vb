' Stand-in for the maker's script parser (LMScriptParserPrj): reads and rewrites the event functions
' of the page script. A function is written as
'   function Name()
'   {
'   ShowObject("Image1");
'   Image2.Hide();
'   }
' where ShowObject/HideObject lines are the rollover and Object.Action() lines the event actions.
Imports System.Text.RegularExpressions

Namespace LMScriptParserPrj

    Public Class CLMScriptParser
        Private Shared ReadOnly RollOverLine As New Regex("^(Show|Hide)Object\(""(\w+)""\);$")
        Private Shared ReadOnly ActionLine As New Regex("^(\w+)\.(\w+)\(\);$")

        Private Shared Function FindFunction(ByVal script As String, ByVal name As String) As Match
            Return Regex.Match(script, "^function " & Regex.Escape(name) & "\(\)\r?\n\{\r?\n(.*?)^\}\r?\n?", RegexOptions.Multiline Or RegexOptions.Singleline)
        End Function

        Private Shared Function BodyLines(ByVal script As String, ByVal name As String) As List(Of String)
            Dim m As Match = FindFunction(If(script, ""), name)
            If Not m.Success Then Return New List(Of String)
            Return m.Groups(1).Value.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim()).ToList()
        End Function

        ' Replaces the lines that match kind with newLines, keeping the others; a function left
        ' empty is removed.
        Private Shared Function Rewrite(ByVal script As String, ByVal name As String, ByVal kind As Regex, ByVal newLines As IEnumerable(Of String)) As String
            script = If(script, "")
            Dim body As List(Of String) = BodyLines(script, name)
            body.RemoveAll(Function(l) kind.IsMatch(l))
            body.AddRange(newLines)
            Dim text As String = ""
            If body.Count > 0 Then text = "function " & name & "()" & vbCrLf & "{" & vbCrLf & String.Join(vbCrLf, body) & vbCrLf & "}" & vbCrLf
            Dim m As Match = FindFunction(script, name)
            If m.Success Then Return script.Remove(m.Index, m.Length).Insert(m.Index, text)
            If text <> "" AndAlso script <> "" AndAlso Not script.EndsWith(vbLf) Then script &= vbCrLf
            Return script & text
        End Function

        Private Shared Function ToArray(ByVal items As List(Of String)) As String()
            Return If(items.Count = 0, Nothing, items.ToArray())
        End Function

        Public Sub GetRollOverObjectsInFunction(ByVal script As String, ByVal name As String, ByRef objects As String())
            objects = ToArray(BodyLines(script, name).Where(Function(l) RollOverLine.IsMatch(l)).Select(Function(l) RollOverLine.Match(l).Groups(2).Value).ToList())
        End Sub

        ' state -1 shows the objects, 0 hides them.
        Public Sub SetRollOverObjectsInFunction(ByVal script As String, ByVal name As String, ByVal objects As String(), ByVal state As Integer, ByRef result As String)
            Dim verb As String = If(state <> 0, "Show", "Hide")
            result = Rewrite(script, name, RollOverLine, If(objects, New String() {}).Select(Function(o) verb & "Object(""" & o & """);"))
        End Sub

        ' Each entry reads "Object.Action".
        Public Sub GetEventActionInFunction(ByVal script As String, ByVal name As String, ByRef actions As String())
            actions = ToArray(BodyLines(script, name).Where(Function(l) ActionLine.IsMatch(l)).Select(Function(l) l.Substring(0, l.Length - 3)).ToList())
        End Sub

        Public Sub SetEventActionInFunction(ByVal script As String, ByVal name As String, ByVal actions As String(), ByRef result As String)
            result = Rewrite(script, name, ActionLine, If(actions, New String() {}).Select(Function(a) a & "();"))
        End Sub
    End Class

    Public Class CLMScriptParserClass
        Inherits CLMScriptParser
    End Class

End Namespace
