' Edits the general properties of a CLMObject: its name, its size and position or maximized state,
' its appearance effect, whether it starts visible, and its appear and disappear delays. The host
' calls SetKernel before SetObjet, because SetObjet's naming loop and FillControls both use
' m_kernel. SetDefaultSizeAndPos supplies the coordinates used when the defined-size option is
' chosen. After FillControls loads the controls, each edit is written straight back to the object
' from Validating or CheckedChanged handlers, and text that fails to convert brings up a message
' box. The kernel draws the effect preview into a panel, and the DrawEffectApp flag decides
' whether that draw plays the effect.
Option Strict Off
Option Explicit On 
Imports LMHypKernelWrp5
Imports LMUtilRes5
Imports LMScriptParserPrj
Imports System.Resources

Public Class LMTabGeneral

    ''' <summary>
    ''' Raised only after txtName passes validation and the new name has been stored on the object.
    ''' </summary>
    Public Event ObjectNameChanged()

    Private m_objet As CLMObject
    Private m_kernel As CLMKernel
    ''' <summary>
    ''' Supplies the name syntax check used by SetObjet and txtName_Validating.
    ''' </summary>
    Private vbhelper As New VBHelpers

    ''' <summary>
    ''' Default coordinates from SetDefaultSizeAndPos, pushed into the text boxes and the object
    ''' whenever radDefined becomes checked.
    ''' </summary>
    Private m_x As Integer
    Private m_y As Integer
    Private m_w As Integer
    Private m_h As Integer

    ''' <summary>
    ''' Effect ids filled by the kernel in FillControls; index i matches index i of the effect name
    ''' array.
    ''' </summary>
    Private ListIDApp() As Integer
    ''' <summary>
    ''' True asks the next preview paint to play the effect; the paint handler sets it back to False
    ''' after one draw.
    ''' </summary>
    Private DrawEffectApp As Boolean
    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType().Assembly)

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur de composants Windows Form.
        InitializeComponent()

        'Ajoutez toute initialisation après l'appel InitializeComponent()

    End Sub

