''' <summary>
''' Tab stops dialog: the text's tab stops in pixels, kept in ascending order. OK writes the list
''' back; Cancel changes nothing.
''' </summary>
Public Class FormTab
    ''' <summary>
    ''' Must be assigned before the form is shown, because OnActivated reads the tab stops from it
    ''' without a check.
    ''' </summary>
    Public txt As LMHypTxtWRP5.CLMTxt
    ''' <summary>
    ''' Obtained from txt on the first activation; HelpDlg calls it.
    ''' </summary>
    Private m_kernel As LMHypKernelWrp5.CLMKernel
    ''' <summary>
    ''' Looks up the warning texts in this assembly's strings resource, in the UI culture that the
    ''' constructor set.
    ''' </summary>
    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorTxtRes5.strings", Me.GetType().Assembly)
    Private m_blnInitDone As Boolean = False
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal lang As String)
        MyBase.New()

        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The list is filled on the first activation only, so returning from a message box keeps the
    ''' user's edits.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        ' called only the 1st time the form is activated
        If m_blnInitDone Then Return
        Dim tabs As Integer()
        txt.GetKernel(m_kernel)
        txt.GetTabStops(tabs)
        ' Items are stored as boxed Integers, which the duplicate check, the sorted insert and the
        ' copy in ButOk_Click rely on.
        For Each pos As Integer In tabs
            ListTabs.Items.Add(pos)
        Next
        m_blnInitDone = True
    End Sub
    'Button
    Private Sub ButAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAdd.Click
        Dim pos As Integer
        Dim i As Integer = 0
        ' Text that is not a number, such as "abc", and values of zero or below, such as "0", are
        ' rejected.
        If Not Integer.TryParse(TextPosition.Text, pos) OrElse pos <= 0 Then
            MessageBox.Show(Me, ResMan.GetString("RES_TAB_BAD_POSITION"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf ListTabs.Items.Contains(pos) Then
            MessageBox.Show(Me, ResMan.GetString("RES_TAB_EXISTS"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Finds the first stop that is not smaller than the new one, keeping the list
            ' ascending. For 40,120 and 80, i stops at 1, which gives 40,80,120.
            While i < ListTabs.Items.Count AndAlso ListTabs.Items(i) < pos
                i += 1
            End While
            ListTabs.Items.Insert(i, pos)
            ' The box is cleared only on success, so rejected text stays there to be corrected.
            TextPosition.Text = ""
        End If
        ' Focus goes back to the box in every case, so the next Enter adds again through
        ' ProcessDialogKey.
        TextPosition.Focus()
    End Sub
    Private Sub ButRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRemove.Click
        ' With nothing selected, SelectedIndex is -1 and nothing is removed.
        If ListTabs.SelectedIndex >= 0 Then ListTabs.Items.RemoveAt(ListTabs.SelectedIndex)
    End Sub
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' An empty list gives tabs(-1), an empty array, so every stop is cleared.
        Dim tabs(ListTabs.Items.Count - 1) As Integer
        For i As Integer = 0 To tabs.Length - 1
            tabs(i) = ListTabs.Items(i)
        Next
        txt.SetTabStops(tabs)
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(29)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormTab_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        End If
        ' Enter in the position box adds it; elsewhere it accepts as OK does.
        If keyData = Keys.Enter And TextPosition.Focused Then
            ButAdd.PerformClick()
            Return True
        End If
        If keyData = Keys.Enter Then
            ' Enter raises no click, so the list is written here before the dialog closes with OK.
            ButOk_Click(Nothing, Nothing)
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
