Imports Microsoft.Win32

Module modRegistry
    Declare Sub SHChangeNotify Lib "shell32.dll" Alias "SHChangeNotify" (ByVal wEventId As Int32, ByVal uFlags As Int32, ByVal dwItem1 As Int32, ByVal dwItem2 As Int32)

    ' Parameters:
    '
    '
    ' extension - extension of the file you want to associate with your
    ' application. A leading dot is added when it is missing.
    ' className - some name to identify the application filetype (no spaces)
    ' You should make this fairly unique like "MyApp.Document", because it
    ' is stored in the registry.
    ' description - what will be visible to the user; for normal files, this
    ' appears in the type column in Explorer
    ' exeProgram - the application to call on DblClick (and Open);
    ' the full path and filename needs to be supplied here;
    ' the filename (the full path to the current application) can
    ' be gotten with Application.ExecutablePath
    '
    '
    ' Returns:
    ' True, on success; False, when an error occured. Most likely cause is that
    ' you tried to write to HKEY_CLASSES_ROOT, but do not have permission.
    '
    ' Registry modifications:
    '
    '
    ' HKEY_CLASSES_ROOT
    ' .{extension}
    ' (Default) - {className}
    ' {className}
    ' (Default) - {description}
    ' Shell\Open\Command
    ' (Default) - {exeProgram} "%1"
    '
    '
    Public Function CreateFileAssociation(ByVal extension As String, ByVal className As String, ByVal description As String, ByVal exeProgram As String) As Boolean
        ' An empty extension or Nothing throws here, before the Try, so the caller gets an
        ' exception instead of False.
        If extension.Substring(0, 1) <> "." Then extension = "." & extension
        Dim keyExt As RegistryKey = Nothing
        Dim keyType As RegistryKey = Nothing
        Dim keyCommand As RegistryKey = Nothing
        Try
            keyExt = Registry.ClassesRoot.CreateSubKey(extension)
            keyExt.SetValue("", className)
            keyType = Registry.ClassesRoot.CreateSubKey(className)
            keyType.SetValue("", description)
            keyCommand = Registry.ClassesRoot.CreateSubKey(className & "\Shell\Open\Command")
            ' Quoting %1 passes a double-clicked path containing spaces as one argument.
            keyCommand.SetValue("", exeProgram & " ""%1""")
        Catch ex As Exception
            ' Keys written before the failure stay in the registry, and the Finally block still
            ' closes whatever was opened.
            Return False
        Finally
            If Not keyExt Is Nothing Then keyExt.Close()
            If Not keyType Is Nothing Then keyType.Close()
            If Not keyCommand Is Nothing Then keyCommand.Close()
        End Try
        ' &H8000000 is SHCNE_ASSOCCHANGED, which tells Explorer to refresh icons and associations.
        ' It is reached only when every write succeeded.
        SHChangeNotify(&H8000000, 0, 0, 0)
        Return True
    End Function
End Module
