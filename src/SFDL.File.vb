Namespace Global.SFDL.File

    ''' <summary>
    ''' A file of a download-link container; the list entries of this program derive from it.
    ''' </summary>
    Public Class FileInfo
    End Class

    ''' <summary>
    ''' The FTP connection that a saved connection holds.
    ''' </summary>
    Public Class ConnectionInfo
    End Class

End Namespace
