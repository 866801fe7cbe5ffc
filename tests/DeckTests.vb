''' <summary>
''' These tests drive the main window's card boxes and the card details window. Hovering names a
''' card in the message box, and a double-click fills the details window with name, interpretation,
''' element, sign and numerology. The tests then check that every one of the 78 cards has complete
''' data. Other tests check that a note typed in the details window goes to the notes file and comes
''' back per card, and that the ini string helpers handle empty and last entries. They also check
''' that the size buttons lay the cards out again except in deciding mode, and that help and spread
''' links reach ExplorerOpened.
''' </summary>
Public Class DeckTests

    <Fact>
    Public Sub Hover_names_a_card_and_a_double_click_opens_its_details()
        WithProgram(Sub()
                        ' Boxes are numbered from one, so PictureBox1 holds card 0 and
                        ' PictureBox23 card 22. The loop below relies on the same mapping. The two
                        ' hover texts differ in spacing and separator for major and minor arcana,
                        ' and the asserts pin that exact text.
                        Raise(Forms.frm_Main.PictureBox1, "OnMouseEnter")
                        Assert.Equal("The Fool   Major Arcana", Forms.frm_Main.txt_user_msg.Text)
                        Raise(Forms.frm_Main.PictureBox23, "OnMouseEnter")
                        Assert.Equal("Ace of Cups  -  Minor Arcana", Forms.frm_Main.txt_user_msg.Text)

                        ' PictureBox5 holds card 4. Its details show the name upper-cased and
                        ' upright and reversed meanings joined by two line breaks.
                        Raise(Forms.frm_Main.PictureBox5, "OnDoubleClick")
                        Dim details As frm_carddetails = Forms.frm_carddetails
                        Assert.True(details.Visible)
                        Assert.NotNull(details.card_zoombox.Image)
                        Assert.Equal("THE EMPEROR", details.txt_card_name_label.Text)
                        Assert.Equal("Structure, authority and firm leadership." & vbNewLine & vbNewLine & "Rigidity, domination or a lack of discipline.", details.txt_interpretation.Text)
                        ' Element, sign and numerology are compared with the tsg_definitions
                        ' constants rather than literal text, so wording changes there do not
                        ' touch this test.
                        Assert.Equal(tsg_definitions.sg_fire, details.txt_element.Text)
                        Assert.Equal(tsg_definitions.sg_aries, details.txt_astro_sign.Text)
                        Assert.Equal(tsg_definitions.sg_4, details.txt_numerology.Text)
                        Assert.True(details.PictureBox_sign.Visible)

                        ' The details window has its own buttons for jumping straight to any card.
                        ' The fourteenth swords button gives a court card whose sign field holds
                        ' the air-signs text and whose numerology is 14.
                        details.btn_swords14.PerformClick()
                        Assert.Equal("KING OF SWORDS", details.txt_card_name_label.Text)
                        Assert.Equal(tsg_definitions.sg_air_signs, details.txt_astro_sign.Text)
                        Assert.Equal(tsg_definitions.sg_14, details.txt_numerology.Text)
                        details.btn_card1.PerformClick()
                        Assert.Equal("THE FOOL", details.txt_card_name_label.Text)
                        ' The sign picture is visible for the Emperor but hidden for the Fool, so
                        ' its visibility depends on the card shown.
                        Assert.False(details.PictureBox_sign.Visible)

                        ' every card of the shipped deck has its name, meanings, element and planet
                        For card As Integer = 0 To 77
                            ' Controls looks the box up by name. A missing name gives Nothing, and
                            ' Raise then fails instead of skipping the card.
                            Raise(Forms.frm_Main.Controls("PictureBox" & (card + 1)), "OnDoubleClick")
                            Assert.Equal(UCase(pack_array(card).sg_cardname), details.txt_card_name_label.Text)
                            Assert.Equal(interpretation_array_upright(card) & vbNewLine & vbNewLine & interpretation_array_reversed(card), details.txt_interpretation.Text)
                            ' This text in the interpretation box marks a meaning that could not
                            ' be found for the card.
                            Assert.DoesNotContain("unable to find", details.txt_interpretation.Text)
                            ' The message names the failing card index, because the loop otherwise
                            ' reports only the first failure without saying where.
                            Assert.True(details.PictureBox_element.Visible And details.PictureBox_planet.Visible, "card " & card)
                        Next

                        ' Both the finished and close buttons hide the window. show_card_details
                        ' reopens it by zero-based index without a double-click.
                        details.btn_finished.PerformClick()
                        Assert.False(details.Visible)
                        show_card_details(16)
                        details.btn_close.PerformClick()
                        Assert.False(details.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub A_note_is_saved_when_its_box_loses_focus_and_comes_back_for_that_card()
        WithProgram(Sub()
                        Dim details As frm_carddetails = Forms.frm_carddetails
                        ' Notes are keyed by the zero-based card index in braces, so card 40 is
                        ' stored under {40}.
                        show_card_details(40)
                        details.txt_user_note.Text = "Drawn twice this month"
                        ' Setting Text alone writes nothing. The save runs on losing focus and
                        ' appends the key, the note and a CRLF to user.tsu.
                        Raise(details.txt_user_note, "OnLostFocus")
                        Assert.Contains("{40}Drawn twice this month" & vbCrLf, IO.File.ReadAllText(user_path & "/user.tsu"))
                        show_card_details(41)
                        ' A card with no entry shows the placeholder text instead of the previous
                        ' card's note.
                        Assert.Equal("No note yet.", details.txt_user_note.Text)
                        show_card_details(40)
                        Assert.Equal("Drawn twice this month", details.txt_user_note.Text)
                        details.btn_finished.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub A_notes_file_entry_that_is_empty_or_last_is_read_and_written_whole()
        ' {1} is an empty entry directly followed by another key, and {3} is the last entry with
        ' nothing after it. These are the two cases the read and write scans must stop on.
        Dim notes_path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(notes_path, "{1}{2}Two{3}")
        Dim reads As New List(Of String)
        ' a scan that runs past the end never returns, so the work gets a deadline
        Dim work As Task = Task.Run(Sub()
                                        ' Load_sg_inifile loads the text the reads scan. The read
                                        ' after the writes returns the new value without another
                                        ' load.
                                        Load_sg_inifile(notes_path)
                                        reads.Add(read_sg_inistring("{1}"))
                                        reads.Add(read_sg_inistring("{3}"))
                                        write_sg_inistring(notes_path, "{1}", "One")
                                        write_sg_inistring(notes_path, "{3}", "Three")
                                        reads.Add(read_sg_inistring("{3}"))
                                    End Sub)
        ' Wait returns False if the work is still running after ten seconds. The task is not
        ' cancelled, but the test fails instead of hanging.
        Assert.True(work.Wait(10000), "the scan did not stop")
        Assert.Equal({"", "", "Three"}, reads)
        ' Each write puts the value right after its key and leaves {2}Two between the two entries
        ' untouched.
        Assert.Equal("{1}One{2}Two{3}Three", IO.File.ReadAllText(notes_path))
    End Sub

    <Fact>
    Public Sub Size_buttons_and_resizing_lay_the_cards_out_again_but_not_during_a_reading()
        WithProgram(Sub()
                        Dim main As frm_Main = Forms.frm_Main
                        ' The maximize button sets the height to screen_height. The 80 percent
                        ' button uses CInt(screen_height * 0.8), so 1080 gives 864.
                        main.btn_max.PerformClick()
                        Assert.Equal(screen_height, main.Height)
                        Dim full_card As Size = main.PictureBox78.Size
                        main.btn_80percent.PerformClick()
                        Assert.Equal(CInt(screen_height * 0.8), main.Height)
                        ' The last card box shrinks with the window and still ends inside the
                        ' client area.
                        Assert.True(main.PictureBox78.Height < full_card.Height)
                        Assert.True(main.PictureBox78.Bottom <= main.ClientSize.Height)

                        main.Size = New Size(700, 500)
                        ' Setting Size on its own is not what lays the cards out. The layout
                        ' follows the end of a resize, so the test raises it after setting the
                        ' size.
                        Raise(main, "OnResizeEnd")
                        Assert.True(main.PictureBox78.Right <= main.ClientSize.Width)
                        Assert.True(main.PictureBox78.Bottom <= main.ClientSize.Height)

                        Dim before As Rectangle = main.PictureBox78.Bounds
                        ' In deciding mode the size button changes neither the window height
                        ' (still the 500 set above) nor any card box. Finally puts the mode back
                        ' so later tests start with the reading off.
                        set_controls(sg_reading_mode_deciding)
                        Try
                            main.btn_max.PerformClick()
                            Assert.Equal(before, main.PictureBox78.Bounds)
                            Assert.Equal(500, main.Height)
                        Finally
                            set_controls(sg_reading_mode_off)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub Help_and_the_deck_link_reach_the_shell()
        WithProgram(Sub()
                        Forms.frm_Main.btn_help.PerformClick()
                        Assert.True(ExplorerOpened(archive_path & "/help.html"))
                        Raise(Forms.frm_Main.lbl_deck_link, "OnClick")
                        Assert.True(ExplorerOpened("https://en.wikipedia.org/wiki/Tarot"))

                        ' the links of the previewed spread, as its file gives them
                        Forms.frm_Main.combo_select_spread.Text = "Celtic Cross"
                        Forms.frm_Main.btn_preview_spread.PerformClick()
                        For Each link As Label In {Forms.frm_reading.lbl_link_1, Forms.frm_reading.lbl_link_2}
                            Raise(link, "OnClick")
                            ' Right(link.Name, 1) gives 1 or 2, which builds the key {link1_url}
                            ' or {link2_url}. Substring(11) drops those eleven characters to leave
                            ' the URL, and Single demands exactly one such line in the spread
                            ' file.
                            Assert.True(ExplorerOpened(IO.File.ReadAllLines(spreads_path & "/Celtic Cross.tss").Single(
                                Function(line) line.StartsWith("{link" & Right(link.Name, 1) & "_url}")).Substring(11)))
                        Next
                        Forms.frm_reading.btn_close.PerformClick()
                    End Sub)
    End Sub

End Class
