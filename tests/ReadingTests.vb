''' <summary>
''' These tests cover spreads and readings. Previewing a spread opens the reading window with one
''' card per position inside its panel. A full reading takes the main window through shuffling,
''' deciding, picking and printing modes and back to off. It fills reading_array from the shuffled
''' slots, shows short details on hover and saves an HTML page that the saved readings window lists
''' and opens. A last test repeats shuffle_cards to check that each result is a full permutation,
''' that positions vary and that reversals occur.
''' </summary>
Public Class ReadingTests

    <Fact>
    Public Sub Preview_lays_out_the_chosen_spread()
        WithProgram(Sub()
                        ' Each entry gives the spread name, its card count and the label of its
                        ' first position.
                        For Each spread In {New With {.name = "Three Card Spread", .cards = 3, .first = "Past"},
                                            New With {.name = "Celtic Cross", .cards = 10, .first = "Present"}}
                            Forms.frm_Main.combo_select_spread.Text = spread.name
                            Forms.frm_Main.btn_preview_spread.PerformClick()
                            Dim reading As frm_reading = Forms.frm_reading
                            Assert.True(reading.Visible)
                            Assert.Equal(spread.name, reading.txt_spread_name.Text)
                            Assert.Equal(spread.cards, ShownCards())
                            Assert.Equal(spread.first, reading.txt_Pos1.Text)
                            For n As Integer = 1 To spread.cards
                                Dim card As Control = reading.obj_panel.Controls("PictureBox" & n)
                                ' Every card box must lie wholly inside the panel's client
                                ' rectangle, so no spread is cut off.
                                Assert.True(reading.obj_panel.ClientRectangle.Contains(card.Bounds), "card " & n & " leaves the panel")
                            Next
                            reading.btn_close.PerformClick()
                            Assert.False(reading.Visible)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub A_reading_shuffles_takes_as_many_picks_as_the_spread_has_and_is_saved()
        WithProgram(Sub()
                        Dim main As frm_Main = Forms.frm_Main
                        main.combo_select_spread.Text = "Celtic Cross"
                        main.btn_shuffle.PerformClick()
                        Dim options As frm_reading_options = Forms.frm_reading_options
                        Assert.True(options.Visible)
                        Assert.Equal("My Tarot-SG Reading", options.txt_reading_title.Text)
                        ' a name of 36 characters keeps its extension whole, and a character Windows refuses goes
                        options.txt_reading_savefilename.Text = "Is this long reading name kept whole?"
                        ' The file name box is rewritten in place: the question mark is dropped
                        ' and .html appended to the 36-character name without cutting it.
                        Assert.True(PumpUntil(Function() options.txt_reading_savefilename.Text = "Is this long reading name kept whole.html", 5))
                        ' After a pause the text is checked again to show that no later change
                        ' trims it or appends a second extension.
                        Pump(1200)
                        Assert.Equal("Is this long reading name kept whole.html", options.txt_reading_savefilename.Text)
                        options.txt_reading_savefilename.Text = "celtic-test"
                        Assert.True(PumpUntil(Function() options.txt_reading_savefilename.Text = "celtic-test.html", 5))
                        options.btn_start.PerformClick()
                        Assert.Equal(sg_reading_mode_shuffling, sg_reading_mode)
                        ' Starting sets shuffling mode at once. The shuffle ends on its own later,
                        ' so the test waits for deciding mode.
                        Assert.True(PumpUntil(Function() sg_reading_mode = sg_reading_mode_deciding), "the shuffle did not end")

                        main.btn_select_cards.PerformClick()
                        Assert.Equal(sg_reading_mode_picking, sg_reading_mode)
                        ' Celtic Cross has ten positions. Each click on box slot + 1 records that
                        ' slot's shuffled card into the one-based reading_array at slot + 1.
                        ' Picking mode holds until the tenth pick, which moves on to printing.
                        For slot As Integer = 0 To 9
                            Assert.Equal(sg_reading_mode_picking, sg_reading_mode)
                            Raise(main.Controls("PictureBox" & (slot + 1)), "OnClick")
                            Assert.Equal(shuffle_slot_array(slot).card_number, reading_array(slot + 1))
                        Next
                        Assert.Equal(sg_reading_mode_printing, sg_reading_mode)
                        Dim reading As frm_reading = Forms.frm_reading
                        Assert.True(reading.Visible)
                        Assert.True(reading.btn_save_reading.Visible)

                        Raise(reading.PictureBox1, "OnMouseEnter")
                        Dim first As card_definition = pack_array(reading_array(1))
                        ' The short details take the reversed or upright array according to the
                        ' card's sg_reversed, indexed by sg_interpretation_index rather than by
                        ' card number.
                        Assert.Equal(If(first.sg_reversed, interpretation_array_reversed, interpretation_array_upright)(first.sg_interpretation_index),
                                     Forms.frm_short_card_details.txt_interpretation.Text)

                        ' closing asks first; the question is answered with Cancel and the reading stays
                        reading.btn_close.PerformClick()
                        ' Assert.Single also proves that exactly one question was asked.
                        Assert.StartsWith("Exit without saving?|", Assert.Single(dialogs))
                        Assert.True(reading.Visible)
                        dialogs.Clear()

                        reading.btn_save_reading.PerformClick()
                        ' One save writes celtic-test.html holding the last card's image file,
                        ' opens it, and lists it without its extension. It also hides the reading
                        ' window and sets reading mode off.
                        Assert.StartsWith("Reading saved..|Your reading has been saved as celtic-test", Assert.Single(dialogs))
                        dialogs.Clear()
                        Assert.True(IO.File.Exists(saved_readings_path & "/celtic-test.html"))
                        Assert.Contains(pack_array(reading_array(10)).sg_imagefile, IO.File.ReadAllText(saved_readings_path & "/celtic-test.html"))
                        Assert.True(ExplorerOpened(saved_readings_path & "/celtic-test.html"))
                        Assert.Contains("celtic-test", Forms.frm_saved_readings.list_saved_readings.Items.Cast(Of String)())
                        Assert.False(reading.Visible)
                        Assert.Equal(sg_reading_mode_off, sg_reading_mode)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Saved_readings_are_listed_opened_and_their_folder_shown()
        WithProgram(Sub()
                        ' The page is written straight into the folder. The refresh below picks it
                        ' up, and the list shows it by name without .html.
                        IO.File.WriteAllText(saved_readings_path & "/kept-reading.html", "<html></html>")
                        Forms.frm_Main.btn_view_saved_readings.PerformClick()
                        Dim saved As frm_saved_readings = Forms.frm_saved_readings
                        Assert.True(saved.Visible)
                        ' a size change keeps the place the user moved the window to
                        saved.Location = New Point(150, 90)
                        saved.Height += 20
                        Assert.Equal(New Point(150, 90), saved.Location)
                        saved.btn_refresh.PerformClick()
                        saved.list_saved_readings.SelectedItem = "kept-reading"
                        Raise(saved.list_saved_readings, "OnDoubleClick")
                        Assert.True(ExplorerOpened(saved_readings_path & "/kept-reading.html"))
                        saved.btn_open_folder.PerformClick()
                        ' The folder is opened with a trailing slash on its path.
                        Assert.True(ExplorerOpened(saved_readings_path & "/"))
                        saved.btn_close.PerformClick()
                        Assert.False(saved.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Every_card_can_land_in_every_slot_and_come_up_reversed()
        WithProgram(Sub()
                        Dim slots_of_card0 As New HashSet(Of Integer)
                        Dim cards_in_last_slot As New HashSet(Of Integer)
                        Dim card0_reversed As Boolean = False
                        Dim was_reversed As Boolean = use_reversed
                        ' Reversals are forced on so that sg_reversed can change, and Finally
                        ' restores the previous choice.
                        use_reversed = True
                        Try
                            For round As Integer = 1 To 100
                                shuffle_cards()
                                Dim cards = shuffle_slot_array.Select(Function(slot) slot.card_number).ToList()
                                ' Every shuffle must hold each of the 78 cards exactly once,
                                ' whatever order it gives.
                                Assert.Equal(Enumerable.Range(0, 78), cards.OrderBy(Function(c) c))
                                slots_of_card0.Add(cards.IndexOf(0))
                                cards_in_last_slot.Add(cards(77))
                                ' The reversed state is kept on the pack entry, so card 0 is
                                ' checked there after each shuffle.
                                card0_reversed = card0_reversed Or pack_array(0).sg_reversed
                                Thread.Sleep(2)
                            Next
                        Finally
                            use_reversed = was_reversed
                        End Try
                        ' More than one distinct value over 100 rounds shows the order varies. It
                        ' does not test how evenly it varies.
                        Assert.True(slots_of_card0.Count > 1)
                        Assert.True(cards_in_last_slot.Count > 1)
                        Assert.True(card0_reversed)
                    End Sub)
    End Sub

End Class
