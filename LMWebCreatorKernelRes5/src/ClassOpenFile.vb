''' <summary>
''' Lets the user pick images, sounds, animations, Flash, link, page, project or executable files
''' through the shared open-file helper, starting each dialog in a folder the kernel remembers per
''' category key. Most pickers save the chosen path back under the same key, and may then ask the
''' kernel to check the choice against the scene drive. m_kernel must be assigned before any call,
''' since every method dereferences it. Single-file pickers return the caller's Filename unchanged
''' on cancel or a failed drive check, while the multi-select picker returns Nothing.
''' </summary>
Public Class ClassOpenFile
	''' <summary>
	''' Public and never set here, so the owner has to assign it before using any picker.
	''' </summary>
	Public m_kernel As LMHypKernelWrp5.CLMKernel
	Private OpenFile As New LMUtilRes5.ClassOpenFile

       Public Function GetImageFiles(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal allowMulti As Boolean, ByVal SameScnDrive As Boolean) As String()

		Dim ret As String() 'im Kernel intern den pfad auslesen und setzen, der letzte pfad des users
		Dim sPath As String

		' sPath starts as Nothing and is then passed to the dialog, so the kernel call is relied
		' on to fill it.
		m_kernel.GetOpenFileInitialDirectory("Path_Images", sPath)

		ret = OpenFile.GetImageFiles(parent, "", sPath, allowMulti)
		If ret Is Nothing Then Return Nothing
		' Only the first selected file is remembered, even when several are picked.
		m_kernel.SetOpenFileInitialDirectory("Path_Images", ret(0))
           ' The folder is saved before this check, so a rejected selection still changes the
           ' remembered start folder.
           If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, -1) = 0 Then Return Nothing
		Return ret

	End Function

	Public Function GetImageFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

		Dim ret() As String
		Dim sPath As String

           m_kernel.GetOpenFileInitialDirectory("Path_Images", sPath)

           ' A one-element array is needed because ValidateOFNScnDrive takes an array, even for a
           ' single file.
           ReDim ret(0)
		ret(0) = OpenFile.GetImageFile(parent, "", sPath)
		' On cancel the incoming Filename is returned, so the caller keeps its current value;
		' Filename itself is never written despite being ByRef.
		If ret(0) Is Nothing Then Return Filename
		m_kernel.SetOpenFileInitialDirectory("Path_Images", ret(0))
		If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename

           Return ret(0)

	End Function

	Public Function GetSoundFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

		Dim ret() As String
		Dim sPath As String

           m_kernel.GetOpenFileInitialDirectory("Path_Sounds", sPath)

           ReDim ret(0)
		' Same flow as the image picker, but under the "Path_Sounds" key.
		ret(0) = OpenFile.GetSoundFile(parent, "", sPath)
		If ret(0) Is Nothing Then Return Filename
           m_kernel.SetOpenFileInitialDirectory("Path_Sounds", ret(0))
           If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename
		Return ret(0)

	End Function

	Public Function GetAnimFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

		Dim ret() As String
           Dim sPath As String

           m_kernel.GetOpenFileInitialDirectory("Path_Animations", sPath)

           ReDim ret(0)
		' Same flow as the image picker, but under the "Path_Animations" key.
		ret(0) = OpenFile.GetAnimFile(parent, "", sPath)
		If ret(0) Is Nothing Then Return Filename
           m_kernel.SetOpenFileInitialDirectory("Path_Animations", ret(0))
           If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename
		Return ret(0)

	End Function

       Public Function GetFlashFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

           Dim ret() As String
           Dim sPath As String

           'Von neu erstellter Datei kein Pfad der zuletzt geöffneten Datei
           'muss aus der IniDatei ausgelesen werden
           m_kernel.GetOpenFileInitialDirectory("Path_Flash", sPath)

           'vom letzten user ausgewählten pfad für flash auslesen
           ReDim ret(0)
           ' The helper gets an empty string rather than Filename, so the dialog never opens on
           ' the current value.
           ret(0) = OpenFile.GetFlashFile(parent, "", sPath)
           If ret(0) Is Nothing Then Return Filename

           'neuen pfad setzen
           m_kernel.SetOpenFileInitialDirectory("Path_Flash", ret(0))

           If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename

           Return ret(0)

       End Function

	Public Function GetLinkFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

		Dim ret() As String
		Dim sPath As String

		' Plain concatenation, so ScnPath must end with a separator, e.g. "C:\Scn\" gives
		' "C:\Scn\Pages".
		sPath = m_kernel.ScnPath & "Pages"

		ReDim ret(0)
		ret(0) = OpenFile.GetLinkFile(parent, "", sPath)
		If ret(0) Is Nothing Then Return Filename
		' No path is saved here, so the link dialog always opens in the Pages folder.
		If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename
		Return ret(0)

	End Function

	Public Function GetProjectFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

		Dim ret() As String
		Dim sPath As String

           m_kernel.GetOpenFileInitialDirectory("Path_Projects", sPath)

           ReDim ret(0)
		ret(0) = OpenFile.GetProjectFile(parent, "", sPath)
		' SameScnDrive is ignored; project files are never checked against the scene drive.
		If ret(0) Is Nothing Then Return Filename
           m_kernel.SetOpenFileInitialDirectory("Path_Projects", ret(0))
           Return ret(0)

	End Function

	Public Function GetPageFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String

		Dim ret() As String
		Dim sPath As String

		' Like the link picker, this always starts in Pages and remembers nothing.
		sPath = m_kernel.ScnPath & "Pages"

		ReDim ret(0)
		ret(0) = OpenFile.GetPageFile(parent, "", sPath)
		If ret(0) Is Nothing Then Return Filename
		If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename
		Return ret(0)

	End Function

	Public Function GetExeFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
		Dim ret() As String
           Dim sPath As String

           m_kernel.GetOpenFileInitialDirectory("Path_Exe", sPath)

           ReDim ret(0)
		' Uses the "Path_Exe" key and both checks of the image picker.
		ret(0) = OpenFile.GetExeFile(parent, "", sPath)
		If ret(0) Is Nothing Then Return Filename
           m_kernel.SetOpenFileInitialDirectory("Path_Exe", ret(0))
           If SameScnDrive Then If m_kernel.ValidateOFNScnDrive(ret, 0) = 0 Then Return Filename
		Return ret(0)
	End Function

End Class
