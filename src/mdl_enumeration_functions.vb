' Fills the main form's spread, interpretation, deck and skin pickers from the files or folders on
' disk, and the saved-readings list from its folder. Each picker routine sets its public
' in-progress flag while it clears and refills, selects the first entry, clears the flag, and then
' restores the last choice from program.tsg. If no choice is stored yet, it saves the current one
' instead. Settings are read and written through IniFile by the two helpers at the end.
Imports System.IO


Module mdl_enumeration_functions

    ''' <summary>
    ''' Each flag is True only while its picker is being rebuilt; it is cleared before the saved
    ''' choice is restored.
    ''' </summary>
    Public deck_enum_in_progress As Boolean
    Public interpretation_enum_in_progress As Boolean
    Public spread_enum_in_progress As Boolean
    Public skin_enum_in_progress As Boolean
    Sub enumerate_spreads()
        spread_enum_in_progress = True
        frm_Main.combo_select_spread.Items.Clear()
        Dim dir = New DirectoryInfo(spreads_path & "/")
        Dim all_files = dir.GetFiles

        For Each file In all_files
            ' Drops the last four characters of every file name, whatever the extension, so
            ' "Celtic.tsp" lists as "Celtic".
            frm_Main.combo_select_spread.Items.Add(file.Name.Substring(0, Len(file.Name) - 4))
        Next

        ' This throws when the folder is empty, because index 0 does not exist in an empty list.
        frm_Main.combo_select_spread.SelectedIndex = 0
        spread_enum_in_progress = False

        Dim check_str As String = get_user_setting("settings", "spread", "none")
        ' A missing entry comes back as "none" from get_user_setting, and the first listed item
        ' then becomes the stored choice.
        If check_str = "none" Or IsDBNull(check_str) Or Len(check_str) = 0 Then
            save_user_setting("settings", "spread", frm_Main.combo_select_spread.Text)
        Else
            ' The choice is made by matching the text, so the saved name must equal a listed name
            ' without its extension.
            frm_Main.combo_select_spread.Text = check_str
        End If

    End Sub
    Sub enumerate_interpretations()
        interpretation_enum_in_progress = True
        frm_Main.combo_select_interpretation.Items.Clear()
        Dim dir = New DirectoryInfo(interpretations_path & "/")
        ' Only .tsi files are listed, so stripping four characters removes exactly ".tsi".
        Dim all_files = dir.GetFiles("*.tsi")

        For Each file In all_files
            frm_Main.combo_select_interpretation.Items.Add(file.Name.Substring(0, Len(file.Name) - 4))
        Next

        frm_Main.combo_select_interpretation.SelectedIndex = 0
        interpretation_enum_in_progress = False

        Dim check_str As String = get_user_setting("settings", "interpretations", "none")
        If check_str = "none" Or IsDBNull(check_str) Or Len(check_str) = 0 Then
            save_user_setting("settings", "interpretations", frm_Main.combo_select_interpretation.Text)
        Else
            frm_Main.combo_select_interpretation.Text = check_str
        End If


    End Sub

    Sub enumerate_decks()
        deck_enum_in_progress = True
        frm_Main.combo_select_deck.Items.Clear()

        Dim dir = New DirectoryInfo(deck_root_path)
        ' Each subfolder of deck_root_path is a deck, listed by folder name.
        Dim all_dirs = dir.GetDirectories("*.*")

        For Each d In all_dirs
            frm_Main.combo_select_deck.Items.Add(d.Name)

        Next

        frm_Main.combo_select_deck.SelectedIndex = 0
        deck_enum_in_progress = False

        Dim check_str As String = get_user_setting("settings", "deck", "none")
        If check_str = "none" Or IsDBNull(check_str) Or Len(check_str) = 0 Then
            save_user_setting("settings", "deck", frm_Main.combo_select_deck.Text)
        Else
            frm_Main.combo_select_deck.Text = check_str
        End If

    End Sub

    Sub enumerate_saved_readings()

        frm_saved_readings.list_saved_readings.Items.Clear()

        Dim dir = New DirectoryInfo(saved_readings_path)
        Dim all_files = dir.GetFiles("*.html")

        For Each file In all_files
            ' Removes the five-character ".html", so "reading1.html" lists as "reading1".
            frm_saved_readings.list_saved_readings.Items.Add(file.Name.Substring(0, Len(file.Name) - 5))
        Next

        ' Unlike the other pickers, an empty folder is allowed here and nothing is selected.
        If frm_saved_readings.list_saved_readings.Items.Count > 0 Then
            frm_saved_readings.list_saved_readings.SelectedIndex = 0
        End If

    End Sub

    Sub enumerate_skins()
        skin_enum_in_progress = True
        frm_Main.combo_select_skin.Items.Clear()
        Dim dir = New DirectoryInfo(skins_path & "/")
        Dim all_files = dir.GetFiles

        For Each file In all_files
            ' Only names ending in ".skin" reach the main picker, with that suffix removed.
            If file.Name.Substring(Len(file.Name) - 5, 5) = ".skin" Then
                frm_Main.combo_select_skin.Items.Add(file.Name.Substring(0, Len(file.Name) - 5))
            End If
            ' The designer picker gets every file with its full name, whatever the extension, once.
            If Not frm_spread_designer.combo_select_skin.Items.Contains(file.Name) Then frm_spread_designer.combo_select_skin.Items.Add(file.Name)

        Next
        frm_Main.combo_select_skin.SelectedIndex = 0
        skin_enum_in_progress = False
        Dim check_str As String = get_user_setting("settings", "skin", "none")


        If check_str = "none" Or IsDBNull(check_str) Or Len(check_str) = 0 Then
            save_user_setting("settings", "skin", frm_Main.combo_select_skin.Text)
        Else
            frm_Main.combo_select_skin.Text = check_str
        End If


    End Sub

    ''' <summary>
    ''' Each call opens program.tsg afresh and writes one entry into the given section.
    ''' </summary>
    Sub save_user_setting(ByVal sg_section As String, ByVal sg_entry As String, ByVal sg_value As String)
        Dim sg_ini As New IniFile(data_path & "/program.tsg")
        sg_ini.WriteString(sg_section, sg_entry, sg_value)
        sg_ini = Nothing
    End Sub

    ''' <summary>
    ''' Reads one entry of program.tsg in the data folder; a missing file or entry gives sg_default.
    ''' </summary>
    Function get_user_setting(ByVal sg_section As String, ByVal sg_entry As String, ByVal sg_default As String) As String
        Dim sg_ini As New IniFile(data_path & "/program.tsg")
        get_user_setting = sg_ini.GetString(sg_section, sg_entry, sg_default)
        sg_ini = Nothing
    End Function
End Module
