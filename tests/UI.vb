' The program's forms driven as a user would: one process, one working folder, no parallel tests.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module UI

    ''' <summary>
    ''' Starts the program's main window afresh in an empty working folder, as the start does,
    ''' after putting the given settings there as settings.xml (none: no file).
    ''' </summary>
    Function StartMain(Optional saved As Settings = Nothing) As frm_main
        Global.SFDL.NET_2_Creator.My.MyProject.Forms.frm_main = Nothing
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "sfdl-tests", Guid.NewGuid().ToString())).FullName
        If saved IsNot Nothing Then
            Dim Tools As New SFDL.Core.Tools
            Tools.XMLSerialize(saved, "settings.xml")
        End If
        Dim main = Global.SFDL.NET_2_Creator.My.MyProject.Forms.frm_main
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' The settings dialog, opened beside the started main window.
    ''' </summary>
    Function OpenSettings() As frm_settings
        Dim dialog As New frm_settings
        dialog.Show()
        Return dialog
    End Function

    ''' <summary>
    ''' Answers the next form that opens (a modal box) from a timer that ticks in its modal loop.
    ''' </summary>
    Sub WhenShown(answer As Action(Of Form))
        Dim open = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not open.Contains(f) AndAlso f.Visible)
                                   If shown Is Nothing Then Return
                                   timer.Dispose()
                                   answer(shown)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Closes the next message box, noting its caption.
    ''' </summary>
    Sub CloseNextBox(captions As List(Of String))
        WhenShown(Sub(box)
                      captions.Add(box.Text)
                      box.Close()
                  End Sub)
    End Sub

End Module
