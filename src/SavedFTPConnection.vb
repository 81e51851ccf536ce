' Pairs a connection name and an SFDL.File.ConnectionInfo with server, file and custom strings,
' which start empty rather than Nothing.
Imports SFDL.File

Public Class SavedFTPConnection
    Public Property ConnectionName As String
    Public Property FTPConnectionOption As SFDL.File.ConnectionInfo
    Public Property ServerID As String = String.Empty
    Public Property FileName As String = String.Empty
    Public Property CustomInfo As String = String.Empty
End Class
