' Routes trace text into the main form's logger as "FTP" information entries, so Write and
' WriteLine behave identically.
Imports SFDL.Logging

Public Class CustomFTPLog
    Inherits Diagnostics.TraceListener


    Public Overrides Sub Write(message As String)
        ' Any logging exception is swallowed here, so a failing logger cannot throw back into the
        ' code that is tracing.
        Try
            frm_main.GetLoggerInstance.WriteLog("FTP", message, LogType.Information)
        Catch ex As Exception

        End Try

    End Sub

    Public Overrides Sub WriteLine(message As String)
        Try
            frm_main.GetLoggerInstance.WriteLog("FTP", message, LogType.Information)
        Catch ex As Exception

        End Try
    End Sub
End Class
