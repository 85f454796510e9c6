' Shows a modal sound dialog for a late-bound sound object and returns True only when the user
' confirms with OK; Option Strict Off allows the late-bound SetWindowOwner call.
Option Strict Off
Option Explicit On

<ComClass(ComClass.ClassId, ComClass.InterfaceId, ComClass.EventsId)> _
Public Class ComClass

    Public Const ClassId As String = "1A81EE18-5C19-46c3-BA18-07767C056116"
    Public Const InterfaceId As String = "351D033E-9B2F-4711-9458-ED884B79C50C"
    Public Const EventsId As String = "D65736D9-1FAE-48db-8B51-A6C0280F19E5"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function Execute(ByRef soundparam As Object, ByVal lang As String) As Boolean

        Dim f As New FormSound(lang)

        f.m_sound = soundparam
        ' For "de-CH", lang becomes "de" and slang "CH"; shorter strings give shorter or empty
        ' parts.
        f.lang = Mid(lang, 1, 2)
        f.slang = Mid(lang, 4, 2)

        ' The form handle is passed before ShowDialog.
        f.m_sound.SetWindowOwner(f.Handle)

        Execute = False

        If f.ShowDialog() = DialogResult.OK Then

            Execute = True

        End If

        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        f.Dispose()
        f = Nothing

    End Function
End Class
