''' <summary>
''' Runs each group of defaults against the real registry and reads the values back from
''' HKEY_CURRENT_USER\Software\editsettings\CConfig. The tests share that key, so they sit in one
''' class, which xunit runs one test at a time, and each starts with the key deleted.
''' </summary>
Public Class default_settings_tests
    Private Const application_key As String = "Software\editsettings"

    ''' <summary>
    ''' DeleteSubKeyTree with False does not throw when the tree is absent, so every test starts
    ''' with no CConfig values and the ValueCount checks count only the group under test.
    ''' </summary>
    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree(application_key, False)
    End Sub

    ''' <summary>
    ''' Opened writable so the last test can change values; OpenSubKey returns Nothing if the group
    ''' never created the entry.
    ''' </summary>
    Private Shared Function config() As RegistryKey
        Return Registry.CurrentUser.OpenSubKey(application_key & "\CConfig", True)
    End Function

    ''' <summary>
    ''' Checks the kind as well as the value, because an Integer is stored as a DWORD and reads back
    ''' as an Integer, while any other value becomes a String.
    ''' </summary>
    Private Shared Sub AssertValue(key As RegistryKey, name As String, expected As Object, kind As RegistryValueKind)
        Assert.Equal(expected, key.GetValue(name))
        Assert.Equal(kind, key.GetValueKind(name))
    End Sub

    <Fact>
    Public Sub general_writes_the_g_group()
        default_settings.general()
        Using key = config()
            ' With the key emptied first, 82 is exactly the number of values general writes.
            Assert.Equal(82, key.ValueCount)
            AssertValue(key, "g_font_size", 8, RegistryValueKind.DWord)
            AssertValue(key, "g_scroll_speed", "1.05", RegistryValueKind.String)
            AssertValue(key, "g_line_numbers", "True", RegistryValueKind.String)
            ' VB strings do not escape backslashes, so each \ is literal and only the doubled
            ' quote stands for one quote character.
            AssertValue(key, "g_word_separators", "./\\()\""'-:,.;<>~!@#$%^&*|+=[]{}`~?", RegistryValueKind.String)
        End Using
    End Sub

    <Fact>
    Public Sub sqf_writes_the_sqf_group()
        default_settings.sqf()
        Using key = config()
            Assert.Equal(30, key.ValueCount)
            AssertValue(key, "sqf_tab_size", 4, RegistryValueKind.DWord)
            AssertValue(key, "sqf_word_wrap", "True", RegistryValueKind.String)
            AssertValue(key, "sqf_ignored_packages", "[""rpt"", ""cfg"", ""ext"", ""c""]", RegistryValueKind.String)
        End Using
    End Sub

    <Fact>
    Public Sub widget_writes_the_W_group()
        default_settings.widget()
        Using key = config()
            Assert.Equal(13, key.ValueCount)
            AssertValue(key, "W_margin", 1, RegistryValueKind.DWord)
            AssertValue(key, "W_is_widget", "True", RegistryValueKind.String)
            AssertValue(key, "W_gutter", "False", RegistryValueKind.String)
        End Using
    End Sub

    <Fact>
    Public Sub rpt_writes_the_rpt_group()
        default_settings.rpt()
        Using key = config()
            Assert.Equal(36, key.ValueCount)
            AssertValue(key, "rpt_font_face", "Lucida console", RegistryValueKind.String)
            AssertValue(key, "rpt_scroll_speed", "1.2", RegistryValueKind.String)
            AssertValue(key, "rpt_autoReloadChanged", "True", RegistryValueKind.String)
        End Using
    End Sub

    <Fact>
    Public Sub cfg_writes_the_cfg_group()
        default_settings.cfg()
        Using key = config()
            Assert.Equal(32, key.ValueCount)
            ' The value is still an Integer, so it is stored as a DWORD rather than as text.
            AssertValue(key, "cfg_auto_complete_size_limit", 4194304, RegistryValueKind.DWord)
            AssertValue(key, "cfg_overlay_scroll_bars", "disabled", RegistryValueKind.String)
        End Using
    End Sub

    <Fact>
    Public Sub a_group_run_again_restores_its_values_and_leaves_the_other_groups()
        default_settings.general()
        default_settings.sqf()
        Using key = config()
            key.SetValue("g_font_size", 12)
            key.SetValue("sqf_tab_size", 2)
        End Using
        default_settings.general()
        Using key = config()
            ' 82 general values plus 30 sqf values give 112, so rerunning general adds no second
            ' copy of its values and removes none of sqf's.
            Assert.Equal(112, key.ValueCount)
            ' The rerun set the changed 12 back to general's default of 8.
            Assert.Equal(8, key.GetValue("g_font_size"))
            ' The sqf value changed to 2 stays, because general only writes g_ values.
            Assert.Equal(2, key.GetValue("sqf_tab_size"))
        End Using
    End Sub
End Class
