''' <summary>
''' Checks that the main window starts from settings.xml when StartMain has written one and from
''' default settings otherwise, and that the settings dialog shows whatever object the main window
''' holds. The dialog opens modally from cmd_settings, so its values are read by a WhenShown answer
''' while it is open and asserted after the click returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_TakesSavedSettings_ElseNewOnes()
        Dim saved As New Settings With {.DefaultUpper = "uploader", .DefaultMaxThreads = 7}
        saved.ExcludedFileList.Add("*.nfo")
        ' StartMain serializes saved into the new working folder before the form loads, so Load
        ' reads these values back.
        Dim settings = StartMain(saved).GetSettings
        Assert.Equal("uploader", settings.DefaultUpper)
        Assert.Equal(7, settings.DefaultMaxThreads)
        Assert.Equal({"*.nfo"}, settings.ExcludedFileList)

        settings = StartMain().GetSettings
        ' A start without the file expects an empty string, not Nothing, and no rules.
        Assert.Equal("", settings.DefaultUpper)
        Assert.Empty(settings.ExcludedFileList)
    End Sub

    <Fact>
    Public Sub Einstellungen_ShowsTheMainWindowsSettings()
        Dim main = StartMain()
        main.SetSettings = New Settings With {
            .DefaultUpper = "up", .DefaultDescription = "desc", .DefaultMaxThreads = 0,
            .DefaultEncryptionEnabled = True, .DefaultEncryptionPassword = "pw",
            .DefaultSFDLFileSaveLocation = "/tmp", .GenerateFileNameWithDescription = True,
            .UseFolderNameAsPackagename = True, .ClearSFDLFileQueueAfterCreation = True,
            .ExcludedFileList = New List(Of String) From {"*.nfo", "*.txt"}}
        ' Read while the dialog is open, asserted after it is closed.
        Dim fields As String() = Nothing, threads As Decimal, checks As Boolean() = Nothing, rules As String() = Nothing
        WhenShown(Sub(f)
                      Dim shown As frm_settings = f
                      fields = {shown.txt_default_upper.Text, shown.txt_default_desc.Text, shown.txt_default_password.Text, shown.txt_default_file_path.Text}
                      threads = shown.num_default_max_threads.Value
                      checks = {shown.chk_default_encrypt.Checked, shown.chk_generate_file_name.Checked, shown.chk_usefoldername_as_packagename.Checked, shown.chk_clearqueue_after_create.Checked}
                      rules = shown.list_excluded_files.Items.Cast(Of String)().ToArray()
                      ' Closing ends the modal loop so PerformClick returns; the Using block then
                      ' disposes the dialog.
                      f.Close()
                  End Sub)
        main.cmd_settings.PerformClick()
        Assert.Equal({"up", "desc", "pw", "/tmp"}, fields)
        ' The stored 0 is expected to show as 1.
        Assert.Equal(1D, threads)
        Assert.Equal({True, True, True, True}, checks)
        Assert.Equal({"*.nfo", "*.txt"}, rules)
    End Sub

End Class
