Imports SFDL.Logging

Public Class CustomFTPLog
    Inherits Diagnostics.TraceListener


    Public Overrides Sub Write(message As String)
        ' Failures are swallowed so logging can never throw back into the code that emitted the
        ' trace.
        Try
            Dim logger As New Logger
            logger = frm_main.GetLoggerInstance
            logger.WriteLog("FTP", message, LogType.Information)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Logs the same way as Write; no line break is added.
    ''' </summary>
    Public Overrides Sub WriteLine(message As String)
        Try
            Dim logger As New Logger
            logger = frm_main.GetLoggerInstance
            logger.WriteLog("FTP", message, LogType.Information)
        Catch ex As Exception

        End Try
    End Sub
End Class
