''' <summary>Writes all five groups of defaults, then prints every value of the CConfig entry.</summary>
Module Program
    Sub Main()
        default_settings.general()
        default_settings.sqf()
        default_settings.widget()
        default_settings.rpt()
        default_settings.cfg()
        Using key = Registry.CurrentUser.OpenSubKey("Software\editsettings\CConfig")
            For Each name In key.GetValueNames()
                Console.WriteLine($"{name} = {key.GetValue(name)} ({key.GetValueKind(name)})")
            Next
        End Using
    End Sub
End Module
