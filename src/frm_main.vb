Imports SFDL.Logging

Public Class frm_main

    ''' <summary>
    ''' Starts as a default instance and is replaced on Load when settings.xml exists; GetSettings
    ''' hands out this same reference, so callers that change it change the window's settings.
    ''' </summary>
    Private _app_settings As New Settings
    Private _logger As New Logger

    Public ReadOnly Property GetSettings() As Settings
        Get
            Return Me._app_settings
        End Get
    End Property

    Public WriteOnly Property SetSettings() As Settings
        Set(ByVal value As Settings)
            _app_settings = value
        End Set
    End Property

    Public ReadOnly Property GetLoggerInstance() As Logger
        Get
            Return Me._logger
        End Get
    End Property

    Private Sub frm_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Tools As New SFDL.Core.Tools

        'Load saved settings
        If IO.File.Exists("settings.xml") Then
            ' The relative name resolves against the current working folder; the new Settings only
            ' lends its type to the serializer.
            _app_settings = Tools.XMLDeserialize(New Settings, "settings.xml")
        End If

        'Log FTP traces, once per process
        If Not Trace.Listeners.OfType(Of CustomFTPLog).Any() Then
            ' Trace listeners are process-wide and the form can load more than once per process,
            ' so the check keeps a single CustomFTPLog.
            Trace.Listeners.Add(New CustomFTPLog)
        End If
    End Sub

    Private Sub cmd_settings_Click(sender As Object, e As EventArgs) Handles cmd_settings.Click
        Using settings_dialog As New frm_settings
            settings_dialog.ShowDialog()
        End Using
    End Sub
End Class
