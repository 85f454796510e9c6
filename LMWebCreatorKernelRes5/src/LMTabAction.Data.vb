' Fills and saves an Action tab for one edited object, with a tooltip (message, colour, font,
' delay, sound), a list of rollover objects and a list of event/action lines. SetTabActionData
' must run first to store the kernel, object, tooltip and event lists. ActivateForm then builds
' the controls once, reading the current rollover and event actions from the kernel script through
' the parser, and on later calls only refreshes the thumbnail. OK writes the rollover and event
' actions back into script functions named after the object, the subset and the event. m_names
' holds object names, m_hbitmaps holds thumbnails at the same indices, and cbEAObjects items are
' integer indices into both.
Option Strict Off
Option Explicit On

Imports LMUtilCOM5.CLMUtil
Imports LMHypKernelWrp5.CLMKernel
Imports LMHypKernelWrp5.CLMObject
Imports LMHypKernelWrp5.CLMToolTip
Imports System.Windows.Forms
Imports System.ComponentModel
Imports LMScriptParserPrj.CLMScriptParser
Imports LMUtilRes5

Partial Public Class LMTabAction
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only stores its arguments; apart from the delay box, no control is filled here. Script
    ''' function names are later built from the object name, the subset part and the event. With
    ''' object Btn1 and subset Page2 the mouse-enter function is Btn1_Page2_OnMouseEnter, and with
    ''' an empty subset it is Btn1_OnMouseEnter.
    ''' </summary>
    Sub SetTabActionData(ByVal lang As String, _
                         ByVal slang As String, _
                         ByVal newKernel As Object, _
                         ByVal newObject As Object, _
                         ByVal newSubSet As String, _
                         ByVal EnableToolTip As Boolean, _
                         ByVal EnableRollOver As Boolean, _
                         ByVal EnableEventAction As Boolean, _
                         ByVal newtooltip As Object, _
                         ByVal ListEventsName() As String, _
                         ByVal ListEventsDescription() As String)
        m_lang = lang
        m_slang = slang

        m_kernel = newKernel
        m_object = newObject
        m_tooltip = newtooltip
        ' The delay box is validated even when the tab is never shown (Mono validates every control
        ' when the dialog closes), so it holds the tooltip's delay from the start.
        If Not (m_tooltip Is Nothing) Then txtDelay.Text = m_tooltip.delay

        m_ListEventsName = ListEventsName
        m_ListEventsDescription = ListEventsDescription

        m_EnableToolTip = EnableToolTip
        m_EnableRollOver = EnableRollOver
        m_EnableEventAction = EnableEventAction

        ' Both names start equal. m_ObjectName keeps the name the script functions are read and
        ' written under, while m_LastObjectName follows renames shown in the lists.
        m_ObjectName = m_object.ObjectName
        m_LastObjectName = m_object.ObjectName

        ' The leading underscore is added only for a non-empty subset, which gives the single
        ' separator in the names above.
        m_SubSet = ""
        If newSubSet <> "" Then m_SubSet = "_" & newSubSet
    End Sub

    ''' <summary>
    ''' Builds the tab on the first call and afterwards only refreshes; m_blnInitDone separates the
    ''' two branches and is set at the end of the first pass.
    ''' </summary>
    Sub ActivateForm()
        Dim fctname As String
        Dim i As Integer
        Dim k As Integer
        Dim objectIndex As Object
        Dim isize As Object
        Dim ListBitmap() As Integer
        Dim ListRollover() As String
        Dim ListName() As String
        Dim ch As Object
        Dim j As Integer
        Dim newindex As Object
        Dim thumbsize As Object
        Dim ListObjectAction() As String
        Dim n As Long
        Dim eventaction As String

        If m_blnInitDone = True Then
            'maj thumnail
            m_object.RefreshThumnail()
            ' Later activations only refresh the edited object's thumbnail and follow a rename. The
            ' lists are not rebuilt.
            objectIndex = m_names.FindStringExact(m_LastObjectName)
            ' The thumbnail is requested two pixels smaller than a combo row, and a failed request
            ' stores 0 in its slot instead of raising.
            isize = cbEAObjects.ItemHeight - 2
            Try
                m_hbitmaps(objectIndex) = m_object.GetThumnail(isize, isize)
            Catch
                m_hbitmaps(objectIndex) = 0
            End Try
            ' A rename since the last activation is pushed into the name list, the event-action
            ' lines and the rollover title. m_LastObjectName is updated only after
            ' RenameObjectNameInTab, because that method looks up the old name through it.
            If m_LastObjectName <> m_object.ObjectName Then
                RenameObjectNameInTab(m_object.ObjectName)
                m_LastObjectName = m_object.ObjectName
                Me.lblTitreRollOVer.Text = m_textrollover & " " & m_object.ObjectName
            End If
        Else
            Me.lblTitreRollOVer.Text = m_textrollover & " " & m_object.ObjectName
            FillControls(m_EnableToolTip, m_EnableRollOver, m_EnableEventAction)
            lbRollOver.ItemsClear()

            If Me.PanelRollOver.Enabled = True Then
                ch = cbEAObjects.ItemHeight - 2
                m_kernel.GetListObjectNameFull(ListName, ListBitmap, m_hbitmaps, ch, ch)
                fctname = m_ObjectName & m_SubSet & "_" & "OnMouseEnter"
                ' The currently shown objects are read from this object's OnMouseEnter function; a
                ' listed name is ticked only when it matches exactly.
                scriptparser.GetRollOverObjectsInFunction(m_kernel.LMScript, fctname, ListRollover)
                If ListName Is Nothing Then
                    Me.PanelRollOver.Enabled = False
                Else
                    ' Rollover items are taken from ListName(1) onwards, so list item j-1
                    ' corresponds to ListName(j) when the existing targets are ticked.
                    For i = 1 To UBound(ListName)
                        lbRollOver.Add(ListName(i), 0, m_hbitmaps(i))
                    Next
                    If Not (ListRollover Is Nothing) Then
                        For i = 0 To UBound(ListRollover)
                            For j = 1 To UBound(ListName)
                                If ListRollover(i) = ListName(j) Then
                                    lbRollOver.SetItemChecked(j - 1, True)
                                End If
                            Next
                        Next
                    End If
                End If
            End If

            ' An object missing from m_names is appended, with its thumbnail in the next
            ' m_hbitmaps slot so both stay indexed alike. The combo receives its own item count as
            ' the index, which equals the new name's position when the combo already holds one
            ' index per earlier name.
            k = m_names.FindStringExact(m_object.ObjectName)
            If k < 0 Then
                m_names.Items.Add(m_object.ObjectName)
                newindex = 0
                If Not (m_hbitmaps Is Nothing) Then
                    newindex = UBound(m_hbitmaps) + 1
                End If
                ReDim Preserve m_hbitmaps(newindex)
                thumbsize = cbEAObjects.ItemHeight - 2
                Try
                    m_hbitmaps(newindex) = m_object.GetThumnail(thumbsize, thumbsize)
                Catch
                    m_hbitmaps(newindex) = 0
                End Try
                cbEAObjects.Items.Add(cbEAObjects.Items.Count)
            End If

            ' Each action found in an event's script function becomes one line such as 'OnClick :
            ' Image1.Show'. OK and RenameObjectNameInTab split these lines at the first colon, so
            ' the format must stay the same.
            lbEventAction.Items.Clear()
            If Me.PanelEventAction.Enabled = True Then
                If m_ListEventsName Is Nothing Then Exit Sub
                For i = 0 To UBound(m_ListEventsName)
                    fctname = m_ObjectName & m_SubSet & "_" & m_ListEventsName(i)
                    scriptparser.GetEventActionInFunction(m_kernel.LMScript, fctname, ListObjectAction)
                    If Not (ListObjectAction Is Nothing) Then
                        For n = 0 To UBound(ListObjectAction)
                            eventaction = m_ListEventsName(i) & " : " & ListObjectAction(n)
                            lbEventAction.Items.Add(eventaction)
                        Next
                    End If
                Next
            End If

            ' When rollover is unavailable but event actions are, the event-action page is shown
            ' first.
            If Not Me.PanelRollOver.Enabled And Me.PanelEventAction.Enabled = True Then
                TabControl1.SelectedTab = TabPageEventAction
            End If

            If m_LastObjectName <> m_object.ObjectName Then
                RenameObjectNameInTab(m_object.ObjectName)
                m_LastObjectName = m_object.ObjectName
            End If
            m_blnInitDone = True
        End If

    End Sub

    ''' <summary>
    ''' Appends objectaction to the entry whose EventName equals fctname, or creates that entry at
    ''' the end when none matches. A Nothing objectaction only makes sure the entry exists, leaving
    ''' its action array Nothing. Both arrays grow one slot at a time with ReDim Preserve, starting
    ''' from Nothing.
    ''' </summary>
    Private Sub AddEventObjectAction(ByRef ListEventObjectAction() As EventObjectAction, _
                                     ByRef fctname As String, _
                                     ByRef objectaction As String)
        Dim l As Integer

        If Not (ListEventObjectAction Is Nothing) Then
            For i As Integer = 0 To UBound(ListEventObjectAction)
                If fctname = ListEventObjectAction(i).EventName Then
                    l = 0
                    If Not (ListEventObjectAction(i).ListObjectAction Is Nothing) Then
                        l = UBound(ListEventObjectAction(i).ListObjectAction) + 1
                    End If
                    If Not (objectaction Is Nothing) Then
                        ReDim Preserve ListEventObjectAction(i).ListObjectAction(l)
                        ListEventObjectAction(i).ListObjectAction(l) = objectaction
                    End If
                    Exit Sub
                End If
            Next
        End If
        l = 0
        If Not (ListEventObjectAction Is Nothing) Then
            l = UBound(ListEventObjectAction) + 1
        End If
        ReDim Preserve ListEventObjectAction(l)
        ListEventObjectAction(l) = New EventObjectAction
        ListEventObjectAction(l).EventName = fctname
        If Not (objectaction Is Nothing) Then
            ReDim Preserve ListEventObjectAction(l).ListObjectAction(0)
            ListEventObjectAction(l).ListObjectAction(0) = objectaction
        End If

    End Sub

    ''' <summary>
    ''' Forces the first build so the check sees the script's current state. Returns True when the
    ''' tooltip has a message, any rollover object is ticked, or any event-action line exists.
    ''' </summary>
    Function IsDoingSomething() As Boolean
        Dim res As Boolean

        If Not m_blnInitDone Then ActivateForm()

        res = False
        If Not (m_tooltip Is Nothing) AndAlso m_tooltip.Message.Length > 0 Then res = True
        If lbRollOver.CheckedItemsCount <> 0 Then res = True
        If Me.lbEventAction.Items.Count <> 0 Then res = True

        IsDoingSomething = res
    End Function

    Sub OK()
        Dim k As Integer
        Dim fctname As String
        Dim objectaction As String
        Dim l As Integer
        Dim ListEventObjectAction() As EventObjectAction
        Dim cbtext As String
        Dim lpos As Integer
        Dim ListRollover() As String

        ' Nothing is written unless the tab was built, because the lists read below are filled
        ' only by ActivateForm.
        If Not m_blnInitDone Then Exit Sub

        ' Lines naming the object under its current name are switched back to m_ObjectName, the
        ' name used below for the script function names.
        If m_ObjectName <> m_object.ObjectName Then
            RenameObjectNameInTab(m_ObjectName)
        End If

        ' The add button is enabled only while an event, an object and an action are all selected;
        ' in that case AddEventActionToList runs before the event-action list is read.
        If ButAddAction.Enabled = True Then AddEventActionToList()
        If Me.lbRollOver.Items.Count > 0 Then
            ' Ticked names are collected into ListRollover, which stays Nothing when none is
            ' ticked. The same list goes to both the mouse-enter and the mouse-leave function,
            ' with -1 and 0 passed respectively.
            For k = 0 To lbRollOver.CheckedItemsCount - 1
                ReDim Preserve ListRollover(k)
                ListRollover(k) = lbRollOver.GetCheckedItem(k)
            Next
            fctname = m_ObjectName & m_SubSet & "_" & "OnMouseEnter"
            scriptparser.SetRollOverObjectsInFunction(m_kernel.LMScript, fctname, ListRollover, -1, m_kernel.LMScript)
            fctname = m_ObjectName & m_SubSet & "_" & "OnMouseLeave"
            scriptparser.SetRollOverObjectsInFunction(m_kernel.LMScript, fctname, ListRollover, 0, m_kernel.LMScript)
            m_kernel.HideVisibleStateToObjects(ListRollover)
        End If

        If m_ListEventsName Is Nothing Then Exit Sub

        ' Every known event is seeded first, so an event whose lines were all removed is still
        ' written back, with a Nothing action list.
        For k = 0 To UBound(m_ListEventsName)
            AddEventObjectAction(ListEventObjectAction, m_ListEventsName(k), Nothing)
        Next

        ' Each line is split at its first colon. In 'OnClick : Image1.Show' the colon is at
        ' position 9, which gives event 'OnClick' and action 'Image1.Show' after trimming; lines
        ' without a colon are skipped.
        For l = 0 To Me.lbEventAction.Items.Count - 1
            cbtext = lbEventAction.Items.Item(l)
            lpos = InStr(1, cbtext, ":", CompareMethod.Text)
            If lpos > 0 Then
                fctname = LTrim(RTrim(Mid(cbtext, 1, lpos - 1)))
                objectaction = LTrim(RTrim(Mid(cbtext, lpos + 1, Len(cbtext) - lpos)))
                AddEventObjectAction(ListEventObjectAction, fctname, objectaction)
            End If
        Next

        If ListEventObjectAction Is Nothing Then Exit Sub
        For k = 0 To UBound(ListEventObjectAction)
            fctname = m_ObjectName & m_SubSet & "_" & ListEventObjectAction(k).EventName
            scriptparser.SetEventActionInFunction(m_kernel.LMScript, fctname, ListEventObjectAction(k).ListObjectAction, m_kernel.LMScript)
        Next
    End Sub

    ''' <summary>
    ''' Renames m_LastObjectName to objname in m_names and in every event-action line whose action
    ''' targets it. For old name Btn1 and new name Btn2, 'OnClick : Btn1.Hide' becomes 'OnClick :
    ''' Btn2.Hide'; lines for other objects or without a dot stay as they are.
    ''' </summary>
    Private Sub RenameObjectNameInTab(ByRef objname As String)
        Dim k As Integer
        Dim k1 As Integer
        Dim objectaction As String
        Dim action As String
        Dim funcname As String
        Dim lpos As Integer

        ' Replacing the item keeps its index in m_names, so the integer entries of cbEAObjects
        ' still point at it; the combo is refreshed to redraw it.
        k = m_names.FindStringExact(m_LastObjectName)
        If (k >= 0) Then
            m_names.Items(k) = objname
            cbEAObjects.Refresh()
        End If

        For k1 = 0 To Me.lbEventAction.Items.Count - 1
            objectaction = lbEventAction.Items.Item(k1)
            lpos = InStr(1, objectaction, ":", CompareMethod.Text)
            If lpos > 0 Then
                funcname = LTrim(RTrim(Mid(objectaction, 1, lpos - 1)))
                action = LTrim(RTrim(Mid(objectaction, lpos + 1, Len(objectaction) - lpos)))
                ' The object part is the text before the first dot of the action, so only object
                ' names without dots can match.
                lpos = InStr(1, action, ".", CompareMethod.Text)
                If lpos > 0 Then
                    objectaction = LTrim(RTrim(Mid(action, 1, lpos - 1)))
                    action = LTrim(RTrim(Mid(action, lpos + 1, Len(action) - lpos)))
                    If objectaction = m_LastObjectName Then
                        objectaction = funcname & " : " & objname & "." & action
                        lbEventAction.Items.Item(k1) = objectaction
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The panels follow the enable flags, and the tooltip panel is switched off when there is no
    ''' tooltip. If the kernel's object-list call throws, the method returns and leaves m_names and
    ''' the event combos unfilled.
    ''' </summary>
    Sub FillControls(ByVal EnableToolTip As Boolean, ByVal EnableRollOver As Boolean, ByVal EnableEventAction As Boolean)
        Dim i As Integer
        Dim ListName() As String
        Dim red As Integer
        Dim green As Integer
        Dim blue As Integer
        Dim hfont As Long
        Dim OSD As Boolean
        Dim ch As Integer

        Dim ListBitmap() As Integer

        Me.PanelToolTip.Enabled = EnableToolTip
        Me.PanelRollOver.Enabled = EnableRollOver
        Me.PanelEventAction.Enabled = EnableEventAction

        If m_tooltip Is Nothing Then
            Me.PanelToolTip.Enabled = False
        Else
            m_tooltip.GetBackgroundColor(red, green, blue, OSD)
            txtToolTip.BackColor = System.Drawing.Color.FromArgb(red, green, blue)
            m_tooltip.GetHFont(hfont)
            ' The tooltip's font handle is turned into a .NET font for the preview; if the
            ' conversion fails, the box keeps its current font.
            Dim Iptr As New IntPtr(hfont)
            Try
                txtToolTip.Font = System.Drawing.Font.FromHfont(Iptr)
            Catch
            End Try
            Me.txtToolTip.Text = m_tooltip.Message
            Me.txtDelay.Text = m_tooltip.delay
            Me.txtSoundName.Text = m_tooltip.SoundFilename
        End If

        Try
            ch = cbEAObjects.ItemHeight - 2
            m_kernel.GetListObjectNameFull(ListName, ListBitmap, m_hbitmaps, ch, ch)
        Catch ex As Exception
            Return
        End Try

        ' m_names takes every name from index 0, and cbEAObjects stores each index i instead of
        ' text, so the selected object is found through m_names.
        If Not (ListName Is Nothing) Then
            For i = 0 To UBound(ListName)
                m_names.Items.Add(ListName(i))
            Next
        End If

        ' Event actions need both the event names and their descriptions. cbEAEvents shows the
        ' descriptions in the same order as m_ListEventsName.
        If (m_ListEventsName Is Nothing) Or (m_ListEventsDescription Is Nothing) Then
            Me.PanelEventAction.Enabled = False
        Else
            For i = 0 To UBound(m_ListEventsDescription)
                cbEAEvents.Items.Add(m_ListEventsDescription(i))
            Next
            If Not (ListName Is Nothing) Then
                For i = 0 To UBound(ListName)
                    cbEAObjects.Items.Add(i)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the font dialog with the tooltip's current font and text colours. The colours are
    ''' written back only when the dialog returns True, and the preview font is reloaded from the
    ''' tooltip's font handle either way.
    ''' </summary>
    Private Sub butFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butFont.Click
        Dim lngBack As Long
        Dim hfont As Long
        Dim fore As Long
        Dim underline As Boolean
        Dim lngFore As Long
        Dim fnt As Integer
        Dim Iptr As IntPtr

        m_tooltip.GetTextColor(lngBack, fore, lngFore, underline)
        m_tooltip.GetFont(fnt)

        Dim util As New LMUtilCOM5.CLMUtil
        If util.ChooseFontA(Me.Handle, fnt, lngBack, fore, lngFore, m_lang, m_slang) Then
            m_tooltip.SetTextColor(lngBack, fore, lngFore, underline)
        End If

        m_tooltip.GetHFont(hfont)
        Iptr = New IntPtr(hfont)
        Try
            txtToolTip.Font = System.Drawing.Font.FromHfont(Iptr)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The chosen colour is stored together with the OSD flag read beforehand, so only the RGB
    ''' values change.
    ''' </summary>
    Private Sub butColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butColor.Click
        Dim red As Integer
        Dim green As Integer
        Dim blue As Integer
        Dim _color As Drawing.Color
        Dim OSD As Boolean

        m_tooltip.GetBackgroundColor(red, green, blue, OSD)

        _color = Color.FromArgb(red, green, blue)
        _color = KernelUtil.ChooseColor(m_kernel, Me.ParentForm, _color)
        m_tooltip.SetBackgroundColor(_color.R, _color.G, _color.B, OSD)
        txtToolTip.BackColor = _color
    End Sub

    ''' <summary>
    ''' Whatever name the kernel's template chooser returns is copied to both the box and the
    ''' tooltip.
    ''' </summary>
    Private Sub butSoundFromLib_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSoundFromLib.Click
        Dim soundname As String

        m_kernel.ChooseSoundFromTemplate(Me.Handle, soundname)
        Me.txtSoundName.Text = soundname
        m_tooltip.SoundFilename = soundname
    End Sub

    ''' <summary>
    ''' OpenFile is given the kernel before the dialog opens. The current sound name is passed in,
    ''' and the returned name replaces it in the box and the tooltip.
    ''' </summary>
    Private Sub butOpenSound_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butOpenSound.Click
        OpenFile.m_kernel = m_kernel
        txtSoundName.Text = OpenFile.GetSoundFile(Me, txtSoundName.Text, True)
        m_tooltip.SoundFilename = txtSoundName.Text
    End Sub

    Private Sub butDelSound_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butDelSound.Click
        txtSoundName.Text = ""
        m_tooltip.SoundFilename = ""
    End Sub

    ''' <summary>
    ''' The delete button is available only while a sound name is set.
    ''' </summary>
    Private Sub txtSoundName_TextChanged() Handles txtSoundName.TextChanged
        If txtSoundName.Text = "" Then
            butDelSound.Enabled = False
        Else
            butDelSound.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Every edit goes straight to the tooltip, so IsDoingSomething and the stored tooltip see the
    ''' text without a separate save step. Setting the box in FillControls also passes through here.
    ''' </summary>
    Private Sub txtToolTip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToolTip.TextChanged
        m_tooltip.Message = txtToolTip.Text
    End Sub

    ''' <summary>
    ''' CInt rejects text such as '' or 'abc' and values outside the Integer range, which sends
    ''' control to the handler. A value like '2.5' is accepted and rounded to 2.
    ''' </summary>
    Private Sub txtDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDelay.Validating
        On Error GoTo ErrorHandler

        m_tooltip.delay = CInt(txtDelay.Text)
        Exit Sub

