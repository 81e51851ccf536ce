''' <summary>
''' Holds default values and option flags as plain get/set properties, with no validation or
''' persistence of its own. Strings start empty, flags start False, the thread count starts at 0,
''' and the excluded-file list starts as a new empty list, so a fresh instance holds no Nothing
''' values.
''' </summary>
Public Class Settings
       Private _var_default_upper As String = String.Empty
       Private _var_default_description As String = String.Empty
       ''' <summary>
       ''' Starts at 0, and the setter stores any Integer unchanged, including negatives.
       ''' </summary>
       Private _var_default_max_threads As Integer = 0
       Private _var_default_encryption_enabled As Boolean = False
       ''' <summary>
       ''' Kept independent of the enabled flag: setting one never changes the other, so a password
       ''' may be stored while encryption is off.
       ''' </summary>
       Private _var_default_encryption_password As String = String.Empty
       Private _var_default_sfdl_file_save_location As String = String.Empty
       ''' <summary>
       ''' These three flags start False, so each option stays off until a caller turns it on.
       ''' </summary>
       Private _var_generate_filename_with_description As Boolean = False
       Private _var_use_folder_name_as_packagename As Boolean = False
       Private _var_clear_sfdl_file_queue As Boolean = False
       ''' <summary>
       ''' Created with the instance, so the getter returns an empty list rather than Nothing until
       ''' the setter replaces it.
       ''' </summary>
       Private _list_excluded_files As New System.Collections.Generic.List(Of String)

       Public Property DefaultUpper() As String
           Get
               Return Me._var_default_upper
           End Get
           Set(ByVal value As String)
               _var_default_upper = value
           End Set
       End Property

       Public Property DefaultDescription() As String
           Get
               Return Me._var_default_description
           End Get
           Set(ByVal value As String)
               _var_default_description = value
           End Set
       End Property

       Public Property DefaultMaxThreads() As Integer
           Get
               Return Me._var_default_max_threads
           End Get
           Set(ByVal value As Integer)
               _var_default_max_threads = value
           End Set
       End Property

       Public Property DefaultEncryptionEnabled() As Boolean
           Get
               Return Me._var_default_encryption_enabled
           End Get
           Set(ByVal value As Boolean)
               _var_default_encryption_enabled = value
           End Set
       End Property

       Public Property DefaultEncryptionPassword() As String
           Get
               Return Me._var_default_encryption_password
           End Get
           Set(ByVal value As String)
               _var_default_encryption_password = value
           End Set
       End Property

       ''' <summary>
       ''' Stored exactly as given; nothing here checks that the location exists.
       ''' </summary>
       Public Property DefaultSFDLFileSaveLocation() As String
           Get
               Return Me._var_default_sfdl_file_save_location
           End Get
           Set(ByVal value As String)
               _var_default_sfdl_file_save_location = value
           End Set
       End Property

       Public Property GenerateFileNameWithDescription() As Boolean
           Get
               Return Me._var_generate_filename_with_description
           End Get
           Set(ByVal value As Boolean)
               _var_generate_filename_with_description = value
           End Set
       End Property

       Public Property UseFolderNameAsPackagename() As Boolean
           Get
               Return Me._var_use_folder_name_as_packagename
           End Get
           Set(ByVal value As Boolean)
               _var_use_folder_name_as_packagename = value
           End Set
       End Property

       Public Property ClearSFDLFileQueueAfterCreation() As Boolean
           Get
               Return Me._var_clear_sfdl_file_queue
           End Get
           Set(ByVal value As Boolean)
               _var_clear_sfdl_file_queue = value
           End Set
       End Property

       ''' <summary>
       ''' The getter hands out the stored list itself, so callers that add or remove entries change
       ''' these settings directly; the setter stores whatever list it receives, Nothing included.
       ''' </summary>
       Public Property ExcludedFileList() As List(Of String)
           Get
               Return Me._list_excluded_files
           End Get
           Set(ByVal value As List(Of String))
               _list_excluded_files = value
           End Set
       End Property

End Class
