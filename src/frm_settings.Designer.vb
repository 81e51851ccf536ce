<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_settings
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_settings))
        Me.cmd_save = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk_generate_file_name = New System.Windows.Forms.CheckBox()
        Me.cmd_browse_default_file_path = New System.Windows.Forms.Button()
        Me.txt_default_file_path = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk_default_encrypt = New System.Windows.Forms.CheckBox()
        Me.txt_default_password = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.num_default_max_threads = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_default_desc = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_default_upper = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FBD_Default_File_Location = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chk_clearqueue_after_create = New System.Windows.Forms.CheckBox()
        Me.chk_usefoldername_as_packagename = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.list_excluded_files = New System.Windows.Forms.ListBox()
        Me.cmd_remove_exclude_file = New System.Windows.Forms.Button()
        Me.cmd_add_exclude_file = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.num_default_max_threads, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_save
        '
        Me.cmd_save.Image = CType(resources.GetObject("cmd_save.Image"), System.Drawing.Image)
        Me.cmd_save.Location = New System.Drawing.Point(699, 223)
        Me.cmd_save.Name = "cmd_save"
        Me.cmd_save.Size = New System.Drawing.Size(84, 28)
        Me.cmd_save.TabIndex = 3
        Me.cmd_save.Text = "Speichern"
        Me.cmd_save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmd_save.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk_generate_file_name)
        Me.GroupBox1.Controls.Add(Me.cmd_browse_default_file_path)
        Me.GroupBox1.Controls.Add(Me.txt_default_file_path)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.chk_default_encrypt)
        Me.GroupBox1.Controls.Add(Me.txt_default_password)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.num_default_max_threads)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_default_desc)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_default_upper)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 205)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Default Werte"
        '
        'chk_generate_file_name
        '
        Me.chk_generate_file_name.AutoSize = True
        Me.chk_generate_file_name.Location = New System.Drawing.Point(147, 71)
        Me.chk_generate_file_name.Name = "chk_generate_file_name"
        Me.chk_generate_file_name.Size = New System.Drawing.Size(218, 17)
        Me.chk_generate_file_name.TabIndex = 22
        Me.chk_generate_file_name.Text = "Dateiname aus Beschreibung generieren"
        Me.chk_generate_file_name.UseVisualStyleBackColor = True
        '
        'cmd_browse_default_file_path
        '
        Me.cmd_browse_default_file_path.Location = New System.Drawing.Point(334, 96)
        Me.cmd_browse_default_file_path.Name = "cmd_browse_default_file_path"
        Me.cmd_browse_default_file_path.Size = New System.Drawing.Size(95, 23)
        Me.cmd_browse_default_file_path.TabIndex = 21
        Me.cmd_browse_default_file_path.Text = "Durchsuchen"
        Me.cmd_browse_default_file_path.UseVisualStyleBackColor = True
        '
        'txt_default_file_path
        '
        Me.txt_default_file_path.Location = New System.Drawing.Point(147, 98)
        Me.txt_default_file_path.Name = "txt_default_file_path"
        Me.txt_default_file_path.Size = New System.Drawing.Size(181, 20)
        Me.txt_default_file_path.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Standard Speicherpfad:"
        '
        'chk_default_encrypt
        '
        Me.chk_default_encrypt.AutoSize = True
        Me.chk_default_encrypt.Location = New System.Drawing.Point(147, 150)
        Me.chk_default_encrypt.Name = "chk_default_encrypt"
        Me.chk_default_encrypt.Size = New System.Drawing.Size(164, 17)
        Me.chk_default_encrypt.TabIndex = 18
        Me.chk_default_encrypt.Text = "Verschlüsselungen aktivieren"
        Me.chk_default_encrypt.UseVisualStyleBackColor = True
        '
        'txt_default_password
        '
        Me.txt_default_password.Location = New System.Drawing.Point(147, 124)
        Me.txt_default_password.Name = "txt_default_password"
        Me.txt_default_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_default_password.Size = New System.Drawing.Size(181, 20)
        Me.txt_default_password.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Standard Passwort:"
        '
        'num_default_max_threads
        '
        Me.num_default_max_threads.Location = New System.Drawing.Point(144, 173)
        Me.num_default_max_threads.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_default_max_threads.Name = "num_default_max_threads"
        Me.num_default_max_threads.Size = New System.Drawing.Size(54, 20)
        Me.num_default_max_threads.TabIndex = 12
        Me.num_default_max_threads.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Standard Anzahl Threads:"
        '
        'txt_default_desc
        '
        Me.txt_default_desc.Location = New System.Drawing.Point(145, 45)
        Me.txt_default_desc.Name = "txt_default_desc"
        Me.txt_default_desc.Size = New System.Drawing.Size(181, 20)
        Me.txt_default_desc.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Standard Beschreibung:"
        '
        'txt_default_upper
        '
        Me.txt_default_upper.Location = New System.Drawing.Point(145, 19)
        Me.txt_default_upper.Name = "txt_default_upper"
        Me.txt_default_upper.Size = New System.Drawing.Size(181, 20)
        Me.txt_default_upper.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Standard Upper:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chk_clearqueue_after_create)
        Me.GroupBox2.Controls.Add(Me.chk_usefoldername_as_packagename)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 223)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 75)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sonstige Einstellungen"
        '
        'chk_clearqueue_after_create
        '
        Me.chk_clearqueue_after_create.AutoSize = True
        Me.chk_clearqueue_after_create.Location = New System.Drawing.Point(6, 42)
        Me.chk_clearqueue_after_create.Name = "chk_clearqueue_after_create"
        Me.chk_clearqueue_after_create.Size = New System.Drawing.Size(217, 17)
        Me.chk_clearqueue_after_create.TabIndex = 1
        Me.chk_clearqueue_after_create.Text = "SFDL Datei Queue nach erstellen leeren"
        Me.chk_clearqueue_after_create.UseVisualStyleBackColor = True
        '
        'chk_usefoldername_as_packagename
        '
        Me.chk_usefoldername_as_packagename.AutoSize = True
        Me.chk_usefoldername_as_packagename.Location = New System.Drawing.Point(6, 19)
        Me.chk_usefoldername_as_packagename.Name = "chk_usefoldername_as_packagename"
        Me.chk_usefoldername_as_packagename.Size = New System.Drawing.Size(213, 17)
        Me.chk_usefoldername_as_packagename.TabIndex = 0
        Me.chk_usefoldername_as_packagename.Text = "Ordnername als Paketname verwenden"
        Me.chk_usefoldername_as_packagename.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmd_add_exclude_file)
        Me.GroupBox3.Controls.Add(Me.cmd_remove_exclude_file)
        Me.GroupBox3.Controls.Add(Me.list_excluded_files)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(458, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(325, 205)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ausgeschlossene Dateien"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(297, 39)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Die hier eingetragenen Dateien werden beim hinzufügen zum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SFDL Container automatisch ausgelassen. Erlaubt sin" &
    "d ganze" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dateinamen, Dateinamen mit Wildcard und Dateiendungen."
        '
        'list_excluded_files
        '
        Me.list_excluded_files.FormattingEnabled = True
        Me.list_excluded_files.Location = New System.Drawing.Point(9, 72)
        Me.list_excluded_files.Name = "list_excluded_files"
        Me.list_excluded_files.Size = New System.Drawing.Size(277, 121)
        Me.list_excluded_files.TabIndex = 1
        '
        'cmd_remove_exclude_file
        '
        Me.cmd_remove_exclude_file.Image = CType(resources.GetObject("cmd_remove_exclude_file.Image"), System.Drawing.Image)
        Me.cmd_remove_exclude_file.Location = New System.Drawing.Point(292, 101)
        Me.cmd_remove_exclude_file.Name = "cmd_remove_exclude_file"
        Me.cmd_remove_exclude_file.Size = New System.Drawing.Size(27, 23)
        Me.cmd_remove_exclude_file.TabIndex = 2
        Me.cmd_remove_exclude_file.UseVisualStyleBackColor = True
        '
        'cmd_add_exclude_file
        '
        Me.cmd_add_exclude_file.Image = CType(resources.GetObject("cmd_add_exclude_file.Image"), System.Drawing.Image)
        Me.cmd_add_exclude_file.Location = New System.Drawing.Point(292, 72)
        Me.cmd_add_exclude_file.Name = "cmd_add_exclude_file"
        Me.cmd_add_exclude_file.Size = New System.Drawing.Size(27, 23)
        Me.cmd_add_exclude_file.TabIndex = 3
        Me.cmd_add_exclude_file.UseVisualStyleBackColor = True
        '
        'frm_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 305)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_save)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_settings"
        Me.Text = "Einstellungen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.num_default_max_threads, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_save As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_default_encrypt As System.Windows.Forms.CheckBox
    Friend WithEvents txt_default_password As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents num_default_max_threads As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_default_desc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_default_upper As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd_browse_default_file_path As System.Windows.Forms.Button
    Friend WithEvents txt_default_file_path As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FBD_Default_File_Location As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents chk_generate_file_name As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_clearqueue_after_create As System.Windows.Forms.CheckBox
    Friend WithEvents chk_usefoldername_as_packagename As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_add_exclude_file As System.Windows.Forms.Button
    Friend WithEvents cmd_remove_exclude_file As System.Windows.Forms.Button
    Friend WithEvents list_excluded_files As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
