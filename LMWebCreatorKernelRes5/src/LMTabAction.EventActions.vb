' Drives the event-action tab: three combo boxes pick an event, an object and one of that object's
' actions. The Add button turns the choice into an "Event : Object.Action" line in lbEventAction,
' and Remove deletes the selected line. Entries in cbEAObjects are indexes into both m_names.Items
' and m_hbitmaps, so one value gives the object's name and its icon in the owner-drawn combo.
' Objects are resolved either as the tab's own m_object or through the kernel by name, and their
' action names are read back to build the line.
Imports LMHypKernelWrp5

Partial Public Class LMTabAction
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Add is enabled only when all three combos have a selection, and this check runs only when
    ''' the action combo changes.
    ''' </summary>
    Private Sub cbEAActions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEAActions.SelectedIndexChanged
        If cbEAEvents.SelectedIndex >= 0 And cbEAObjects.SelectedIndex >= 0 And cbEAActions.SelectedIndex >= 0 Then
            ButAddAction.Enabled = True
        Else
            ButAddAction.Enabled = False
        End If
    End Sub

    Private Sub lbEventAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbEventAction.SelectedIndexChanged
        ' since it's a single-select list box we can get the index here
        If lbEventAction.SelectedIndex >= 0 Then
            ButRemoveAction.Enabled = True
        Else
            ButRemoveAction.Enabled = False
        End If
    End Sub

    Private Sub AddEventActionToList()
        Dim strArray() As String
        Dim objOne As CLMObject
        Dim EventObjectAction As String

        ' Uses the tab's own object when the selected name matches it; otherwise the kernel looks
        ' the object up by name.
        If m_object.ObjectName = m_names.Items(cbEAObjects.Items(cbEAObjects.SelectedIndex)) Then
            objOne = m_object
        Else
            m_kernel.GetObjectFromName(m_names.Items(cbEAObjects.Items(cbEAObjects.SelectedIndex)), objOne)
        End If
        If objOne Is Nothing Then
            Exit Sub
        End If
        ' The action combo's index is applied directly to this array, so its items must follow the
        ' order GetActionsName returns.
        objOne.GetActionsName(strArray)
        If strArray Is Nothing Then
            Exit Sub
        End If
        EventObjectAction = m_ListEventsName(cbEAEvents.SelectedIndex) & " : " & _
            m_names.Items(cbEAObjects.Items(cbEAObjects.SelectedIndex)) & "." & _
            strArray(cbEAActions.SelectedIndex)
        lbEventAction.Items.Add(EventObjectAction)
        ' The action combo is cleared last, so its change handler sees no selection anywhere and
        ' disables Add.
        cbEAEvents.SelectedIndex = -1
        cbEAObjects.SelectedIndex = -1
        cbEAActions.SelectedIndex = -1
    End Sub

    Private Sub ButRemoveAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRemoveAction.Click
        lbEventAction.Items.RemoveAt(lbEventAction.SelectedIndex)
    End Sub


    Private Sub ButAddAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAddAction.Click
        AddEventActionToList()
    End Sub

    Private Sub cbEAObjects_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cbEAObjects.DrawItem
        Dim hbm As System.IntPtr
        Dim dx, dy, ddx As Object
        Dim img As System.Drawing.Image
        Dim imageRect As System.Drawing.Rectangle
        Dim textColor As System.Drawing.Color
        Dim textFont As System.Drawing.Font
        Dim itemBrush As System.Drawing.SolidBrush

        ' Without the bitmap handle table, nothing is painted for any item.
        If m_hbitmaps Is Nothing Then
            Exit Sub
        End If
        If e.Index < 0 Then
            Exit Sub
        End If
        If (e.State And DrawItemState.Selected) Then
            itemBrush = New System.Drawing.SolidBrush(SystemColors.Highlight)
            e.Graphics.FillRectangle(itemBrush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            textColor = SystemColors.HighlightText
        Else
            itemBrush = New System.Drawing.SolidBrush(SystemColors.Window)
            e.Graphics.FillRectangle(itemBrush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            textColor = SystemColors.WindowText
        End If
        itemBrush.Dispose()
        itemBrush = New System.Drawing.SolidBrush(textColor)

        ' The icon square sits one pixel inside the item and is two pixels smaller than its
        ' height; for a 16-pixel item it is 14 pixels wide and the text starts at X + 20.
        dx = e.Bounds.X + 1
        dy = e.Bounds.Y + 1
        ddx = e.Bounds.Height - 2
        ' A zero handle means no icon; otherwise a temporary image is built from the handle on
        ' each paint and disposed after drawing.
        If m_hbitmaps(cbEAObjects.Items(e.Index)) Then
            hbm = New System.IntPtr(m_hbitmaps(cbEAObjects.Items(e.Index)))
            img = System.Drawing.Image.FromHbitmap(hbm)
            imageRect = New System.Drawing.Rectangle(dx, dy, ddx, ddx)
            e.Graphics.DrawImage(img, imageRect, 0, 0, img.Width, img.Height, GraphicsUnit.Pixel)
            img.Dispose()
        End If
        'display of the text
        textFont = New Font("Arial", 8.0!)
        dx = dx + ddx + 5
        dy = e.Bounds.Y + (e.Bounds.Height - Me.Font.Height) / 2
        e.Graphics.DrawString(m_names.Items(cbEAObjects.Items(e.Index)), Me.Font, itemBrush, New PointF(dx, dy))
        itemBrush.Dispose()
        If (e.State And DrawItemState.Focus) Then
            e.DrawFocusRectangle()
        End If
    End Sub


    Public Sub Help()
        m_kernel.Help(68)
    End Sub


    ''' <summary>
    ''' Pairs one event name with an array of object-action strings.
    ''' </summary>
    Public Class EventObjectAction
        Public EventName As String
        Public ListObjectAction() As String

    End Class

End Class