ErrorHandler:
        Dim res As Integer

        res = MsgBox(ResMan.GetString("RES_ACTION_BAD_DELAY"), MsgBoxStyle.OKCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))

        ' Cancel undoes the last edit of the box and lets focus leave. OK keeps focus in the box
        ' by cancelling validation.
        If res = MsgBoxResult.Cancel Then
            txtDelay.Undo()
        Else
            e.Cancel = True
        End If

    End Sub


#Region "EventAction"
    ''' <summary>
    ''' The add button needs an event, an object and an action selected at the same time.
    ''' </summary>
    Private Sub cbEAEvents_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEAEvents.SelectedIndexChanged

        If cbEAEvents.SelectedIndex >= 0 And cbEAObjects.SelectedIndex >= 0 And cbEAActions.SelectedIndex >= 0 Then
            ButAddAction.Enabled = True
        Else
            ButAddAction.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' A new object selection empties the action combo and refills it with the object's action
    ''' descriptions. The selected combo item is an index into m_names, which gives the object name.
    ''' </summary>
    Private Sub cbEAObjects_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEAObjects.SelectedIndexChanged
        Dim listAction() As String
        Dim obj As LMHypKernelWrp5.CLMObject
        Dim i As Integer

        If cbEAEvents.SelectedIndex >= 0 And cbEAObjects.SelectedIndex >= 0 And cbEAActions.SelectedIndex >= 0 Then
            ButAddAction.Enabled = True
        Else
            ButAddAction.Enabled = False
        End If
        Me.cbEAActions.Items.Clear()

        If Me.cbEAObjects.SelectedIndex < 0 Then Exit Sub

        ' The edited object itself is used when its name is selected; any other name is looked up
        ' through the kernel, and no actions are listed if the lookup yields Nothing.
        If (m_object.ObjectName = m_names.Items(cbEAObjects.Items.Item(cbEAObjects.SelectedIndex))) Then
            obj = m_object
        Else
            m_kernel.GetObjectFromName(m_names.Items(cbEAObjects.Items.Item(cbEAObjects.SelectedIndex)), obj)
        End If

        If Not (obj Is Nothing) Then
            obj.GetActionsDescription(listAction)
        End If
        If Not (listAction Is Nothing) Then
            For i = 0 To UBound(listAction)
                cbEAActions.Items.Add(listAction(i))
            Next
        End If

    End Sub

#End Region

End Class 'LMTabAction()
