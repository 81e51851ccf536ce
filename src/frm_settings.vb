''' <summary>
''' Shows and edits the application settings. On load it copies the main form's current Settings
''' into the controls. Save builds a new Settings object from the controls, writes it to
''' settings.xml and hands it to the main form before closing. Edits, including changes to the
''' excluded-file rule list, reach the main form only through a successful save.
''' </summary>
Public Class frm_settings

    Private Sub cmd_browse_default_file_path_Click(sender As Object, e As EventArgs) Handles cmd_browse_default_file_path.Click
        ' Only Cancel leaves the path unchanged; any other dialog result takes the selected
        ' folder.
        If FBD_Default_File_Location.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            txt_default_file_path.Text = FBD_Default_File_Location.SelectedPath
        End If

    End Sub

    Private Sub cmd_save_Click(sender As Object, e As EventArgs) Handles cmd_save.Click
        ' A fresh object rather than the one from frm_main, so only the properties assigned below
        ' carry the user's values.
        Dim app_settings As New Settings
        Dim Tools As New SFDL.Core.Tools
        Try
            'Settings
            app_settings.DefaultDescription = txt_default_desc.Text
            app_settings.DefaultEncryptionPassword = txt_default_password.Text
            app_settings.DefaultEncryptionEnabled = chk_default_encrypt.Checked
            ' The NumericUpDown value is a Decimal, and CInt rounds any fraction to the nearest
            ' integer, with halves going to the even number.
            app_settings.DefaultMaxThreads = CInt(num_default_max_threads.Value)
            app_settings.DefaultSFDLFileSaveLocation = txt_default_file_path.Text
            app_settings.DefaultUpper = txt_default_upper.Text
            app_settings.GenerateFileNameWithDescription = chk_generate_file_name.Checked
            app_settings.UseFolderNameAsPackagename = chk_usefoldername_as_packagename.Checked
            app_settings.ClearSFDLFileQueueAfterCreation = chk_clearqueue_after_create.Checked

            'Excluded files list
            app_settings.ExcludedFileList = New List(Of String)
            For Each item In list_excluded_files.Items
                ' List items are stored as objects, and ToString turns each back into the rule
                ' text that was entered.
                app_settings.ExcludedFileList.Add(item.ToString())
            Next

            'Save Settings to file
            Tools.XMLSerialize(app_settings, "settings.xml")

            'Set settings to main form
            frm_main.SetSettings = app_settings

            'Save OK
            MessageBox.Show("Einstellungen erfolgreich gespeichert!", "Einstellungen gespeichert", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            ' The exception details are dropped, and the form stays open so the user can try
            ' again.
            MessageBox.Show("Fehler beim speichern der Einstellungen!", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frm_settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim app_settings As Settings = frm_main.GetSettings
        txt_default_desc.Text = app_settings.DefaultDescription
        txt_default_file_path.Text = app_settings.DefaultSFDLFileSaveLocation
        txt_default_password.Text = app_settings.DefaultEncryptionPassword
        txt_default_upper.Text = app_settings.DefaultUpper
        chk_default_encrypt.Checked = app_settings.DefaultEncryptionEnabled
        chk_generate_file_name.Checked = app_settings.GenerateFileNameWithDescription
        chk_clearqueue_after_create.Checked = app_settings.ClearSFDLFileQueueAfterCreation
        chk_usefoldername_as_packagename.Checked = app_settings.UseFolderNameAsPackagename

        'Fill list of excluded files
        list_excluded_files.Items.Clear()
        ' The list is cleared just before this, so reopening the form does not append the rules
        ' twice.
        list_excluded_files.Items.AddRange(app_settings.ExcludedFileList.ToArray())

        'Bug fix if max threads is 0
        If app_settings.DefaultMaxThreads = 0 Then
            ' A stored 0 is shown as 1, so saving without touching the control writes 1 rather
            ' than 0.
            num_default_max_threads.Value = 1
        Else
            num_default_max_threads.Value = app_settings.DefaultMaxThreads
        End If
    End Sub

    Private Sub cmd_add_exclude_file_Click(sender As Object, e As EventArgs) Handles cmd_add_exclude_file.Click
        Dim exclude_rule As String = String.Empty
        Try
            'Show input box dialog
            exclude_rule = InputBox("Bitte gebe deine Auschlussregel ein:", "Neue Ausschlussregel", "*.nfo")

            'Validate empty input
            If String.IsNullOrWhiteSpace(exclude_rule) Then
                ' InputBox also returns an empty string on Cancel, so cancelling ends up here, and
                ' the catch shows this message; duplicate rules are not checked.
                Throw New Exception("Eingabe darf nicht leer sein!")
            End If

            'Add to exclude rule list
            list_excluded_files.Items.Add(exclude_rule)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmd_remove_exclude_file_Click(sender As Object, e As EventArgs) Handles cmd_remove_exclude_file.Click
        Try
            'Rule selected?
            If list_excluded_files.SelectedItems.Count = 0 Then
                ' With no selection there is nothing to remove; otherwise only SelectedItem is
                ' removed, which with duplicate rules is the first matching entry in the list.
                Exit Sub
            End If

            'Remove rule
            list_excluded_files.Items.Remove(list_excluded_files.SelectedItem)
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub
End Class
