' Exposes a COM-visible entry point that shows a modal FormButton dialog for a caller-supplied
' button object and returns True only when the dialog closes with OK.
Imports LMHypButtonWrp5

<Microsoft.VisualBasic.ComClass(ComClass.ClassId, ComClass.InterfaceId, ComClass.EventsId)> Public Class ComClass

    Public Const ClassId As String = "2D10B57F-FD22-4e47-A889-4A95738949B8"
    Public Const InterfaceId As String = "64B8186F-D716-4b1e-B313-9D8CD80EDE91"
    Public Const EventsId As String = "7DD2B897-F017-4980-8EBB-0FA514FA0ADF"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function Execute(ByRef butparam As Object, ByVal lang As String) As Boolean

        ' Preset so that a failed form construction, which shows a message box and exits, returns
        ' False.
        Execute = False

        Dim form As FormButton
        Try
            form = New FormButton(lang)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "UNHANDLED EXCEPTION")
            Exit Function
        End Try

        form.button = butparam
        ' lang is split by position, so "en-US" gives lang "en" and slang "US".
        form.lang = Mid(lang, 1, 2)
        form.slang = Mid(lang, 4, 2)

        Dim button As CLMButton
        button = form.button
        button.SetWindowOwner(form.Handle)

        If form.ShowDialog = DialogResult.OK Then Execute = True

        form.Dispose()
        form = Nothing

    End Function

End Class
