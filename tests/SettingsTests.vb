''' <summary>
''' Drives the settings dialog, opened modeless beside a freshly started main window, through its
''' browse, add, remove and save buttons. Each modal window a click opens is answered by a WhenShown
''' or CloseNextBox timer queued before the click, because the click does not return until that
''' window closes. Captions gathered from closed message boxes show whether a confirmation or the
''' error box appeared.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub Durchsuchen_PutsThePickedFolder_CancelKeepsTheField()
        StartMain()
        Dim dialog = OpenSettings()
        Dim picked = IO.Directory.CreateDirectory("picked").FullName
        ' Preset so that accepting the folder dialog yields this path.
        dialog.FBD_Default_File_Location.SelectedPath = picked
        WhenShown(Sub(f) f.AcceptButton.PerformClick())
        dialog.cmd_browse_default_file_path.PerformClick()
        Assert.Equal(picked, dialog.txt_default_file_path.Text)

        ' Set a known value so the cancelled pick can be seen to leave it.
        dialog.txt_default_file_path.Text = "kept"
        WhenShown(Sub(f) f.CancelButton.PerformClick())
        dialog.cmd_browse_default_file_path.PerformClick()
        Assert.Equal("kept", dialog.txt_default_file_path.Text)
    End Sub

    <Fact>
    Public Sub AddRule_TakesTheInput_EmptyInputShowsErrorAndAddsNothing()
        StartMain()
        Dim dialog = OpenSettings()
        WhenShown(Sub(f) f.AcceptButton.PerformClick())
        dialog.cmd_add_exclude_file.PerformClick()
        Assert.Equal({"*.nfo"}, dialog.list_excluded_files.Items.Cast(Of String)())

        Dim captions As New List(Of String)
        ' The error box opens only after the input box is accepted, so its closer is queued from
        ' inside this answer; Single requires the input box to have exactly one TextBox.
        WhenShown(Sub(f)
                      CloseNextBox(captions)
                      f.Controls.OfType(Of TextBox)().Single().Text = ""
                      f.AcceptButton.PerformClick()
                  End Sub)
        dialog.cmd_add_exclude_file.PerformClick()
        Assert.Equal({"Fehler"}, captions)
        Assert.Equal({"*.nfo"}, dialog.list_excluded_files.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub RemoveRule_RemovesTheSelected_NoneSelectedRemovesNothing()
        Dim main = StartMain()
        ' GetSettings returns the live instance, so these rules are in the main window's settings
        ' before the dialog opens and loads them.
        main.GetSettings.ExcludedFileList.AddRange({"*.nfo", "*.txt"})
        Dim dialog = OpenSettings()
        ' No item is selected yet, so the list is expected unchanged.
        dialog.cmd_remove_exclude_file.PerformClick()
        Assert.Equal({"*.nfo", "*.txt"}, dialog.list_excluded_files.Items.Cast(Of String)())

        dialog.list_excluded_files.SelectedItem = "*.txt"
        dialog.cmd_remove_exclude_file.PerformClick()
        Assert.Equal({"*.nfo"}, dialog.list_excluded_files.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Save_WritesSettingsXml_AndHandsThemToTheMainWindow()
        Dim main = StartMain()
        Dim dialog = OpenSettings()
        dialog.txt_default_upper.Text = "up"
        dialog.txt_default_desc.Text = "desc"
        dialog.txt_default_password.Text = "pw"
        dialog.txt_default_file_path.Text = "/tmp"
        dialog.num_default_max_threads.Value = 5
        dialog.chk_default_encrypt.Checked = True
        dialog.chk_generate_file_name.Checked = True
        dialog.chk_usefoldername_as_packagename.Checked = True
        dialog.chk_clearqueue_after_create.Checked = True
        dialog.list_excluded_files.Items.AddRange({"*.nfo", "*.txt"})
        Dim captions As New List(Of String)
        CloseNextBox(captions)
        dialog.cmd_save.PerformClick()
        Assert.Equal({"Einstellungen gespeichert"}, captions)
        Assert.False(dialog.Visible)

        Dim Tools As New SFDL.Core.Tools
        ' The same checks run on the window's settings and on a fresh read of settings.xml, so
        ' both the handover and the file are covered.
        For Each settings As Settings In {main.GetSettings, Tools.XMLDeserialize(New Settings, "settings.xml")}
            Assert.Equal({"up", "desc", "pw", "/tmp"}, {settings.DefaultUpper, settings.DefaultDescription, settings.DefaultEncryptionPassword, settings.DefaultSFDLFileSaveLocation})
            Assert.Equal(5, settings.DefaultMaxThreads)
            Assert.True(settings.DefaultEncryptionEnabled AndAlso settings.GenerateFileNameWithDescription AndAlso settings.UseFolderNameAsPackagename AndAlso settings.ClearSFDLFileQueueAfterCreation)
            Assert.Equal({"*.nfo", "*.txt"}, settings.ExcludedFileList)
        Next
    End Sub

    <Fact>
    Public Sub Save_WhenSettingsXmlCantBeWritten_ShowsErrorKeepsDialogAndOldSettings()
        Dim main = StartMain()
        Dim old = main.GetSettings
        ' A folder named settings.xml makes writing the file fail.
        IO.Directory.CreateDirectory("settings.xml")
        Dim dialog = OpenSettings()
        dialog.txt_default_upper.Text = "edited"
        Dim captions As New List(Of String)
        CloseNextBox(captions)
        dialog.cmd_save.PerformClick()
        Assert.Equal({"Fehler"}, captions)
        Assert.True(dialog.Visible)
        Assert.Equal("edited", dialog.txt_default_upper.Text)
        ' Same, not equal: a failed save must leave the window holding its original object.
        Assert.Same(old, main.GetSettings)
    End Sub

End Class
