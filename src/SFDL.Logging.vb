Namespace Global.SFDL.Logging

    Public Enum LogType
        Information
    End Enum

    ''' <summary>
    ''' Appends log lines to the program's log file in the working folder. It writes the file
    ''' itself and never through System.Diagnostics.Trace, which CustomFTPLog listens to.
    ''' </summary>
    Public Class Logger
        Public Sub WriteLog(ByVal category As String, ByVal message As String, ByVal type As LogType)
            IO.File.AppendAllText("SFDLNET2Creator.log", String.Format("{0:yyyy-MM-dd HH:mm:ss} [{1}] [{2}] {3}{4}", Now, type, category, message, Environment.NewLine))
        End Sub
    End Class

End Namespace
