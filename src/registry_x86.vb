Namespace registry_x86
    ''' <summary>
    ''' Writes the application's settings into HKEY_CURRENT_USER\Software\editsettings (the
    ''' library's assembly name), read through the 32-bit registry view. Each entry is a subkey
    ''' of that key.
    ''' </summary>
    Public Class registry
        Private Shared ReadOnly application_key As String = "Software\" & GetType(registry).Assembly.GetName().Name

        ''' <summary>Creates the entry if it is not there yet; values already in it stay.</summary>
        Public Shared Sub addApplicationRegistryEntry(entry As String)
            Using base = RegistryKey.OpenBaseKey(RegistryHive.CurrentUser, RegistryView.Registry32),
                  key = base.CreateSubKey(application_key & "\" & entry)
            End Using
        End Sub

        ''' <summary>
        ''' Sets value <paramref name="name"/> of the entry, replacing an earlier one. An Integer is
        ''' stored as a DWORD, anything else as its text.
        ''' </summary>
        Public Shared Sub AddParameter(entry As String, name As String, value As Object)
            Using base = RegistryKey.OpenBaseKey(RegistryHive.CurrentUser, RegistryView.Registry32),
                  key = base.OpenSubKey(application_key & "\" & entry, True)
                key.SetValue(name, value)
            End Using
        End Sub
    End Class
End Namespace
