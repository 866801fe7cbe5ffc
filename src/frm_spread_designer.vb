' Implements a designer window that edits the layout and texts of a card spread and mirrors each
' edit onto frm_reading as it is made. Most text boxes copy their contents into the matching
' control on frm_reading only once the shared is_init_phase flag is cleared, so values written
' into the designer while that flag is set do not reach frm_reading. Scroll bars turn a percentage
' into pixels with the shared spread_height_one_percent and spread_width_one_percent factors,
' store the results in shared fields and call shared layout routines. Saving asks for a .tss
' filename, confirms it, applies the pending changes through spread_designer_show_changes and then
' calls save_spread. Closing resets controls with set_controls and hides both forms without
' disposing them.
Option Explicit On

Partial Public Class frm_spread_designer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Docks the designer against the top right corner of the primary screen's working area, so it
    ''' stays clear of the taskbar.
    ''' </summary>
    Private Sub frm_spread_designer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The left edge is the working-area width minus the form's own width, so the form's right
        ' edge meets the screen's right edge.
        Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        Me.Top = 0
    End Sub

    ''' <summary>
    ''' Builds the file name, confirms it with the user, applies the designer's pending changes and
    ''' writes the file. The user can stop the save at either of two prompts.
    ''' </summary>
    Private Sub btn_save_spread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_spread.Click
        ' The initial value is overwritten by the InputBox result two lines below; the same
        ' spread-name-plus-.tss string is also offered there as the default answer.
        Dim filename As String = frm_Main.combo_select_spread.Text + ".tss"
        Dim answer As Integer = MsgBoxResult.No
        filename = InputBox("What filename to save ?", "Save spread", frm_Main.combo_select_spread.Text + ".tss")
        ' InputBox returns an empty string when the user cancels or clears the box, so both cases
        ' leave without saving.
        If (Len(filename) = 0) Then
            Exit Sub
        End If
        ' Adds the extension unless the name already ends in ".tss". The length test prevents
        ' Substring from failing on names shorter than four characters. "celtic" becomes
        ' "celtic.tss" and "ab" becomes "ab.tss". The comparison is case-sensitive, so
        ' "celtic.TSS" becomes "celtic.TSS.tss".
        If Len(filename) < 4 OrElse Not filename.Substring(Len(filename) - 4, 4) = ".tss" Then
            filename = filename + ".tss"
        End If
        ' The YesNo style offers only two buttons, so the result is either Yes or No.
        answer = MsgBox("Do you want to save " + filename + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Saving spread")
        ' Only an explicit No stops the save.
        If answer = MsgBoxResult.No Then
            Exit Sub
        End If


        ' This is the same step btn_apply_changes runs on its own. It is kept ahead of save_spread so
        ' the write comes after it.
        spread_designer_show_changes()
        ' The name passed here is the bare name the user typed, with no directory added in this
        ' handler.
        save_spread(filename)

    End Sub

    Private Sub combo_spread_num_cards_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        spread_num_cards = combo_spread_num_cards.Text
        set_spread_card_visibility()


    End Sub

    Private Sub scroll_descrW_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        frm_reading.txt_spread_description.Width = scroll_descrW.Value * spread_height_one_percent
    End Sub

    Private Sub scroll_descrH_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        frm_reading.txt_spread_description.Height = scroll_descrH.Value * spread_width_one_percent
    End Sub


    Private Sub txt_spread_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_spread_name.LostFocus
        ' Copies the spread name again on losing focus without checking is_init_phase, so the text
        ' on frm_reading matches the designer even if earlier TextChanged events were skipped
        ' during initialization.
        frm_reading.txt_spread_name.Text = txt_spread_name.Text
    End Sub

    Private Sub scroll_shadowR_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        set_shadow_color()
    End Sub

    Private Sub scroll_shadowG_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        set_shadow_color()
    End Sub

    Private Sub scroll_shadowB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        set_shadow_color()
    End Sub

    ''' <summary>
    ''' This copies the text without the is_init_phase check used in txt_link1_text_TextChanged.
    ''' </summary>
    Private Sub txt_link1_text_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_link1_text.LostFocus

        frm_reading.lbl_link_1.Text = txt_link1_text.Text
    End Sub

    ''' <summary>
    ''' This copies the text without the is_init_phase check used in txt_link2_text_TextChanged.
    ''' </summary>
    Private Sub txt_link2_text_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_link2_text.LostFocus

        frm_reading.lbl_link_2.Text = txt_link2_text.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Loads the .tss file for the spread currently selected in frm_Main from spreads_path. It
        ' then reads the {spread_description} entry into the shared spread_description_string,
        ' which txt_spread_description_TextChanged also writes.
        Load_sg_inifile(spreads_path + "/" + frm_Main.combo_select_spread.Text + ".tss")
        spread_description_string = read_sg_inistring("{spread_description}")
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        ' Controls are reset before the forms are hidden. Hide keeps both form instances alive, so
        ' their contents remain when the forms are shown again.
        set_controls(sg_reading_mode_off)
        frm_reading.Hide()
        Me.Hide()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' RadioButton1 to RadioButton15 each write one fixed label into the shared
        ' spread_designer_selected_control. The labels are "Card 1" to "Card 12", then "Spread
        ' Name", "Spread Description" and "Nothing".
        spread_designer_selected_control = "Card 1"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        spread_designer_selected_control = "Card 2"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        spread_designer_selected_control = "Card 3"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        spread_designer_selected_control = "Card 4"
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        spread_designer_selected_control = "Card 5"
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        spread_designer_selected_control = "Card 6"
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        spread_designer_selected_control = "Card 7"
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        spread_designer_selected_control = "Card 8"
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        spread_designer_selected_control = "Card 9"
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        spread_designer_selected_control = "Card 10"
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        spread_designer_selected_control = "Card 11"
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        spread_designer_selected_control = "Card 12"
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        spread_designer_selected_control = "Spread Name"
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        spread_designer_selected_control = "Spread Description"
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        spread_designer_selected_control = "Nothing"
    End Sub

    Private Sub txt_card1_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card1_position.TextChanged
        ' The twelve position handlers copy text to frm_reading on every keystroke. Unlike the
        ' meaning, name, description and link handlers, they do not check is_init_phase, so they
        ' also copy while initialization is running.
        frm_reading.txt_Pos1.Text = txt_card1_position.Text
    End Sub

    Private Sub txt_card2_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card2_position.TextChanged
        frm_reading.txt_pos2.Text = txt_card2_position.Text
    End Sub

    Private Sub txt_card3_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card3_position.TextChanged
        frm_reading.txt_pos3.Text = txt_card3_position.Text
    End Sub

    Private Sub txt_card4_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card4_position.TextChanged
        frm_reading.txt_pos4.Text = txt_card4_position.Text
    End Sub

    Private Sub txt_card5_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card5_position.TextChanged
        frm_reading.txt_pos5.Text = txt_card5_position.Text
    End Sub

    Private Sub txt_card6_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card6_position.TextChanged
        frm_reading.txt_pos6.Text = txt_card6_position.Text
    End Sub

    Private Sub txt_card7_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card7_position.TextChanged
        frm_reading.txt_pos7.Text = txt_card7_position.Text
    End Sub

    Private Sub txt_card8_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card8_position.TextChanged
        frm_reading.txt_pos8.Text = txt_card8_position.Text
    End Sub

    Private Sub txt_card9_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card9_position.TextChanged
        frm_reading.txt_pos9.Text = txt_card9_position.Text
    End Sub

    Private Sub txt_card10_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card10_position.TextChanged
        frm_reading.txt_pos10.Text = txt_card10_position.Text
    End Sub

    Private Sub txt_card11_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card11_position.TextChanged
        frm_reading.txt_pos11.Text = txt_card11_position.Text
    End Sub

    Private Sub txt_card12_position_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_card12_position.TextChanged
        frm_reading.txt_pos12.Text = txt_card12_position.Text
    End Sub

    Private Sub txt_position_meaning_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_1.TextChanged
        ' While is_init_phase is set, the meaning text is not copied, and the matching box on
        ' frm_reading keeps its current text. The same guard is repeated for meanings 1 to 12.
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning1.Text = txt_position_meaning_1.Text

    End Sub

    Private Sub txt_position_meaning_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_2.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning2.Text = txt_position_meaning_2.Text
    End Sub

    Private Sub txt_position_meaning_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_3.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning3.Text = txt_position_meaning_3.Text
    End Sub

    Private Sub txt_position_meaning_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_4.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning4.Text = txt_position_meaning_4.Text
    End Sub

    Private Sub txt_position_meaning_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_5.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning5.Text = txt_position_meaning_5.Text
    End Sub

    Private Sub txt_position_meaning_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_6.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning6.Text = txt_position_meaning_6.Text
    End Sub

    Private Sub txt_position_meaning_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_7.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning7.Text = txt_position_meaning_7.Text
    End Sub

    Private Sub txt_position_meaning_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_8.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning8.Text = txt_position_meaning_8.Text
    End Sub

    Private Sub txt_position_meaning_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_9.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning9.Text = txt_position_meaning_9.Text
    End Sub

    Private Sub txt_position_meaning_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_10.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning10.Text = txt_position_meaning_10.Text
    End Sub

    Private Sub txt_position_meaning_11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_11.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning11.Text = txt_position_meaning_11.Text
    End Sub

    Private Sub txt_position_meaning_12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_position_meaning_12.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_pos_meaning12.Text = txt_position_meaning_12.Text
    End Sub

    Private Sub scroll_descrH_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scroll_descrH.ValueChanged
        ' The height is the scroll value multiplied by the pixels in one percent of the spread
        ' height. For example, a value of 20 with 5 pixels per percent gives a height of 100
        ' pixels.
        frm_reading.txt_spread_description.Height = scroll_descrH.Value * spread_height_one_percent
    End Sub

    Private Sub scroll_descrW_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scroll_descrW.ValueChanged
        ' The width is the scroll value multiplied by the pixels in one percent of the spread
        ' width. For example, a value of 40 with 8 pixels per percent gives a width of 320 pixels.
        frm_reading.txt_spread_description.Width = scroll_descrW.Value * spread_width_one_percent
        ' Processes queued window messages before the handler returns, so frm_reading can repaint
        ' at the new width while the scroll bar is still moving. Other event handlers may run
        ' during this call.
        Application.DoEvents()
    End Sub

    Private Sub txt_spread_description_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_spread_description.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_spread_description.Text = txt_spread_description.Text
        ' Besides updating the display, this keeps the shared spread_description_string in step
        ' with the text box.
        spread_description_string = txt_spread_description.Text
    End Sub

    Private Sub txt_spread_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_spread_name.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.txt_spread_name.Text = txt_spread_name.Text
    End Sub

    Private Sub btn_apply_changes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_apply_changes.Click
        ' Runs the same apply step that the save handler runs before it writes the file.
        spread_designer_show_changes()
    End Sub


    Private Sub txt_link1_text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_link1_text.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.lbl_link_1.Text = txt_link1_text.Text
    End Sub

    Private Sub txt_link2_text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_link2_text.TextChanged
        If is_init_phase Then
            Exit Sub
        End If
        frm_reading.lbl_link_2.Text = txt_link2_text.Text
    End Sub

    Private Sub combo_spread_num_cards_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_spread_num_cards.SelectedIndexChanged
        ' Skipped during initialization so that filling the combo box does not trigger a
        ' visibility pass. Afterwards, the selected text becomes spread_num_cards and
        ' set_spread_card_visibility uses it.
        If is_init_phase Then
            Exit Sub
        End If
        spread_num_cards = combo_spread_num_cards.Text
        set_spread_card_visibility()
    End Sub

    Private Sub scroll_card_height_percentage_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_card_height_percentage.Scroll
        ' Card size is driven only by height. The height in pixels is the percentage multiplied by
        ' spread_height_one_percent, and the width is 0.625 of that height. For example, a value
        ' of 30 with 6 pixels per percent gives a height of 180 and a width of 112.5, before any
        ' conversion to the fields' types.
        spread_card_height_percent = scroll_card_height_percentage.Value
        spread_card_height_pixels = spread_card_height_percent * spread_height_one_percent
        spread_card_width_pixels = spread_card_height_pixels * 0.625
        ' The shared pixel sizes are set before set_spread_card_sizes runs, so it works from the
        ' new values.
        set_spread_card_sizes()
    End Sub

    Private Sub scroll_h_shadow_percent_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_h_shadow_percent.Scroll
        shadow_h_offset_percent = scroll_h_shadow_percent.Value
        ' CInt rounds the width divided by 100 to a whole number before the multiplication, using
        ' banker's rounding. For example, a card width of 112 gives 1.12, which rounds to 1, so 10
        ' percent gives a 10-pixel offset. A width of 250 gives 2.5, which rounds to 2, so 10
        ' percent gives 20 pixels.
        shadow_h_offset_pixels = CInt(spread_card_width_pixels / 100) * shadow_h_offset_percent
        ' The offset is stored in the shared field first, because
        ' set_spread_text_and_shadow_positions positions the shadows from it.
        set_spread_text_and_shadow_positions()
    End Sub

    Private Sub scroll_v_shadow_percent_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_v_shadow_percent.Scroll
        shadow_v_offset_percent = scroll_v_shadow_percent.Value
        ' The vertical offset uses the same round-then-multiply steps as the horizontal one, but
        ' based on card height. For example, a height of 180 gives 1.8, which rounds to 2, so 10
        ' percent gives a 20-pixel offset.
        shadow_v_offset_pixels = CInt(spread_card_height_pixels / 100) * shadow_v_offset_percent
        set_spread_text_and_shadow_positions()
    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Shifts every card's left value 5 pixels to the left. Each text box is converted to Integer
    ''' on its own, so text that is not numeric raises a conversion error at that card, and the
    ''' boxes after it are not changed.
    ''' </summary>
    Private Sub btn_allx_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_allx_minus.Click
        Dim tmp As Integer
        With Me
            tmp = .txt_card1L.Text
            ' A card whose left value is exactly 0 is left alone, while any other value moves by
            ' 5. For example, 0 stays 0, 3 becomes -2 and 100 becomes 95.
            If Not tmp = 0 Then
                .txt_card1L.Text = tmp - 5
            End If

            tmp = .txt_card2L.Text
            If Not tmp = 0 Then
                .txt_card2L.Text = tmp - 5
            End If

            tmp = .txt_card3L.Text
            If Not tmp = 0 Then
                .txt_card3L.Text = tmp - 5
            End If

            tmp = .txt_card4L.Text
            If Not tmp = 0 Then
                .txt_card4L.Text = tmp - 5
            End If

            tmp = .txt_card5L.Text
            If Not tmp = 0 Then
                .txt_card5L.Text = tmp - 5
            End If

            tmp = .txt_card6L.Text
            If Not tmp = 0 Then
                .txt_card6L.Text = tmp - 5
            End If

            tmp = .txt_card7L.Text
            If Not tmp = 0 Then
                .txt_card7L.Text = tmp - 5
            End If

            tmp = .txt_card8L.Text
            If Not tmp = 0 Then
                .txt_card8L.Text = tmp - 5
            End If

            tmp = .txt_card9L.Text
            If Not tmp = 0 Then
                .txt_card9L.Text = tmp - 5
            End If

            tmp = .txt_card10L.Text
            If Not tmp = 0 Then
                .txt_card10L.Text = tmp - 5
            End If

            tmp = .txt_card11L.Text
            If Not tmp = 0 Then
                .txt_card11L.Text = tmp - 5
            End If

            tmp = .txt_card12L.Text
            If Not tmp = 0 Then
                .txt_card12L.Text = tmp - 5
            End If
        End With
    End Sub

    ''' <summary>
    ''' Mirror of the minus button that adds 5 instead. Cards at 0 again stay put, so 0 remains 0
    ''' while -2 becomes 3. Text that is not numeric stops the handler at that card.
    ''' </summary>
    Private Sub btn_allx_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_allx_plus.Click
        Dim tmp As Integer
        With Me
            tmp = .txt_card1L.Text
            If Not tmp = 0 Then
                .txt_card1L.Text = tmp + 5
            End If

            tmp = .txt_card2L.Text
            If Not tmp = 0 Then
                .txt_card2L.Text = tmp + 5
            End If

            tmp = .txt_card3L.Text
            If Not tmp = 0 Then
                .txt_card3L.Text = tmp + 5
            End If

            tmp = .txt_card4L.Text
            If Not tmp = 0 Then
                .txt_card4L.Text = tmp + 5
            End If

            tmp = .txt_card5L.Text
            If Not tmp = 0 Then
                .txt_card5L.Text = tmp + 5
            End If

            tmp = .txt_card6L.Text
            If Not tmp = 0 Then
                .txt_card6L.Text = tmp + 5
            End If

            tmp = .txt_card7L.Text
            If Not tmp = 0 Then
                .txt_card7L.Text = tmp + 5
            End If

            tmp = .txt_card8L.Text
            If Not tmp = 0 Then
                .txt_card8L.Text = tmp + 5
            End If

            tmp = .txt_card9L.Text
            If Not tmp = 0 Then
                .txt_card9L.Text = tmp + 5
            End If

            tmp = .txt_card10L.Text
            If Not tmp = 0 Then
                .txt_card10L.Text = tmp + 5
            End If

            tmp = .txt_card11L.Text
            If Not tmp = 0 Then
                .txt_card11L.Text = tmp + 5
            End If

            tmp = .txt_card12L.Text
            If Not tmp = 0 Then
                .txt_card12L.Text = tmp + 5
            End If
        End With
    End Sub

End Class
