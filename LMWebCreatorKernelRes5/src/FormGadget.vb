' Dialog for choosing one entry from the gadget list. OK or a double-click closes it only when an
' entry is selected, setting blnOkPressed to True; Cancel closes it with the flag still False, so
' the caller checks the flag after the form closes.
Imports System.ComponentModel
Partial Public Class FormGadget
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	''' <summary>
	''' Must be assigned before the Help button or F1 is used, because HelpDlg calls it.
	''' </summary>
	Public m_kernel As LMHypKernelWrp5.CLMKernel
	Public blnOkPressed As Boolean = False
	Dim ResMan As Resources.ResourceManager = New Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType().Assembly)
	'--------------------------
	'-- Wenn Ok-Klicken
	'--------------------------
	Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
		' A SelectedIndex of -1 means no entry is selected, so a warning is shown and the dialog
		' stays open.
		If lbGadgets.SelectedIndex = -1 Then
			MsgBox(ResMan.GetString("RES_GADGET_MUST_CHOOSE"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
			Exit Sub
		End If
		blnOkPressed = True
		Me.Close()
	End Sub
	'--------------------------
	'-- Wenn Cancel-Klicken
	'--------------------------
	Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
		Me.Close()
	End Sub
	'--------------------------
	'-- Hilfe-Dlg
	'--------------------------
	Private Sub HelpDlg()
		m_kernel.Help(24)
	End Sub
	Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
		HelpDlg()
	End Sub
	Private Sub FormGadget_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
		HelpDlg()
	End Sub

	Private Sub lbGadgets_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbGadgets.DoubleClick
		' Reuses the OK handler, so a double-click goes through the same selection check.
		butOK_Click(sender, e)
	End Sub

End Class
