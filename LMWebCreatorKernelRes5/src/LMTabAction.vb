' A partial Windows Forms user control whose fields hold the child controls for an event-action
' tab, a rollover tab and a tooltip panel, along with the kernel, object and tooltip wrappers and
' the per-control state behind them. The constructor builds the controls first and then records
' the rollover title text. Dispose releases the component container before handing off to the base
' class.
Partial Public Class LMTabAction
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents LmShadowLine1 As LMUtilRes5.LMShadowLine
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPageEventAction As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRollOver As System.Windows.Forms.TabPage
    Friend WithEvents lblTitreRollOVer As System.Windows.Forms.Label
    Friend WithEvents lbRollOver As LMCheckedListBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes5.LMShadowLine
    Friend WithEvents PanelRollOver As System.Windows.Forms.Panel
    Friend WithEvents PanelEventAction As System.Windows.Forms.Panel
    Friend WithEvents ButRemoveAction As System.Windows.Forms.Button
    Friend WithEvents ButAddAction As System.Windows.Forms.Button
    Friend WithEvents PanelToolTip As System.Windows.Forms.Panel
    Friend WithEvents lbEventAction As System.Windows.Forms.ListBox
    Friend WithEvents cbEAObjects As System.Windows.Forms.ComboBox
    Friend WithEvents txtToolTip As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbEAActions As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cbEAEvents As System.Windows.Forms.ComboBox
    Friend WithEvents butFont As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtSoundName As LMUtilRes5.LMPathBox
    Friend WithEvents butDelSound As System.Windows.Forms.Button
    Friend WithEvents butColor As System.Windows.Forms.Button
    Friend WithEvents butOpenSound As System.Windows.Forms.Button
    Friend WithEvents butSoundFromLib As System.Windows.Forms.Button
    Friend WithEvents txtDelay As System.Windows.Forms.TextBox

    Private m_ObjectName As String
    Private m_LastObjectName As String
    Private m_SubSet As String
    Private m_kernel As LMHypKernelWrp5.CLMKernel
    Private m_object As LMHypKernelWrp5.CLMObject
    Private m_tooltip As LMHypKernelWrp5.CLMToolTip

    ''' <summary>
    ''' These two arrays are declared but not sized here, so they stay Nothing until some other code
    ''' assigns them.
    ''' </summary>
    Private m_ListEventsName() As String
    Private m_ListEventsDescription() As String

    Private m_lang As String
    Private m_slang As String


    Private m_names As New ListBox
    Private m_hbitmaps As Integer()
    Private m_EnableToolTip As Boolean
    Private m_EnableRollOver As Boolean
    Private m_EnableEventAction As Boolean
    ''' <summary>
    ''' Starts False on every new instance, before the constructor body runs.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Private m_textrollover As String
    ''' <summary>
    ''' The resource lookup uses the assembly of the runtime type. A subclass compiled into another
    ''' assembly would therefore search that assembly for the "LMWebCreatorKernelRes5.strings"
    ''' resource.
    ''' </summary>
    Private ResMan As Resources.ResourceManager = New Resources.ResourceManager("LMWebCreatorKernelRes5.strings", Me.GetType().Assembly)

    Private OpenFile As New ClassOpenFile
    Private KernelUtil As New Util
    Private scriptparser As LMScriptParserPrj.CLMScriptParser = New LMScriptParserPrj.CLMScriptParserClass

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Reads the label only after InitializeComponent has run, so m_textrollover holds the
        ' title as the designer setup left it rather than any later text.
        m_textrollover = lblTitreRollOVer.Text
    End Sub

    'Klassenüberschreibungen zum Bereinigen der Komponentenliste.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose call (disposing True).
        ' On the finalizer path it is left alone, since managed objects may already be finalized.
        If disposing Then
            ' The components field may never have been assigned, so it is checked before
            ' disposing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both paths so the base control always releases its own handle and resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
