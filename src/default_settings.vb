''' <summary>
''' Writes the program's default settings into a single store entry named "CConfig" through
''' registry_x86.registry. Each of the five shared subs covers one group of settings and marks its
''' keys with a prefix: g_ for general, sqf_, W_, rpt_ and cfg_. Because every key lives in the same
''' entry, the prefix is the only thing that keeps, for example, g_tab_size and sqf_tab_size apart.
''' Each sub calls addApplicationRegistryEntry before any AddParameter call, so the subs need no
''' fixed order and any of them can run alone. Values are passed as String, Integer, Boolean or
''' Double, and list-like settings are passed as one string of bracketed, quoted items.
''' </summary>
Public Class default_settings
    ''' <summary>
    ''' Writes the general editor defaults. Every key here starts with g_, so none of them can
    ''' collide with a key from the per-type subs below, which share the same "CConfig" entry.
    ''' </summary>
    Public Shared Sub general()

        ' Comes before every AddParameter call so the "CConfig" entry is requested before
        ' parameters are added under it. The other four subs repeat this call for the same reason.
        registry_x86.registry.addApplicationRegistryEntry("CConfig")
        'Color scheme
        registry_x86.registry.AddParameter("CConfig", "g_color_scheme", "Packages/Poseidon/bis default.tmTheme")
        ' The font face is a plain string and the size on the next line is an Integer, so the same
        ' setting family mixes value types; a reader must convert each key to the type written
        ' here.
        registry_x86.registry.AddParameter("CConfig", "g_font_face", "Consolas")
        registry_x86.registry.AddParameter("CConfig", "g_font_size", 8)
        ' Each doubled quote becomes one double-quote character, so the stored text is
        ' ["subpixel_antialias","directwrite","gray_antialias","no_round"]. It is one string, not
        ' an array, and a consumer has to split it itself.
        registry_x86.registry.AddParameter("CConfig", "g_font_options", "[""subpixel_antialias"",""directwrite"",""gray_antialias"",""no_round""]")
        ' VB does not treat backslash as an escape, so "\\" stores two backslash characters. Only
        ' the doubled quote collapses, to one double-quote character; it follows ")\" and
        ' comes before "'".
        registry_x86.registry.AddParameter("CConfig", "g_word_separators", "./\\()\""'-:,.;<>~!@#$%^&*|+=[]{}`~?")
        ' Boolean settings such as this one are passed as True/False rather than as text, unlike
        ' the list settings, which are strings.
        registry_x86.registry.AddParameter("CConfig", "g_line_numbers", True)
        registry_x86.registry.AddParameter("CConfig", "g_gutter", True)
        ' The general margin is 0. The widget sub below sets its own W_margin to 1, so the two
        ' values differ on purpose by prefix.
        registry_x86.registry.AddParameter("CConfig", "g_margin", 0)
        registry_x86.registry.AddParameter("CConfig", "g_fold_buttons", True)
        registry_x86.registry.AddParameter("CConfig", "g_fade_fold_buttons", False)
        ' An empty list is stored as the two-character string "[]", not as an empty string, which
        ' keeps the same bracketed shape as the non-empty lists.
        registry_x86.registry.AddParameter("CConfig", "g_rulers", "[]")
        registry_x86.registry.AddParameter("CConfig", "g_spell_check", False)

        ' The tab size is 4 here and in the sqf, rpt and cfg subs. Each copy is a separate key, so
        ' changing one does not change the others.
        registry_x86.registry.AddParameter("CConfig", "g_tab_size", 4)
        registry_x86.registry.AddParameter("CConfig", "g_translate_tabs_to_spaces", False)
        registry_x86.registry.AddParameter("CConfig", "g_use_tab_stops", True)
        registry_x86.registry.AddParameter("CConfig", "g_detect_indentation", True)
        registry_x86.registry.AddParameter("CConfig", "g_auto_indent", True)
        registry_x86.registry.AddParameter("CConfig", "g_smart_indent", True)
        registry_x86.registry.AddParameter("CConfig", "g_indent_to_bracket", True)
        registry_x86.registry.AddParameter("CConfig", "g_trim_automatic_white_space", True)
        ' Word wrap is the string "auto" under g_, while sqf_word_wrap, rpt_word_wrap and
        ' cfg_word_wrap are Booleans. The type of this setting therefore depends on which prefix
        ' is read.
        registry_x86.registry.AddParameter("CConfig", "g_word_wrap", "auto")
        registry_x86.registry.AddParameter("CConfig", "g_wrap_width", 0)
        registry_x86.registry.AddParameter("CConfig", "g_indent_subsequent_lines", True)
        registry_x86.registry.AddParameter("CConfig", "g_draw_centered", False)
        registry_x86.registry.AddParameter("CConfig", "g_auto_match_enabled", True)
        ' A package-relative path passed as a plain string. Forward slashes are kept as written,
        ' since this sub does no path handling.
        registry_x86.registry.AddParameter("CConfig", "g_dictionary", "Packages/Language - English/en_US.dic")
        registry_x86.registry.AddParameter("CConfig", "g_draw_minimap_border", True)
        registry_x86.registry.AddParameter("CConfig", "g_highlight_line", True)
        ' The caret style is "blink" here, but rpt_ and cfg_ set "solid". The same setting name
        ' carries a different default per prefix.
        registry_x86.registry.AddParameter("CConfig", "g_caret_style", "blink")
        registry_x86.registry.AddParameter("CConfig", "g_match_brackets", True)
        registry_x86.registry.AddParameter("CConfig", "g_match_brackets_content", True)
        registry_x86.registry.AddParameter("CConfig", "g_match_brackets_square", True)
        registry_x86.registry.AddParameter("CConfig", "g_match_brackets_braces", True)
        registry_x86.registry.AddParameter("CConfig", "g_match_brackets_angle", True)
        registry_x86.registry.AddParameter("CConfig", "g_match_tags", True)
        registry_x86.registry.AddParameter("CConfig", "g_match_selection", True)
        registry_x86.registry.AddParameter("CConfig", "g_line_padding_top", 0)
        registry_x86.registry.AddParameter("CConfig", "g_line_padding_bottom", 0)
        registry_x86.registry.AddParameter("CConfig", "g_scroll_past_end", True)
        registry_x86.registry.AddParameter("CConfig", "g_move_to_limit_on_up_down", False)
        registry_x86.registry.AddParameter("CConfig", "g_draw_white_space", "selection")
        registry_x86.registry.AddParameter("CConfig", "g_draw_indent_guides", True)
        ' The doubled quotes collapse, so the stored text is ["draw_active"], a one-item bracketed
        ' list in the same form as g_font_options.
        registry_x86.registry.AddParameter("CConfig", "g_indent_guide_options", "[""draw_active""]")
        registry_x86.registry.AddParameter("CConfig", "g_trim_trailing_white_space_on_save", False)
        registry_x86.registry.AddParameter("CConfig", "g_ensure_newline_at_eof_on_save", False)
        registry_x86.registry.AddParameter("CConfig", "g_save_on_focus_lost", False)
        ' The fallback and default encodings on this line and the next are both "UTF-8". The sqf,
        ' rpt and cfg subs set only a default_encoding of their own.
        registry_x86.registry.AddParameter("CConfig", "g_fallback_encoding", "UTF-8")
        registry_x86.registry.AddParameter("CConfig", "g_default_encoding", "UTF-8")
        registry_x86.registry.AddParameter("CConfig", "g_enable_hexadecimal_encoding", False)
        registry_x86.registry.AddParameter("CConfig", "g_default_line_ending", "system")
        registry_x86.registry.AddParameter("CConfig", "g_tab_completion", False)
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete", True)
        ' 4194304 equals 4 × 1024 × 1024. The sqf, rpt and cfg subs write this same number under
        ' their own prefixes.
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete_size_limit", 4194304)
        ' The delay is 40 here, while the per-type subs use 50. The units are not stated in this
        ' code.
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete_delay", 40)
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete_selector", "source - comment")
        ' After quote collapsing, the stored text is [ {"selector","text.html", "characters","<"}
        ' ]: a bracketed string holding one braced group of four quoted items.
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete_triggers", "[ {""selector"",""text.html"", ""characters"",""<""} ]")
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete_commit_on_tab", True)
        registry_x86.registry.AddParameter("CConfig", "g_auto_complete_with_fields", True)
        registry_x86.registry.AddParameter("CConfig", "g_shift_tab_unindent", True)
        registry_x86.registry.AddParameter("CConfig", "g_copy_with_empty_selection", True)
        registry_x86.registry.AddParameter("CConfig", "g_find_selected_text", True)
        registry_x86.registry.AddParameter("CConfig", "g_drag_text", True)


        ' Names a theme file by file name only, unlike the color scheme and dictionary settings
        ' above, which carry a Packages/ path.
        registry_x86.registry.AddParameter("CConfig", "g_theme", "Default.sublime-theme")
        ' Passed as a Double (1.05), not as an Integer or a string. The sqf sub uses 1.1, and the
        ' rpt and cfg subs use 1.2.
        registry_x86.registry.AddParameter("CConfig", "g_scroll_speed", 1.05)

        registry_x86.registry.AddParameter("CConfig", "g_tree_animation_enabled", True)
        registry_x86.registry.AddParameter("CConfig", "g_highlight_modified_tabs", True)
        registry_x86.registry.AddParameter("CConfig", "g_show_tab_close_buttons", True)
        registry_x86.registry.AddParameter("CConfig", "g_bold_folder_labels", True)
        registry_x86.registry.AddParameter("CConfig", "g_use_simple_full_screen", True)
        ' "auto" and, on the next line, "enabled" are string choices rather than Booleans.
        ' rpt_overlay_scroll_bars uses "disabled" from the same set of strings.
        registry_x86.registry.AddParameter("CConfig", "g_gpu_window_buffer", "auto")
        registry_x86.registry.AddParameter("CConfig", "g_overlay_scroll_bars", "enabled")
        registry_x86.registry.AddParameter("CConfig", "g_hot_exit", True)
        registry_x86.registry.AddParameter("CConfig", "g_remember_open_files", True)
        registry_x86.registry.AddParameter("CConfig", "g_open_files_in_new_window", True)
        registry_x86.registry.AddParameter("CConfig", "g_create_window_at_startup", True)
        registry_x86.registry.AddParameter("CConfig", "g_close_windows_when_empty", False)
        registry_x86.registry.AddParameter("CConfig", "g_show_full_path", True)
        registry_x86.registry.AddParameter("CConfig", "g_show_panel_on_build", False)
        registry_x86.registry.AddParameter("CConfig", "g_preview_on_click", True)
        ' The folder patterns collapse to [".svn", ".git", ".hg", "CVS", ".old"]. The space after
        ' each comma is kept in the stored text.
        registry_x86.registry.AddParameter("CConfig", "g_folder_exclude_patterns", "["".svn"", "".git"", "".hg"", ""CVS"", "".old""]")
        ' The file patterns use the same bracketed form. The space after most commas is kept, but
        ' "*.suo" and "*.idb" have no space between them, so the stored separators are not
        ' uniform.
        registry_x86.registry.AddParameter("CConfig", "g_file_exclude_patterns", "[""*.pyc"", ""*.pyo"", ""*.ncb"", ""*.sdf"", ""*.suo"",""*.idb"", "".DS_Store""]")
        ' Nineteen wildcard patterns are packed into one string. Adding a pattern means keeping
        ' the doubled quotes and the comma between items, or the stored list shape changes.
        registry_x86.registry.AddParameter("CConfig", "g_binary_file_patterns", "[""*.jpg"", ""*.jpeg"", ""*.png"", ""*.gif"", ""*.ttf"", ""*.tga"", ""*.dds"", ""*.ico"", ""*.eot"", ""*.pdf"", ""*.swf"", ""*.jar"", ""*.zip"", ""*.paa"", ""*.pac"", ""*.bin"", ""*.pbo"", ""*.ebo"", ""*.exe""]")

    End Sub
    ''' <summary>
    ''' Writes the sqf_ defaults. It overrides only a subset of the g_ settings under its own
    ''' prefix, and some keys, such as sqf_debug, have no g_ counterpart.
    ''' </summary>
    Public Shared Sub sqf()
        ' Repeats the entry creation so this sub does not depend on general having run first.
        registry_x86.registry.addApplicationRegistryEntry("CConfig")
        ' Stores eight extensions as one bracketed string. Both "FSM" and "BIFSM" are written in
        ' upper case, exactly as they will be stored.
        registry_x86.registry.AddParameter("CConfig", "sqf_extensions", "[""sqs"", ""sqf"", ""tm4"", ""cwr2"", ""cwr"", ""FSM"", ""BIFSM"", ""bio2s""]")
        registry_x86.registry.AddParameter("CConfig", "sqf_translate_tabs_to_spaces", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_tab_size", 4)
        registry_x86.registry.AddParameter("CConfig", "sqf_auto_indent", True)
        ' Smart indent is False for sqf_ but True under g_ and rpt_. This is one of the settings
        ' where the per-type value differs from the general one.
        registry_x86.registry.AddParameter("CConfig", "sqf_smart_indent", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_trim_automatic_white_space", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_indent_to_bracket", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_debug", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_highlight_line", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_spell_check", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_line_numbers", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_margin", 0)
        registry_x86.registry.AddParameter("CConfig", "sqf_gutter", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_draw_centered", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_scroll_past_end", True)

        ' A Boolean True, whereas g_word_wrap holds the string "auto".
        registry_x86.registry.AddParameter("CConfig", "sqf_word_wrap", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_auto_complete_size_limit", 4194304)
        registry_x86.registry.AddParameter("CConfig", "sqf_auto_complete_delay", 50)
        registry_x86.registry.AddParameter("CConfig", "sqf_auto_complete_with_fields", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_auto_save", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_draw_minimap_border", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_trim_trailing_white_space_on_save", True)

        ' The four names stored here include "rpt" and "cfg", which are also the key prefixes of
        ' two subs in this class.
        registry_x86.registry.AddParameter("CConfig", "sqf_ignored_packages", "[""rpt"", ""cfg"", ""ext"", ""c""]")
        registry_x86.registry.AddParameter("CConfig", "sqf_highlight_modified_tabs", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_scroll_speed", 1.1)
        registry_x86.registry.AddParameter("CConfig", "sqf_save_on_focus_lost", False)
        registry_x86.registry.AddParameter("CConfig", "sqf_default_encoding", "UTF-8")
        registry_x86.registry.AddParameter("CConfig", "sqf_remember_open_files", True)
        registry_x86.registry.AddParameter("CConfig", "sqf_show_encoding_on_status_bar", True)
        ' Holds only "*.pbo", a pattern that also appears in the g_binary_file_patterns list
        ' above.
        registry_x86.registry.AddParameter("CConfig", "sqf_file_exclude_patterns", "[""*.pbo""]")

    End Sub
    ''' <summary>
    ''' Writes the W_ settings. Unlike the other prefixes, this one is uppercase, so lookups must
    ''' use "W_" exactly. Most features are switched off here, and W_is_widget is set to True.
    ''' </summary>
    Public Shared Sub widget()

        ' Same entry creation as in the other subs, so this sub can also run alone.
        registry_x86.registry.addApplicationRegistryEntry("CConfig")
        registry_x86.registry.AddParameter("CConfig", "W_rulers", "[]")
        registry_x86.registry.AddParameter("CConfig", "W_translate_tabs_to_spaces", False)
        registry_x86.registry.AddParameter("CConfig", "W_gutter", False)
        ' The margin is 1 here against 0 under g_ and sqf_.
        registry_x86.registry.AddParameter("CConfig", "W_margin", 1)
        ' Fixes a plain-text syntax path for this prefix. No other sub sets a syntax key.
        registry_x86.registry.AddParameter("CConfig", "W_syntax", "Packages/Text/Plain text.tmLanguage")
        registry_x86.registry.AddParameter("CConfig", "W_is_widget", True)
        registry_x86.registry.AddParameter("CConfig", "W_word_wrap", False)
        registry_x86.registry.AddParameter("CConfig", "W_auto_match_enabled", False)
        registry_x86.registry.AddParameter("CConfig", "W_scroll_past_end", False)
        registry_x86.registry.AddParameter("CConfig", "W_draw_indent_guides", False)
        registry_x86.registry.AddParameter("CConfig", "W_draw_centered", False)
        registry_x86.registry.AddParameter("CConfig", "W_auto_complete", False)
        registry_x86.registry.AddParameter("CConfig", "W_match_selection", False)


    End Sub
    ''' <summary>
    ''' Writes the rpt_ defaults. This is the only sub that sets its own font face, and it ends with
    ''' three camelCase keys.
    ''' </summary>
    Public Shared Sub rpt()

        ' Entry creation comes before this sub's parameters, as in each other sub.
        registry_x86.registry.addApplicationRegistryEntry("CConfig")
        ' The list holds both "rpt" and "RPT" as separate items, so the stored list itself does
        ' not fold case.
        registry_x86.registry.AddParameter("CConfig", "rpt_extensions", "[""rpt"", ""log"", ""RPT""]")
        registry_x86.registry.AddParameter("CConfig", "rpt_translate_tabs_to_spaces", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_tab_size", 4)
        registry_x86.registry.AddParameter("CConfig", "rpt_auto_indent", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_smart_indent", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_trim_automatic_white_space", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_indent_to_bracket", True)
        ' The font face is "Lucida console" for rpt_ only. cfg_ sets a font size but no face, and
        ' sqf_ sets neither.
        registry_x86.registry.AddParameter("CConfig", "rpt_font_face", "Lucida console")
        registry_x86.registry.AddParameter("CConfig", "rpt_font_size", 8)
        registry_x86.registry.AddParameter("CConfig", "rpt_debug", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_spell_check", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_line_numbers", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_gutter", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_draw_centered", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_scroll_past_end", True)

        registry_x86.registry.AddParameter("CConfig", "rpt_word_wrap", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_auto_complete_size_limit", 4194304)
        registry_x86.registry.AddParameter("CConfig", "rpt_auto_complete_delay", 50)
        ' False here and in cfg_, but True in sqf_, so auto-complete fields follow the per-type
        ' key.
        registry_x86.registry.AddParameter("CConfig", "rpt_auto_complete_with_fields", False)

        registry_x86.registry.AddParameter("CConfig", "rpt_auto_save", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_trim_trailing_white_space_on_save", False)

        ' Stores the empty list "[]" rather than omitting the key, so the key always exists after
        ' this sub runs.
        registry_x86.registry.AddParameter("CConfig", "rpt_ignored_packages", "[]")
        registry_x86.registry.AddParameter("CConfig", "rpt_bold_folder_labels", True)

        registry_x86.registry.AddParameter("CConfig", "rpt_highlight_modified_tabs", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_draw_minimap_border", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_highlight_line", True)
        ' "solid" replaces the g_ value "blink" for this prefix.
        registry_x86.registry.AddParameter("CConfig", "rpt_caret_style", "solid")
        registry_x86.registry.AddParameter("CConfig", "rpt_move_to_limit_on_up_down", True)

        registry_x86.registry.AddParameter("CConfig", "rpt_save_on_focus_lost", False)

        registry_x86.registry.AddParameter("CConfig", "rpt_default_encoding", "UTF-8")
        registry_x86.registry.AddParameter("CConfig", "rpt_enable_hexadecimal_encoding", False)
        registry_x86.registry.AddParameter("CConfig", "rpt_scroll_speed", 1.2)
        ' The string "disabled" is set against "enabled" under g_.
        registry_x86.registry.AddParameter("CConfig", "rpt_overlay_scroll_bars", "disabled")
        ' This key and the next two are camelCase (autoReloadChanged, copyOnMouseSelect,
        ' detectIndentation) instead of the snake_case used everywhere else. For example,
        ' rpt_detectIndentation does not match the spelling of g_detect_indentation, so readers
        ' must use these exact names.
        registry_x86.registry.AddParameter("CConfig", "rpt_autoReloadChanged", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_copyOnMouseSelect", True)
        registry_x86.registry.AddParameter("CConfig", "rpt_detectIndentation", True)


    End Sub
    ''' <summary>
    ''' Writes the cfg_ defaults. Most values match the rpt_ sub, but cfg_ has no font face or
    ''' camelCase keys.
    ''' </summary>
    Public Shared Sub cfg()


        ' Requests the shared "CConfig" entry before the cfg_ parameters.
        registry_x86.registry.addApplicationRegistryEntry("CConfig")
        ' After quote collapsing, the stored text is ["cfg", "sqm", "biedi"]. It uses the same
        ' bracketed form as the other extension lists.
        registry_x86.registry.AddParameter("CConfig", "cfg_extensions", "[""cfg"", ""sqm"", ""biedi""]")
        registry_x86.registry.AddParameter("CConfig", "cfg_translate_tabs_to_spaces", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_tab_size", 4)
        registry_x86.registry.AddParameter("CConfig", "cfg_auto_indent", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_smart_indent", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_trim_automatic_white_space", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_indent_to_bracket", True)

        ' Only the size is set for cfg_, as Integer 8, matching g_font_size.
        registry_x86.registry.AddParameter("CConfig", "cfg_font_size", 8)
        registry_x86.registry.AddParameter("CConfig", "cfg_debug", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_spell_check", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_line_numbers", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_gutter", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_draw_centered", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_scroll_past_end", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_word_wrap", True)

        registry_x86.registry.AddParameter("CConfig", "cfg_auto_complete_size_limit", 4194304)
        registry_x86.registry.AddParameter("CConfig", "cfg_auto_complete_delay", 50)
        registry_x86.registry.AddParameter("CConfig", "cfg_auto_complete_with_fields", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_auto_save", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_trim_trailing_white_space_on_save", False)

        registry_x86.registry.AddParameter("CConfig", "cfg_ignored_packages", "[]")
        registry_x86.registry.AddParameter("CConfig", "cfg_bold_folder_labels", True)

        registry_x86.registry.AddParameter("CConfig", "cfg_highlight_modified_tabs", False)
        registry_x86.registry.AddParameter("CConfig", "cfg_draw_minimap_border", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_highlight_line", True)
        registry_x86.registry.AddParameter("CConfig", "cfg_caret_style", "solid")
        registry_x86.registry.AddParameter("CConfig", "cfg_move_to_limit_on_up_down", True)

        registry_x86.registry.AddParameter("CConfig", "cfg_save_on_focus_lost", False)

        registry_x86.registry.AddParameter("CConfig", "cfg_default_encoding", "UTF-8")
        registry_x86.registry.AddParameter("CConfig", "cfg_enable_hexadecimal_encoding", False)
        ' Passed as the Double 1.2, the same scroll speed as rpt_.
        registry_x86.registry.AddParameter("CConfig", "cfg_scroll_speed", 1.2)
        registry_x86.registry.AddParameter("CConfig", "cfg_overlay_scroll_bars", "disabled")

    End Sub
End Class