#Region "Functions for external prog"
    Public Sub DisableCoordinates()
        Me.LabelSizePosition.Enabled = False
        Me.radDefined.Enabled = False
        Me.radFitToPage.Enabled = False
        Me.panSize.Enabled = False
        Me.panPosition.Enabled = False
    End Sub
    Public Sub DisableSizeable()
        Me.radDefined.Enabled = False
        Me.radFitToPage.Enabled = False
        Me.panSize.Enabled = False
    End Sub
    Public Sub DisableDelayEffect()
        Me.PanelDelayEffect.Enabled = False
    End Sub
    Public Sub DisableInitialyVisible()
        Me.LabelInitialState.Enabled = False
        Me.chkDisplayAppear.Enabled = False
    End Sub
    ''' <summary>
    ''' Used when the object is the page itself: the fit option is relabelled with the maximized
    ''' text, position is hidden and the delay and effect panel is disabled.
    ''' </summary>
    Public Sub ChangeForPage()
        Me.radFitToPage.Text = ResMan.GetString("RES_GENERAL_MAXIMIZED")
        Me.panPosition.Visible = False
        Me.PanelDelayEffect.Enabled = False
    End Sub
    Public Sub DisableNameEdit()
        Me.txtName.Enabled = False
    End Sub
    Public Sub DisableAndCheckInitiallyVisible()
        Me.chkDisplayAppear.Enabled = False
        Me.chkDisplayAppear.Checked = True
    End Sub
    ''' <summary>
    ''' Only stores the values; neither the controls nor the object change until radDefined becomes
    ''' checked.
    ''' </summary>
    Public Sub SetDefaultSizeAndPos(ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        m_x = x
        m_y = y
        m_w = w
        m_h = h
    End Sub
    ''' <summary>
    ''' The text boxes are updated here, but the object receives the values only when each box's
    ''' Validating handler later runs.
    ''' </summary>
    Public Sub ModifyObjectSizeAndPos(ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        SetDefaultSizeAndPos(x, y, w, h)
        txtLeft.Text = x
        txtTop.Text = y
        txtWidth.Text = w
        txtHeight.Text = h
    End Sub
    ''' <summary>
    ''' m_kernel must already be set, since an unnamed object gets a generated name checked against
    ''' the kernel's existing names.
    ''' </summary>
    Public Sub SetObjet(ByVal obj As CLMObject, ByVal defObjNamePrefix As String)
        Dim i As Integer
        Dim ob As String
        Dim ok As Object
        m_objet = obj
        If m_objet.ObjectName = "" Then
            i = 1
            ok = False
            ob = ""
            ' Counts up from 1 until a name is free, e.g. prefix "Text" with "Text1" already in
            ' use gives "Text2".
            While ok = False
                ob = defObjNamePrefix & i
                If vbhelper.IsObjectNameValid(m_kernel, ob) = True Then
                    ' A result of 0 means no object has that name; "Page" is refused as well.
                    If m_kernel.IsObjectNameExist(ob) = 0 And (ob <> "Page") Then
                        ok = True
                    Else
                        i += 1
                    End If
                End If
            End While
            m_objet.ObjectName = ob
        End If
        Me.FillControls()
    End Sub
    Public Sub SetKernel(ByVal newKernel As CLMKernel)
        m_kernel = newKernel
    End Sub
    ''' <summary>
    ''' Copies the object's values into the controls and builds the effect list; nothing happens
    ''' while no object is set.
    ''' </summary>
    Private Sub FillControls()
        If m_objet Is Nothing Then Exit Sub

        DrawEffectApp = False
        txtName.Text = m_objet.ObjectName
        txtWidth.Text = m_objet.w
        txtHeight.Text = m_objet.h
        txtTop.Text = m_objet.y
        txtLeft.Text = m_objet.x

        ' A nonzero IsMaximize checks the fit option. Checking either radio button runs its
        ' CheckedChanged handler, so checking radDefined here also refills the boxes and the
        ' object's coordinates from the stored defaults.
        If m_objet.IsMaximize <> 0 Then
            radFitToPage.Checked = True
            panSize.Enabled = False
            panPosition.Enabled = False
        Else
            radDefined.Checked = True
        End If

        Dim i As Integer
        Dim Node As Node
        Dim listeffApp() As String
        ' Any exception from the kernel is ignored; listeffApp then stays Nothing and the effect
        ' combo is disabled.
        Try
            m_kernel.GetListEffectApp(ListIDApp, listeffApp)
        Catch ex As Exception
        End Try
        If listeffApp Is Nothing Then
            cboApparitionEffect.Enabled = False
        Else
            ' Ids 1 to 15, 23, 28 and 29 are left out of the list. For example, ids {3, 16, 23}
            ' give a single entry for 16. The entry matching the object's current EffectAppId is
            ' shown as the combo text.
            For i = 0 To UBound(ListIDApp)
                If (ListIDApp(i) >= 1 And ListIDApp(i) <= 15) Or ListIDApp(i) = 23 Or ListIDApp(i) = 28 Or ListIDApp(i) = 29 Then
                Else
                    Node = New Node()
                    Node.Text = listeffApp(i)
                    Node.Value = ListIDApp(i)
                    cboApparitionEffect.Items.Add(Node)
                    If m_objet.EffectAppId = ListIDApp(i) Then
                        cboApparitionEffect.Text = listeffApp(i)
                    End If
                End If
            Next
        End If
        txtApparitionDelay.Text = m_objet.DelayApp
        ' A nonzero IsInitialyVisible checks the box, and the two delay fields are enabled only
        ' while it is checked.
        chkDisplayAppear.Checked = (m_objet.IsInitialyVisible <> 0)
        txtDisparitionDelay.Text = m_objet.DelayDisp
        lblApDelay.Enabled = chkDisplayAppear.Checked
        lblDispDelay.Enabled = chkDisplayAppear.Checked
        txtApparitionDelay.Enabled = chkDisplayAppear.Checked
        txtDisparitionDelay.Enabled = chkDisplayAppear.Checked
    End Sub

#End Region

#Region "Handler Attributes"

    Private Sub txtWidth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWidth.Validating
        Dim valid As Integer
        On Error GoTo err_txtWidth_validating
        ' Under Option Strict Off the text converts implicitly; text such as "12a" raises an error
        ' that jumps to the handler below.
        m_objet.w = txtWidth.Text
        Exit Sub
err_txtWidth_validating:
        valid = MsgBox(ResMan.GetString("RES_GENERAL_BAD_WIDTH"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        ' Cancel undoes the last edit and lets focus leave, while OK keeps focus in the box until
        ' the value converts.
        If valid = MsgBoxResult.Cancel Then
            txtWidth.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Same convert, warn, then undo or keep focus pattern as the width box, applied to the height.
    ''' </summary>
    Private Sub txtHeight_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHeight.Validating
        Dim valid As Integer
        On Error GoTo err_txtHeight_validating
        m_objet.h = txtHeight.Text
        Exit Sub
err_txtHeight_validating:
        valid = MsgBox(ResMan.GetString("RES_GENERAL_BAD_HEIGHT"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        If valid = MsgBoxResult.Cancel Then
            txtHeight.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the top coordinate.
    ''' </summary>
    Private Sub txtTop_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTop.Validating
        Dim valid As Integer
        On Error GoTo err_txtTop_validating
        m_objet.y = txtTop.Text
        Exit Sub
err_txtTop_validating:
        valid = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TOP"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        If valid = MsgBoxResult.Cancel Then
            txtTop.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the left coordinate.
    ''' </summary>
    Private Sub txtLeft_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLeft.Validating
        Dim valid As Integer
        On Error GoTo err_txtLeft_validating
        m_objet.x = txtLeft.Text
        Exit Sub
err_txtLeft_validating:
        valid = MsgBox(ResMan.GetString("RES_GENERAL_BAD_LEFT"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        If valid = MsgBoxResult.Cancel Then
            txtLeft.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Both buttons fire on a switch; only the newly checked one acts, so the unchecking event is
    ''' ignored.
    ''' </summary>
    Private Sub radFitToPage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFitToPage.CheckedChanged
        If radFitToPage.Checked Then
            If Not (m_objet Is Nothing) Then m_objet.IsMaximize = True
            panSize.Enabled = False
            panPosition.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switching back to defined size drops any earlier coordinate edits and restores the stored
    ''' defaults in both the boxes and the object.
    ''' </summary>
    Private Sub radDefined_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radDefined.CheckedChanged
        If radDefined.Checked Then
            If Not (m_objet Is Nothing) Then m_objet.IsMaximize = False
            panSize.Enabled = True
            panPosition.Enabled = True
            txtWidth.Text = m_w
            txtHeight.Text = m_h
            txtLeft.Text = m_x
            txtTop.Text = m_y
            If Not (m_objet Is Nothing) Then
                m_objet.x = m_x
                m_objet.y = m_y
                m_objet.w = m_w
                m_objet.h = m_h
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen effect id, then forces a repaint that plays the effect.
    ''' </summary>
    Private Sub cboApparitionEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboApparitionEffect.SelectedIndexChanged
        If Not (m_objet Is Nothing) Then
            Dim e2 As Node = cboApparitionEffect.Items(cboApparitionEffect.SelectedIndex)
            m_objet.EffectAppId = e2.Value
        End If
        DrawEffectApp = True
        UpdatePreviewEffectApp()
    End Sub

    ''' <summary>
    ''' Same pattern for the appearance delay.
    ''' </summary>
    Private Sub txtApparitionDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtApparitionDelay.Validating
        Dim valid As Integer
        On Error GoTo err_txtApDelay_validating
        m_objet.DelayApp = txtApparitionDelay.Text
        Exit Sub
err_txtApDelay_validating:
        valid = MsgBox(ResMan.GetString("RES_GENERAL_BAD_APP_DELAY"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        If valid = MsgBoxResult.Cancel Then
            txtApparitionDelay.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the disappearance delay.
    ''' </summary>
    Private Sub txtDisparitionDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDisparitionDelay.Validating
        Dim valid As Integer
        On Error GoTo err_txtDispDelay_validating
        m_objet.DelayDisp = txtDisparitionDelay.Text
        Exit Sub
err_txtDispDelay_validating:
        valid = MsgBox(ResMan.GetString("RES_GENERAL_BAD_DISP_DELAY"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
        If valid = MsgBoxResult.Cancel Then
            txtDisparitionDelay.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "Effect Sound"

    ''' <summary>
    ''' Relabels the visibility options for a sound object and hides every effect control, leaving
    ''' only the check box and the two delays.
    ''' </summary>
    Public Sub ModifyAspectForSound()
        lblApparitionDisparition.Text = ResMan.GetString("RES_EFF_SND_TITLE")
        chkDisplayAppear.Text = ResMan.GetString("RES_EFF_SND_CHK")
        lblApDelay.Text = ResMan.GetString("RES_EFF_SND_ACT")
        lblDispDelay.Text = ResMan.GetString("RES_EFF_SND_DEACT")
        lblApEffect.Visible = False
        cboApparitionEffect.Visible = False
        butPlayEffectApp.Visible = False
        panApparitionPreview.Visible = False
    End Sub

#End Region

#Region "Counter"

    Public Sub ModifyAspectForCounter()
        PanelDelayEffect.Visible = False
    End Sub

#End Region

#Region "Aide"

    ''' <summary>
    ''' With no kernel set, nothing is checked and the name is not stored. "Page" is refused the
    ''' same way as a name already in use, unless it is the object's own name.
    ''' </summary>
    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating
        If m_kernel Is Nothing Then Exit Sub
        If txtName.Text = "" Then
            MsgBox(ResMan.GetString("RES_GENERAL_EMPTY_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        ElseIf vbhelper.IsObjectNameValid(m_kernel, txtName.Text) = False Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        ElseIf (m_kernel.IsObjectNameExist(txtName.Text) = -1 Or txtName.Text = "Page") And txtName.Text <> m_objet.ObjectName Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_NAME_EXISTS"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        Else
            m_objet.ObjectName = txtName.Text
            RaiseEvent ObjectNameChanged()
        End If
    End Sub

    ''' <summary>
    ''' The kernel draws into the panel's window handle, playing the effect only when DrawEffectApp
    ''' is True. Resetting the flag means ordinary repaints show it without playing.
    ''' </summary>
    Private Sub panApparitionPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panApparitionPreview.Paint
        If cboApparitionEffect.SelectedIndex < 0 Then Exit Sub
        Dim event_ As Node = cboApparitionEffect.Items(cboApparitionEffect.SelectedIndex)
        m_kernel.DrawEffectApp(panApparitionPreview.Handle, event_.Value, DrawEffectApp)
        DrawEffectApp = False
    End Sub
    ''' <summary>
    ''' Invalidate then Update makes the paint handler run at once rather than at the next idle
    ''' paint.
    ''' </summary>
    Private Sub UpdatePreviewEffectApp()
        panApparitionPreview.Invalidate()
        panApparitionPreview.Update()
    End Sub

    Private Sub butPlayEffectApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPlayEffectApp.Click
        DrawEffectApp = True
        UpdatePreviewEffectApp()
    End Sub

    ''' <summary>
    ''' Writes straight to the object, so the object must be set before this box changes, including
    ''' when FillControls sets it.
    ''' </summary>
    Private Sub chkDisplayAppear_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDisplayAppear.CheckedChanged
        m_objet.IsInitialyVisible = chkDisplayAppear.Checked
        lblApDelay.Enabled = chkDisplayAppear.Checked
        lblDispDelay.Enabled = chkDisplayAppear.Checked
        txtApparitionDelay.Enabled = chkDisplayAppear.Checked
        txtDisparitionDelay.Enabled = chkDisplayAppear.Checked
    End Sub

    ''' <summary>
    ''' Opens the kernel's help with topic number 18.
    ''' </summary>
    Public Sub Help()
        m_kernel.Help(18)
    End Sub

#End Region

    ''' <summary>
    ''' Combo item that pairs an effect name with its id; ToString gives the combo the text it
    ''' displays.
    ''' </summary>
    Private Class Node
        Public Text As String
        Public Value As Integer
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Class
