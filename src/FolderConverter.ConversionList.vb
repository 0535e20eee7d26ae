' Rebuilds the conversion-choice panel whenever the source file type changes, filling it with the
' controls offered for that type, or disabling destination browsing and reporting an unsupported
' format.
Partial Public Class FolderConverter
    Inherits System.Windows.Forms.Form

#Region "Form Data Entry Validation"


    Private Sub FromFldrComboBox_SelectedIndexChanged _
      ( _
      ByVal sender As Object, _
      ByVal e As System.EventArgs _
    ) Handles comboboxFromFileType.SelectedIndexChanged

        updateConversionList(comboboxFromFileType.SelectedItem.ToString)

    End Sub

    Private Sub updateConversionList(ByVal inFileType As String)

        Dim li_controls
        Dim oControl As Object

        ' Cleared first so controls from the previously selected type never linger beside the new
        ' ones.
        flowpanelFldrConversions.Controls.Clear()

        'Sort out available choices for the files requested
        li_controls = getOptionButtonsAvailable(inFileType)

        ' A result whose text is empty means no options exist for this type.
        If li_controls.ToString = "" Then
            flowpanelFldrConversions.Controls.Clear()
            Me.btnToFldrBrowse.Enabled = False
            dlgMsgBox.DlgMsgBox_show(My.Resources.FileTypenotsupported, My.Resources.UnsupportedFormat, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else
            ' Controls are added in the order returned, which is the order the flow panel lays
            ' them out.
            For Each oControl In li_controls
                flowpanelFldrConversions.Controls.Add(oControl)
            Next oControl
            flowpanelFldrConversions.Show()
            flowpanelFldrConversions.Enabled = True
        End If

    End Sub

#End Region


End Class
