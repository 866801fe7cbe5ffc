''' <summary>
''' These tests check that the user's choices survive a restart and define the IniFile behaviour the
''' settings rely on. The first test adds a second deck, interpretation set and skin, and calls
''' init() so the lists include them. It makes choices and then rebuilds the windows with init() as
''' a new start would, checking that deck, interpretation, skin colours, spread and the reversed
''' option all come back. The second test uses IniFile on a fresh temporary file to show default
''' values, case-insensitive names, in-place replacement and integer parsing.
''' </summary>
Public Class SettingsTests

    Private Sub copy_folder(ByVal source As String, ByVal destination As String)
        ' Only top-level files are copied, overwriting any of the same name; subfolders are not
        ' copied.
        IO.Directory.CreateDirectory(destination)
        For Each file_name As String In IO.Directory.GetFiles(source)
            IO.File.Copy(file_name, IO.Path.Combine(destination, IO.Path.GetFileName(file_name)), True)
        Next
    End Sub

    <Fact>
    Public Sub Each_choice_is_saved_and_restored_at_the_next_start()
        WithProgram(Sub()
                        Dim main As frm_Main = Forms.frm_Main
                        ' a second deck, interpretation set and skin beside the shipped ones
                        copy_folder(deck_root_path & "/Classic", deck_root_path & "/Second")
                        IO.File.WriteAllText(deck_root_path & "/Second/tarot_cards.tsd",
                                             IO.File.ReadAllText(deck_root_path & "/Classic/tarot_cards.tsd").Replace("deck_name=Classic", "deck_name=Second"))
                        IO.File.Copy(interpretations_path & "/Classic.tsi", interpretations_path & "/Plain.tsi", True)
                        ' The skin sets its text red to 7, which the restored skin_text_color must
                        ' show.
                        IO.File.WriteAllText(skins_path & "/Night.skin", "[text]" & vbCrLf & "red=7" & vbCrLf)
                        ' init() scans again so that the lists include the added deck,
                        ' interpretation set and skin.
                        init()
                        main.Show()
                        ' not the entries the lists select by themselves, so that only the stored choice gives them
                        Dim deck As String = main.combo_select_deck.Items(1)
                        Dim interpretation As String = main.combo_select_interpretation.Items(1)
                        Try
                            main.combo_select_deck.Text = deck
                            main.combo_select_interpretation.Text = interpretation
                            main.combo_select_skin.Text = "Night"
                            ' Choosing a skin in the main list opens the skin preview window.
                            Assert.True(Forms.frm_skin_preview.Visible)
                            main.combo_select_spread.Text = "Three Card Spread"
                            Forms.frm_reading_options.check_use_reversed.Checked = True
                            ' These values are set wrong on purpose, so only the stored settings
                            ' can bring them back.
                            use_reversed = False
                            skin_text_color.r = 0

                            ' the next start: new windows, init(), then the splash's Continue shows the main window
                            Forms.frm_reading_options = Nothing
                            init()
                            main.Show()

                            Assert.Equal(deck, main.combo_select_deck.Text)
                            ' The main window title ends with a colon, a space and the chosen deck
                            ' name.
                            Assert.EndsWith(": " & deck, main.Text)
                            Assert.Equal(interpretation, main.combo_select_interpretation.Text)
                            Assert.Equal("Night", main.combo_select_skin.Text)
                            Assert.Equal("Night.skin", current_skin_fn)
                            Assert.Equal(7, skin_text_color.r)
                            Assert.Equal("Three Card Spread", main.combo_select_spread.Text)
                            Assert.Equal(3, spread_num_cards)
                            Assert.True(use_reversed)
                            Assert.True(Forms.frm_reading_options.check_use_reversed.Checked)
                        Finally
                            ' The shipped choices are selected again, which also stores them, so
                            ' later starts do not open with the test's choices.
                            main.combo_select_deck.Text = "Classic"
                            main.combo_select_interpretation.Text = "Classic"
                            main.combo_select_skin.Text = "default"
                            Forms.frm_reading_options.check_use_reversed.Checked = False
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub A_settings_file_gives_the_default_for_what_it_lacks_and_a_write_keeps_the_rest()
        ' A new GUID name gives a path with no file yet, so every read first meets an empty
        ' settings file.
        Dim settings_path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".tsg")
        Dim settings As New IniFile(settings_path)
        Assert.Equal("none", settings.GetString("settings", "deck", "none"))
        Assert.Equal(100, settings.GetInteger("text", "red", 100))

        ' Writing to a missing file or section creates it.
        settings.WriteString("settings", "deck", "Classic")
        settings.WriteInteger("text", "red", 40)
        settings.WriteString("settings", "skin", "default")
        ' A missing key in an existing section and a whole missing section both give the default.
        Assert.Equal("none", settings.GetString("settings", "spread", "none"))
        Assert.Equal("none", settings.GetString("installation", "deck", "none"))

        ' Section and key names match regardless of case, so this replaces deck instead of adding
        ' a second entry.
        settings.WriteString("SETTINGS", "Deck", "Second")
        Assert.Equal("Second", settings.GetString("settings", "deck", "none"))
        Assert.Equal("default", settings.GetString("settings", "skin", "none"))
        Assert.Equal(40, settings.GetInteger("text", "red", 100))
        ' Five lines: the two section headers plus deck, skin and red. This shows there are no
        ' duplicate or blank lines.
        Assert.Equal(5, IO.File.ReadAllLines(settings_path).Length)

        settings.WriteString("text", "green", "lots")
        ' A value that is not a number gives the integer default instead of failing.
        Assert.Equal(100, settings.GetInteger("text", "green", 100))
    End Sub

End Class
