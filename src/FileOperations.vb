Imports System.IO
Imports CodeVendor.Controls
Imports DevIL
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Security.AccessControl
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Module FileOperations
	''' <summary>
	''' Returns False without throwing when the source is missing. File.Copy does not overwrite, so
	''' an existing destination throws.
	''' </summary>
	Public Function fileCopy(ByVal fromFileLocation As Object, ByVal toFileLocation As Object) As Object
		'Copies from the File Location to the copy file located
		If File.Exists(fromFileLocation) Then
			File.Copy(fromFileLocation, toFileLocation)
			Return True
		End If
		Return False
	End Function

	''' <summary>
	''' Returns False without throwing when the file is missing.
	''' </summary>
	Public Function fileDelete(ByVal fromFileLocation As Object) As Object
		If File.Exists(fromFileLocation) Then
			File.Delete(fromFileLocation)
			Return True
		End If
		Return False
	End Function

	''' <summary>
	''' A delay of 00 means Windows starts shutting down at once.
	''' </summary>
	Public Sub shutDownSystem()
		'Proceeds to shut down the system 
		Process.Start("shutdown", "-s -t 00")
	End Sub

	Public Sub HibernateSystem()
		' force True suspends at once instead of asking applications first. disableWakeEvent True
		' keeps wake events from resuming the machine.
		Application.SetSuspendState(PowerState.Hibernate, True, True)
	End Sub

	Public Sub StandbySystem()
		Application.SetSuspendState(PowerState.Suspend, True, True)
	End Sub

	Public Sub endApplication()
		Dim p As Process

		' Kill ends the process at once, so form closing handlers do not run.
		p = Process.GetCurrentProcess()
		p.Kill()
		Application.Exit()
	End Sub

	''' <summary>
	''' Kills every process whose name matches; ProcessName has no ".exe" extension.
	''' </summary>
	Public Sub killProcess(ByRef strProcessToKill As String)
		Dim Proc() As Process
		Dim iLoop As Integer

		'Get the running processes 
		Proc = Process.GetProcesses

		For iLoop = 0 To Proc.GetUpperBound(0)
			'if a running process equals the process you want to kill then kill it
			If Proc(iLoop).ProcessName = strProcessToKill Then
				Proc(iLoop).Kill()
			End If
		Next iLoop
	End Sub
	''
	'** Ensures that file size is manipulated correctly
	''
	Public Function GetSize(ByVal filesize) As String
		Try
			' Example: 1,500,000 bytes is at least 1024 * 1023 and below 1024 * 1024 * 1023, so it
			' shows as "1.43 MB".
			If filesize < 1024 Then
				Return String.Format("{0:N0} bytes", filesize)
			End If
			' The limit is 1023 KB, not 1024, so 1,047,552 bytes already shows as "1.00 MB".
			If filesize < 1024 * 1023 Then
				Return String.Format("{0:N2} KB", filesize / 1024)
			End If
			If filesize < 1024 * 1024 * 1023 Then
				Return String.Format("{0:N2} MB", filesize / 1048576)
			End If
			Return String.Format("{0:N2} GB", filesize / 1073741824)
		Catch ex As Exception
			dlgMsgBox.DlgMsgBox_show(ex.ToString)
			' On failure the raw value is returned, converted to a string.
			Return filesize
		End Try
	End Function
	''
	'** End of file size manipulations
	''
	Public Sub processAfterConversion()
		' Codes: 5 shutdown, 4 standby, 3 hibernate, 2 exit, 1 message. Any other value does
		' nothing.
		If My.Settings.afterConversion = 5 Then
			shutDownSystem()
		ElseIf My.Settings.afterConversion = 4 Then
			StandbySystem()
		ElseIf My.Settings.afterConversion = 3 Then
			HibernateSystem()
		ElseIf My.Settings.afterConversion = 2 Then
			endApplication()
		ElseIf My.Settings.afterConversion = 1 Then
			dlgMsgBox.DlgMsgBox_show(My.Resources.Finishedconversionsuccessfully, My.Resources.Success, MessageBoxButtons.OK, MessageBoxIcon.Information)
		End If
	End Sub

	''' <summary>
	''' Every theme gets the same colours. LightGreen and LightBlue keep their background image.
	''' </summary>
	Public Sub highlightButton(ByVal btnSelected As GlassButton)
		If My.Settings.Theme = My.Resources.BlueWheels Then
			btnSelected.BackColor = Color.Black    '' background color of button
			btnSelected.ForeColor = Color.White  '' font color
			btnSelected.OuterBorderColor = Color.Black    '' color of the border outside the button
			btnSelected.BackgroundImage = Nothing
		ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
			btnSelected.BackColor = Color.Black    '' background color of button
			btnSelected.ForeColor = Color.White  '' font color
			btnSelected.OuterBorderColor = Color.Black    '' color of the border outside the button
			btnSelected.BackgroundImage = Nothing
		ElseIf My.Settings.Theme = My.Resources.LightGreen Then
			btnSelected.BackColor = Color.Black    '' background color of button
			btnSelected.ForeColor = Color.White  '' font color
			btnSelected.OuterBorderColor = Color.Black    '' color of the border outside the button
		ElseIf My.Settings.Theme = My.Resources.LightBlue Then
			btnSelected.BackColor = Color.Black    '' background color of button
			btnSelected.ForeColor = Color.White  '' font color
			btnSelected.OuterBorderColor = Color.Black    '' color of the border outside the button
		End If
	End Sub

	Public Sub dehighlightButton(ByVal btnSelected As GlassButton)
		If My.Settings.Theme = My.Resources.BlueWheels Then
			btnSelected.BackColor = Color.Transparent  '' background color of button
			btnSelected.ForeColor = Color.Black  '' font color
			btnSelected.OuterBorderColor = Color.Black    '' color of the border outside the button
		ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
			btnSelected.BackColor = Color.Transparent  '' background color of button
			btnSelected.ForeColor = Color.Black  '' font color
			btnSelected.OuterBorderColor = Color.Black    '' color of the border outside the button
			' PinkFlower puts back the image that highlightButton cleared.
			btnSelected.BackgroundImage = My.Resources.conversion_button_wheels_flowers
		ElseIf My.Settings.Theme = My.Resources.LightGreen Then
			btnSelected.BackColor = Color.LightCyan  '' background color of button
			btnSelected.ForeColor = Color.Black  '' font color
			btnSelected.OuterBorderColor = Color.SlateGray    '' color of the border outside the button
		ElseIf My.Settings.Theme = My.Resources.LightBlue Then
			btnSelected.BackColor = Color.SkyBlue  '' background color of button
			btnSelected.ForeColor = Color.Black  '' font color
			btnSelected.OuterBorderColor = Color.SlateGray    '' color of the border outside the button
		End If

	End Sub

	Public Function App_Path() As String
		Return AppDomain.CurrentDomain.BaseDirectory
	End Function

	''' <summary>
	''' Returns a list of files recursively
	''' </summary>
	''' <param name="initial">The initial folder path</param>
	''' <param name="fileType">The file type to be recursively checked</param>
	Public Function GetFilesRecursive(ByVal initial As String, ByVal fileType As String) As List(Of String)
		'' This list stores the results.
		Dim result As New List(Of String)

		'' This stack stores the directories to process.
		Dim stack As New Stack(Of String)

		'' Add the initial directory
		stack.Push(initial)

		' For a String, = Nothing is also true for "", so an empty pattern matches every file too.
		If fileType = Nothing Then '' if fileType is undefined
			fileType = "*.*"	'' match everything
		End If
		'' Continue processing for each stacked directory
		Do While (stack.Count > 0)
			'' Get top directory string
			Dim dir As String = stack.Pop
			' Folders without access are skipped silently. Other errors show a dialog and the walk
			' goes on with the next directory.
			Try
				'' Add all files at this directory to the result List.
				result.AddRange(Directory.GetFiles(dir, fileType))

				'' Add all directories at this directory.
				Dim directoryName As String
				' A stack gives depth-first order, so the results are not sorted.
				For Each directoryName In Directory.GetDirectories(dir)
					stack.Push(directoryName)
				Next
			Catch ex As System.UnauthorizedAccessException
				'' Ignore folder
			Catch ex As Exception
				dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.strError, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)

			End Try

			' Exits after the first folder, so the subfolders just pushed are never read.
			If My.Settings.RecurseSubDirectories = False Then '' Recurse subdirectories is false so can only get files in top dir
				Exit Do
			End If

		Loop

		'' Return the result.
		Return result
	End Function

	''' <summary>
	''' True as soon as any rule, for any account and of either AccessControlType, includes
	''' ReadData. An empty rule list gives False.
	''' </summary>
	Private Function dirPermission(ByVal DirName As String)
		'' Create a new DirectoryInfo object.
		Dim dInfo As New DirectoryInfo(DirName)

		'' Get a DirectorySecurity object that represents the current security settings.
		Dim dSecurity As DirectorySecurity = dInfo.GetAccessControl()

		'' Retrieve the FileSystemAccessRule objects.
		Dim collection As AuthorizationRuleCollection
		' Both explicit and inherited rules are returned, with identities as NTAccount names.
		collection = dSecurity.GetAccessRules(True, True, System.Type.GetType("System.Security.Principal.NTAccount"))

		Dim accRule As AccessRule
		Dim fsRule As FileSystemAccessRule

		'' cycle through each ACL
		For Each accRule In collection
			' Rules read from a directory are FileSystemAccessRule objects, so this conversion
			' holds.
			fsRule = accRule

			'' check whether we have read perms
			If (fsRule.FileSystemRights And FileSystemRights.ReadData) = FileSystemRights.ReadData Then
				Return True
			End If
		Next

		'' if no read perms found, return false
		Return False
	End Function

End Module
