''' <summary>
''' Drives the main and reading forms from a single reading-state number. Callers pass one of the
''' constants to set_controls, which records it in sg_reading_mode and then sets the cursor,
''' buttons, combo boxes, labels and user message for that state. Each state sets the controls it
''' cares about outright, so the screen depends on the last call, apart from controls that state
''' leaves untouched. The method also reads spread_num_cards and spread_isthemed from elsewhere in
''' the program.
''' </summary>
Module mdl_controls
    ''' <summary>
    ''' Holds the last value passed to set_controls; after a reset it reads sg_reading_mode_off,
    ''' because the reset case calls set_controls again.
    ''' </summary>
    Public sg_reading_mode As Integer
    Public Const sg_reading_mode_off As Integer = 0
    ''' <summary>
    ''' Has no Case in set_controls, so passing it only records the mode and pumps messages, leaving
    ''' every control as it was.
    ''' </summary>
    Public Const sg_reading_mode_on As Integer = 1
    Public Const sg_reading_mode_shuffling As Integer = 2
    Public Const sg_reading_mode_deciding As Integer = 3 'Message only with shuffling text
    Public Const sg_reading_mode_picking As Integer = 4 'Choose cards text and instructions
    Public Const sg_reading_mode_printing As Integer = 5
    ''' <summary>
    ''' Not a screen state of its own: set_controls handles it by clearing the reading and then
    ''' switching to off.
    ''' </summary>
    Public Const sg_reset_reading As Integer = 6
    Public Const sg_reading_mode_spread_design As Integer = 7
    ''' <summary>
    ''' Disables every input on the main form and hides the save button, but leaves the user message
    ''' text unchanged.
    ''' </summary>
    Public Const sg_security_locked As Integer = 8

    ''' <summary>
    ''' Names the state that frm_Main's Select cards button passes to set_controls: picking.
    ''' </summary>
    Public Enum ControlType
        user_control = sg_reading_mode_picking
    End Enum

    Public Sub set_controls(ByVal ctl_status As Integer)
        '*********************************************************
        'Sets control status depending on sg_reading status
        '*********************************************************
        sg_reading_mode = ctl_status
        ' Shared by the shuffling and deciding states, so the same guidance stays up while the
        ' user chooses between shuffling again and picking.
        Dim instructions1 As String = "Shuffle as many times as you like while focussing on your questions... " & vbCrLf & vbCrLf
        instructions1 = instructions1 & "The visual shuffling you see will not show you where the cards land it is a visual " & _
                                         "representation of progress and the actual shuffle is invisible to you"

        Dim instructions2 As String = "Shuffle again or select the cards for your reading"
        Dim instructions3 As String = "Select " & spread_num_cards & " cards from the deck for your " & frm_reading.txt_spread_name.Text & " reading"

        Dim instructions4 As String = "Double click any card to see its interpretation and aspects..."

        Select Case ctl_status
            Case sg_reading_mode_off
                frm_Main.Cursor = Cursors.Default
                frm_Main.btn_preview_spread.Enabled = True
                frm_Main.btn_view_saved_readings.Enabled = True
                frm_Main.btn_shuffle.Enabled = True
                frm_Main.btn_select_cards.Enabled = False
                frm_Main.lbl_shuffle_or_pick.Visible = False
                frm_Main.lbl_shuffling_message.Visible = False
                frm_Main.combo_select_deck.Enabled = True
                frm_Main.combo_select_interpretation.Enabled = True
                frm_Main.combo_select_spread.Enabled = True
                ' A themed spread fixes the skin, so the skin combo is unlocked only when
                ' spread_isthemed is False.
                If spread_isthemed Then
                    frm_Main.combo_select_skin.Enabled = False
                Else
                    frm_Main.combo_select_skin.Enabled = True
                End If
                frm_Main.txt_user_msg.Text = instructions4
                frm_Main.btn_options.Enabled = True
                frm_reading.btn_save_reading.Visible = False

            Case sg_reading_mode_shuffling
                ' Everything that could start another action or change the deck, spread, skin or
                ' interpretation is disabled while a shuffle runs, including both action buttons.
                frm_Main.Cursor = Cursors.WaitCursor
                frm_Main.btn_preview_spread.Enabled = False
                frm_Main.btn_view_saved_readings.Enabled = False

                frm_Main.btn_shuffle.Enabled = False
                frm_Main.btn_select_cards.Enabled = False
                frm_Main.btn_shuffle.Text = "SHUFFLING..."
                frm_Main.lbl_shuffling_message.Visible = True
                frm_Main.lbl_shuffle_or_pick.Visible = False
                frm_Main.combo_select_deck.Enabled = False
                frm_Main.combo_select_interpretation.Enabled = False
                frm_Main.combo_select_skin.Enabled = False
                frm_Main.combo_select_spread.Enabled = False
                frm_Main.btn_options.Enabled = False
                frm_Main.txt_user_msg.Text = instructions1
                frm_reading.btn_save_reading.Visible = False

            Case sg_reading_mode_deciding
                frm_Main.Cursor = Cursors.Default
                frm_Main.btn_preview_spread.Enabled = False
                frm_Main.btn_view_saved_readings.Enabled = False

                ' Shuffle and select are both enabled here, the only state where that is so, and
                ' the shuffle button is relabelled to invite another shuffle.
                frm_Main.btn_shuffle.Enabled = True
                frm_Main.btn_select_cards.Enabled = True
                frm_Main.btn_shuffle.Text = "Shuffle Again.."
                frm_Main.lbl_shuffle_or_pick.Visible = True
                frm_Main.lbl_shuffling_message.Visible = False
                frm_Main.combo_select_deck.Enabled = False
                frm_Main.combo_select_interpretation.Enabled = False
                frm_Main.combo_select_skin.Enabled = False
                frm_Main.combo_select_spread.Enabled = False
                frm_Main.btn_options.Enabled = False
                frm_Main.txt_user_msg.Text = instructions1

                frm_reading.btn_save_reading.Visible = False

            Case sg_reading_mode_picking
                frm_Main.Cursor = Cursors.Hand
                ' The reading form is hidden while cards are chosen on the main form, which shows
                ' the Hand cursor.
                frm_reading.Hide()
                frm_Main.btn_preview_spread.Enabled = False
                frm_Main.btn_view_saved_readings.Enabled = False

                frm_Main.btn_shuffle.Enabled = False
                frm_Main.btn_select_cards.Enabled = False
                frm_Main.btn_shuffle.Text = "Shuffle cards for a reading..."
                frm_Main.lbl_shuffle_or_pick.Visible = False
                frm_Main.lbl_shuffling_message.Visible = False
                frm_Main.combo_select_deck.Enabled = False
                frm_Main.combo_select_interpretation.Enabled = False
                frm_Main.combo_select_skin.Enabled = False
                frm_Main.combo_select_spread.Enabled = False
                frm_Main.btn_options.Enabled = False
                ' The card count comes from spread_num_cards; for a 10-card spread this reads
                ' "Select your 10 cards by clicking on them...".
                frm_Main.txt_user_msg.Text = "Select your " & spread_num_cards & " cards by clicking on them..."
                frm_reading.btn_save_reading.Visible = False

            Case sg_reading_mode_printing
                frm_Main.Cursor = Cursors.Default
                ' Card visibility is reset and the pack restored before the reading form is shown
                ' with its save button; this is the only state that makes that button visible.
                reset_card_visibility()
                show_pack() 'Restore the pack after creating the next image
                frm_Main.btn_preview_spread.Enabled = False
                frm_Main.btn_view_saved_readings.Enabled = False

                frm_Main.btn_shuffle.Enabled = False
                frm_Main.btn_select_cards.Enabled = False
                frm_Main.btn_shuffle.Text = "Shuffle cards for a reading..."
                frm_Main.lbl_shuffle_or_pick.Visible = False
                frm_Main.lbl_shuffling_message.Visible = False
                frm_Main.combo_select_deck.Enabled = False
                frm_Main.combo_select_interpretation.Enabled = False
                frm_Main.combo_select_skin.Enabled = False
                frm_Main.combo_select_spread.Enabled = False
                frm_Main.btn_options.Enabled = False
                frm_Main.txt_user_msg.Text = "TAROT-SG 2014"
                frm_reading.btn_save_reading.Visible = True
                frm_reading.Show()

            ' Clears the reading state, then recurses once with sg_reading_mode_off, so the off
            ' layout is applied and sg_reading_mode ends as off rather than as this value.
            Case sg_reset_reading
                frm_Main.Show()
                frm_reading.Hide()
                reset_reading_cards()
                reading_array_ptr = 0
                is_first_shuffle = True
                frm_reading.btn_save_reading.Visible = False
                set_controls(sg_reading_mode_off)

            ' Like off, except that shuffling and selecting stay disabled, the spread combo is
            ' disabled, and the skin combo is enabled whether or not the spread is themed;
            ' btn_options is not touched.
            Case sg_reading_mode_spread_design 'Spread preview mode
                frm_Main.Cursor = Cursors.Default
                frm_Main.btn_preview_spread.Enabled = True
                frm_Main.btn_view_saved_readings.Enabled = True

                frm_Main.btn_shuffle.Enabled = False
                frm_Main.btn_select_cards.Enabled = False

                frm_Main.lbl_shuffle_or_pick.Visible = False
                frm_Main.lbl_shuffling_message.Visible = False
                frm_Main.combo_select_deck.Enabled = True
                frm_Main.combo_select_interpretation.Enabled = True
                frm_Main.combo_select_skin.Enabled = True
                frm_Main.combo_select_spread.Enabled = False
                frm_Main.txt_user_msg.Text = instructions4
                frm_reading.btn_save_reading.Visible = False

            Case sg_security_locked
                frm_Main.Cursor = Cursors.Default
                frm_Main.btn_preview_spread.Enabled = False
                frm_Main.btn_view_saved_readings.Enabled = False
                frm_Main.btn_shuffle.Enabled = False
                frm_Main.btn_select_cards.Enabled = False
                frm_Main.lbl_shuffle_or_pick.Visible = False
                frm_Main.lbl_shuffling_message.Visible = False
                frm_Main.combo_select_deck.Enabled = False
                frm_Main.combo_select_interpretation.Enabled = False
                frm_Main.combo_select_skin.Enabled = False
                frm_Main.combo_select_spread.Enabled = False
                frm_Main.btn_options.Enabled = False
                frm_reading.btn_save_reading.Visible = False

        End Select

        ' Processes queued window messages so the new control states repaint before set_controls
        ' returns to its caller.
        Application.DoEvents()

    End Sub

End Module
