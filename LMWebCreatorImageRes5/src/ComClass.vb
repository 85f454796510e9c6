' Shows FormImage as a modal dialog over a caller-supplied image object, exposed through COM, and
' reports whether the user confirmed it; Execute passes the object and language codes to the form,
' then disposes the form.
Imports System.Runtime.InteropServices
Imports LMHypImageWRP5

<ComClass(ComClass.ClassId, ComClass.InterfaceId, ComClass.EventsId)> _
Public Class ComClass

    Public Const ClassId As String = "8419BD9E-008B-4a0b-B147-326143DCC9CB"
    Public Const InterfaceId As String = "E916DB3C-1160-4668-8640-036E4B2A7E59"
    Public Const EventsId As String = "8498C62D-09C7-4cb9-8845-927463804EF0"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function Execute(ByRef imgparam As Object, ByVal lang As String) As Boolean

        Dim f As FormImage = New FormImage(lang)
        f.m_img = imgparam
        ' lang is split by position, so "en-US" gives lang "en" and slang "US".
        f.lang = Mid(lang, 1, 2)
        f.slang = Mid(lang, 4, 2)
        f.m_img.SetWindowOwner(f.Handle)

        ' True only when the dialog closes with OK; Cancel or any other result returns False.
        Execute = False
        If (f.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            Execute = True
        End If

        f.Dispose()
        f = Nothing
    End Function

End Class
