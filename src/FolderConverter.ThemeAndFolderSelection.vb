' Drives the folder-selection part of a themed conversion form. On load, the form applies the
' current theme, disables the destination-browse button and, if a folder is already selected,
' fills in its details. Picking a source folder passes it to updateFolderDetails. That method
' fills the source and destination text boxes, re-enables and restyles the destination button, and
' scans the folder recursively to list supported file extensions in the combo box. Every theme
' choice compares My.Settings.Theme with resource strings. In Load, SetTheme must run before the
' disabled styling so that styling is not painted over.
Imports System.Windows.Forms
Imports System.IO
Imports System.IO.Path
Imports CodeVendor.Controls
Partial Public Class FolderConverter
    Inherits System.Windows.Forms.Form

    Private Sub Folderconversion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Theme colours come first so the disabled look below lands on top of them; in the reverse
        ' order, the LightGreen branch of SetTheme would give the button its enabled colours
        ' again.
        SetTheme()
        GroupBoxFolder.GroupTitle = My.Resources.strFolderconversion

        Try
            ' The destination browse stays disabled until a source folder is loaded, and
            ' updateFolderDetails is the only place that enables it. Each branch below gives the
            ' disabled button the muted colours of its theme.
            btnToFldrBrowse.Enabled = False
            ' A theme value matching none of the four resource strings skips this styling, so the
            ' button keeps whatever SetTheme gave it.
            If My.Settings.Theme = My.Resources.BlueWheels Then
                If btnToFldrBrowse.Enabled.Equals(False) Then
                    btnToFldrBrowse.OuterBorderColor = Color.DarkSlateGray
                    btnToFldrBrowse.ForeColor = Color.Gainsboro
                End If
            ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
                If btnToFldrBrowse.Enabled.Equals(False) Then
                    btnToFldrBrowse.BackgroundImage = Nothing
                    btnToFldrBrowse.OuterBorderColor = Color.DimGray
                    btnToFldrBrowse.ForeColor = Color.DimGray
                    btnToFldrBrowse.BackColor = Color.Silver
                End If
            ElseIf My.Settings.Theme = My.Resources.LightGreen Then
                If btnToFldrBrowse.Enabled.Equals(False) Then
                    btnToFldrBrowse.BackgroundImage = Nothing
                    btnToFldrBrowse.OuterBorderColor = Color.DimGray
                    btnToFldrBrowse.ForeColor = Color.DimGray
                    btnToFldrBrowse.BackColor = Color.Silver
                End If
            ElseIf My.Settings.Theme = My.Resources.LightBlue Then
                If btnToFldrBrowse.Enabled.Equals(False) Then
                    btnToFldrBrowse.BackgroundImage = Nothing
                    btnToFldrBrowse.OuterBorderColor = Color.Transparent
                    btnToFldrBrowse.OuterBorderColor = Color.DimGray
                    btnToFldrBrowse.ForeColor = Color.DimGray
                    btnToFldrBrowse.BackColor = Color.Silver
                End If
            End If
            ' The temporary folder setting is cleared and persisted each time the form loads.
            My.Settings.tempfolder = ""
            My.Settings.Save()
            ' In VB, comparing a string with Nothing is also true for "", so both a null and an
            ' empty selectedFolder skip this block. An existing directory is loaded straight in,
            ' while a vanished path only raises a warning and leaves the fields blank.
            If Not selectedFolder = Nothing Then
                If System.IO.Directory.Exists(selectedFolder) Then
                    updateFolderDetails(selectedFolder)
                Else
                    dlgMsgBox.DlgMsgBox_show(My.Resources.Selectavalidconversion, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            ' Any failure during load shows the full exception text, and the form stays open.
            dlgMsgBox.DlgMsgBox_show(ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Sets background images, colours and borders for the current theme. The final Else serves
    ''' LightBlue and any unrecognised theme value. Each loop written as For Each button As
    ''' GlassButton casts every control in the flow panel, so a control of another type there would
    ''' throw InvalidCastException.
    ''' </summary>
    Private Sub SetTheme()

        If My.Settings.Theme = My.Resources.BlueWheels Then
            Me.BackgroundImage = My.Resources.bluewheels_folderconverter_new
            flowpanelFldrConversions.BackgroundImage = My.Resources.bluewheels_flowpanels
            GroupBoxFolder.BackColor = Color.Transparent
            GroupBoxFolder.CustomGroupBoxColor = Color.Black
            GroupBoxFolder.BorderColor = Color.White
            For Each button As GlassButton In flowpanelFldrConversions.Controls
                button.InnerBorderColor = Color.Transparent
                button.OuterBorderColor = Color.Black
                button.BackColor = Color.Transparent
            Next

            ' Inside each Grouper, labels and glass buttons get theme colours. After that,
            ' ForeColor is set on every top-level control, the Groupers included.
            For Each child As Control In Me.Controls
                If TypeOf child Is Grouper Then
                    For Each lbl In child.Controls
                        If TypeOf lbl Is Label Then
                            CType(lbl, Label).ForeColor = Color.WhiteSmoke
                        End If
                    Next
                    For Each btn In child.Controls
                        If TypeOf btn Is GlassButton Then
                            CType(btn, GlassButton).BackColor = Color.Black
                            CType(btn, GlassButton).OuterBorderColor = Color.White
                            CType(btn, GlassButton).ForeColor = Color.White
                        End If
                    Next
                End If
                child.ForeColor = Color.WhiteSmoke
            Next child
            ' This image replaces the one assigned to the flow panel at the start of the branch.
            flowpanelFldrConversions.BackgroundImage = My.Resources.blue_wheels_flowpanelFldrConversions
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            Me.BackgroundImage = My.Resources.pinkflowers_folderconversion
            GroupBoxFolder.BackColor = Color.Transparent
            GroupBoxFolder.CustomGroupBoxColor = Color.DarkRed
            GroupBoxFolder.BorderColor = Color.Gray
            lblToFolder.BackColor = Color.LavenderBlush
            For Each child As Control In Me.Controls
                If TypeOf child Is Grouper Then
                    For Each lbl In child.Controls
                        If TypeOf lbl Is Label Then
                            CType(lbl, Label).ForeColor = Color.Crimson
                        End If
                    Next
                    ' ForeColor is set twice for these buttons; White, the later value, is the one
                    ' that remains.
                    For Each btn In child.Controls
                        If TypeOf btn Is GlassButton Then
                            CType(btn, GlassButton).ForeColor = Color.Crimson
                            CType(btn, GlassButton).BackgroundImage = My.Resources.pinkflowers_button_tab
                            CType(btn, GlassButton).BackColor = Color.DarkRed
                            CType(btn, GlassButton).OuterBorderColor = Color.DarkSlateGray
                            CType(btn, GlassButton).ForeColor = Color.White
                        End If
                    Next
                End If
                child.ForeColor = Color.Crimson
            Next child
            ' Conversion buttons in the flow panel get a shared background image with transparent
            ' fill and inner border.
            For Each button As GlassButton In flowpanelFldrConversions.Controls
                button.BackgroundImage = My.Resources.conversion_button_wheels_flowers
                button.InnerBorderColor = Color.Transparent
                button.OuterBorderColor = Color.Black
                button.BackColor = Color.Transparent
            Next button

            GroupBoxFolder.ForeColor = Color.White
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            ' Both browse buttons are styled by name first, and the Grouper loop then restyles any
            ' glass button that sits inside a Grouper.
            btnFrmfldBrowse.BackColor = Color.MediumAquamarine
            btnFrmfldBrowse.OuterBorderColor = Color.DarkGreen
            btnToFldrBrowse.BackColor = Color.MediumAquamarine
            btnToFldrBrowse.OuterBorderColor = Color.DarkGreen
            For Each child As Control In Me.Controls
                If TypeOf child Is Grouper Then
                    For Each lbl In child.Controls
                        If TypeOf lbl Is Label Then
                            CType(lbl, Label).ForeColor = Color.DarkBlue
                        End If
                    Next
                    For Each btn In child.Controls
                        If TypeOf btn Is GlassButton Then
                            CType(btn, GlassButton).BackColor = Color.MediumAquamarine
                            CType(btn, GlassButton).OuterBorderColor = Color.DarkGreen
                        End If
                    Next
                End If
                child.ForeColor = Color.White
            Next child
            For Each button As GlassButton In flowpanelFldrConversions.Controls
                button.BackColor = Color.LightCyan
            Next button
            GroupBoxFolder.CustomGroupBoxColor = Color.DarkSlateGray
            flowpanelFldrConversions.BackgroundImage = My.Resources.lightgreen_flowpanels
            Me.BackgroundImage = My.Resources.lightgreen_forms
        Else
            ' Unlike the other branches, this one leaves the ForeColor of top-level controls
            ' unchanged.
            Me.BackgroundImage = My.Resources.light_blue_test4
            GroupBoxFolder.CustomGroupBoxColor = Color.DarkSlateGray
            GroupBoxFolder.BorderColor = Color.Gray
            GroupBoxFolder.ForeColor = Color.White
            For Each child As Control In Me.Controls
                If TypeOf child Is Grouper Then
                    For Each lbl In child.Controls
                        If TypeOf lbl Is Label Then
                            CType(lbl, Label).ForeColor = Color.DarkBlue
                        End If
                    Next
                    For Each btn In child.Controls
                        If TypeOf btn Is GlassButton Then
                            CType(btn, GlassButton).BackColor = Color.White
                            CType(btn, GlassButton).OuterBorderColor = Color.Navy
                            CType(btn, GlassButton).ForeColor = Color.Black
                            CType(btn, GlassButton).BackgroundImage = My.Resources.lightblue_button_tab
                        End If
                    Next
                End If
            Next child
            For Each button As GlassButton In flowpanelFldrConversions.Controls
                button.BackColor = Color.SkyBlue
            Next button
            flowpanelFldrConversions.BackgroundImage = My.Resources.lightblue_flowpanels
        End If
    End Sub



    ''' <summary>
    ''' The dialog starts at the last opened folder when that folder still exists. On OK, the folder
    ''' is loaded into the form and remembered in settings.
    ''' </summary>
    Private Sub btnFrmfldBrowse_Click(sender As Object, e As EventArgs) Handles btnFrmfldBrowse.Click

        Using folderBrowserDialog As New FolderBrowserDialog
            With folderBrowserDialog
                .Description = lblBrowsethefoldertoconvertallfilesofatype.Text
                Dim folder As String = My.Settings.lastOpenFolder
                ' VB's And evaluates both sides, so Directory.Exists also runs for an empty
                ' setting; it returns False then, and the dialog keeps its default start path.
                If (Not folder = Nothing) And System.IO.Directory.Exists(folder) Then .SelectedPath = folder
                If .ShowDialog() = DialogResult.OK Then
                    ' updateFolderDetails catches its own exceptions, so the path is saved as last
                    ' folder even if the scan fails.
                    updateFolderDetails(.SelectedPath)
                    My.Settings.lastOpenFolder = .SelectedPath
                    My.Settings.Save()
                End If
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Loads a source folder into the form and fills the extension combo box from a recursive scan.
    ''' It also resets the destination to the source and turns on the destination browse button with
    ''' its enabled theme look.
    ''' </summary>
    Private Sub updateFolderDetails(ByVal fromFolder As String)

        'do a quick recursive search of the entered folder for file-extensions & files
        Try
            ' Clearing first keeps extensions from a previously chosen folder out of the list.
            comboboxFromFileType.Items.Clear()
            textboxSourceFolder.Text = fromFolder
            ' The destination defaults to the source folder, and btnToBrowse_Click can override it
            ' afterwards.
            textboxDestinationFolder.Text = fromFolder
            ' This reverses the disabled styling applied in Load, using each theme's enabled
            ' colours.
            With btnToFldrBrowse
                .Enabled = True
                If My.Settings.Theme = My.Resources.BlueWheels Then
                    If btnToFldrBrowse.Enabled.Equals(True) Then
                        btnToFldrBrowse.OuterBorderColor = Color.White
                    End If
                ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
                    If btnToFldrBrowse.Enabled.Equals(True) Then
                        btnToFldrBrowse.BackgroundImage = My.Resources.pinkflowers_button_tab
                        btnToFldrBrowse.OuterBorderColor = Color.DarkSlateGray
                        btnToFldrBrowse.ForeColor = Color.White
                        btnToFldrBrowse.BackColor = Color.DarkRed
                    End If
                ElseIf My.Settings.Theme = My.Resources.LightGreen Then
                    If btnToFldrBrowse.Enabled.Equals(True) Then
                        btnToFldrBrowse.OuterBorderColor = Color.DarkGreen
                        btnToFldrBrowse.ForeColor = Color.Black
                        btnToFldrBrowse.BackColor = Color.MediumAquamarine
                    End If
                ElseIf My.Settings.Theme = My.Resources.LightBlue Then
                    If btnToFldrBrowse.Enabled.Equals(True) Then
                        btnToFldrBrowse.OuterBorderColor = Color.Black
                        btnToFldrBrowse.ForeColor = Color.Black
                        btnToFldrBrowse.BackColor = Color.White
                        btnToFldrBrowse.InnerBorderColor = Color.DarkGray
                        btnToFldrBrowse.BackgroundImage = My.Resources.lightblue_button_tab
                    End If
                End If
            End With

            Dim filesArray As String()
            ' The file list for fromFolder, with an empty second argument, is turned into an array
            ' so it can be indexed.
            filesArray = FileOperations.GetFilesRecursive(fromFolder, "").ToArray
            Dim counter As Integer = 0
            ' uniqueExts has one slot per file, the worst case where every file has a different
            ' extension, so counter never runs past its end. For an empty folder, max is -1: New
            ' String(-1) {} makes a zero-length array and the loop body never runs.
            Dim max As Object = filesArray.Length - 1
            Dim uniqueExts As String() = New String(max) {}
            For i As Object = 0 To max
                Dim ext As String = Path.GetExtension(filesArray(i))
                ' The duplicate check is case-sensitive, but the supported-type check lower-cases,
                ' so ".TXT" and ".txt" can both be listed. For example, with "a.txt", "b.txt" and
                ' "c" and .txt supported, ".txt" is added once at slot 0, the second ".txt" is
                ' skipped, and "c" yields "", which is never added.
                If Array.IndexOf(uniqueExts, ext) < 0 Then
                    If Array.IndexOf(StringExtensions.supportedfileTypes, ext.ToLower) >= 0 Then 'limit to my supported filetypes
                        If Not ext = "" Then ' avoid processing if a 'no-file extension' 
                            uniqueExts(counter) = ext
                            comboboxFromFileType.Items.Add(ext)
                            counter += 1
                        End If
                    End If
                End If
            Next
            ' A nonzero Count converts to True. Selecting the first extension returns early, so
            ' existing conversion buttons stay in the flow panel; they are cleared only when
            ' nothing supported was found.
            If comboboxFromFileType.Items.Count Then
                comboboxFromFileType.SelectedIndex = 0
                Exit Sub
            End If
            ' if folder is empty or no supported files, clear out the displayed folder conversions... 
            flowpanelFldrConversions.Controls.Clear()

        Catch ex As Exception
            ' Any exception from the scan or the UI updates becomes a warning, and extensions
            ' added before the failure stay in the combo box.
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Only the destination text box changes on OK, and Cancel leaves it as it was. The dialog
    ''' opens at its default path, not at the source folder.
    ''' </summary>
    Private Sub btnToBrowse_Click(sender As Object, e As EventArgs) Handles btnToFldrBrowse.Click
        Try
            Using foldertoconvert As New FolderBrowserDialog

                If foldertoconvert.ShowDialog() = DialogResult.OK Then
                    textboxDestinationFolder.Text = foldertoconvert.SelectedPath
                End If
            End Using
        Catch ex As Exception
            dlgMsgBox.DlgMsgBox_show(ex.ToString, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

End Class
