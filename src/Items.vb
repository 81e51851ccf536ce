' Defines two small data holders: one bundles a path and a package name into a single argument
' object, and the other extends the SFDL file info type with a bulk-folder flag.
Imports SFDL

Public Class BGW_DirListDeepArgs
    Private _var_path As String
    Public Property Path() As String
        Get
            Return Me._var_path
        End Get
        Set(ByVal value As String)
            _var_path = value
        End Set
    End Property

    Private _var_package_name As String
    Public Property PackageName() As String
        Get
            Return Me._var_package_name
        End Get
        Set(ByVal value As String)
            _var_package_name = value
        End Set
    End Property
End Class

Public Class OLV_SFDL_Item
    Inherits SFDL.File.FileInfo

    ''' <summary>
    ''' Starts False, so an item reads as a bulk folder only after a caller sets it.
    ''' </summary>
    Private _bulk_folder As Boolean = False
    Public Property IsBulkFolder() As Boolean
        Get
            Return Me._bulk_folder
        End Get
        Set(ByVal value As Boolean)
            _bulk_folder = value
        End Set
    End Property
End Class
