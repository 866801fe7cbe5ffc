Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' btn_options_Click adds this panel's Left and Top to the form's own to place frm_options, so
    ''' moving the panel inside the form also moves where the options window opens.
    ''' </summary>
    Friend WithEvents panel_main_control As System.Windows.Forms.Panel

#Region "mouse over user guidance"

  ''' <summary>
  ''' The hint is a fixed string that never reads pack_array, so unlike the card handlers it works
  ''' even before any card data is loaded.
  ''' </summary>
  Private Sub btn_select_cards_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btn_select_cards.MouseEnter
    ' There is no reading-mode check here, so this hint replaces the label text even while a
    ' reading is in progress.
    txt_user_msg.Text = "Select cards for your reading .."
  End Sub

  ''' <summary>
  ''' Each PictureBoxN handler below shows pack_array(N - 1), so PictureBox1 reads index 0 and
  ''' PictureBox78 reads index 77. Renaming or renumbering a picture box, or reordering pack_array,
  ''' silently pairs a card image with the wrong name.
  ''' </summary>
  Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
    ' During a reading, hovering leaves the text untouched rather than clearing it, so messages
    ' written by the reading are not overwritten. The same guard is repeated in all 78 handlers,
    ' and each new card box needs it too.
    If sg_reading_mode Then Exit Sub
    ' Major Arcana names are followed by three spaces and the label, with no dash. This differs
    ' from the Minor Arcana format below.
    txt_user_msg.Text = clean_string(pack_array(0).sg_cardname) & "   Major Arcana"
  End Sub
  ''' <summary>
  ''' Each box is wired through its own Handles clause rather than one shared handler, so a box
  ''' added to the form gets no name hint from this file until a matching handler is written.
  ''' </summary>
  Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
    ' Exit Sub comes before pack_array is touched, so during a reading even an index past the
    ' array's end raises nothing here.
    If sg_reading_mode Then Exit Sub
    ' pack_array is read on every hover rather than cached, so a name changed in pack_array after
    ' the form loads shows the next time the mouse enters the box.
    txt_user_msg.Text = clean_string(pack_array(1).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox3.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(2).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox4.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(3).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(4).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox6.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(5).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox7_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox7.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(6).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox8_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox8.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(7).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox9_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox9.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(8).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox10_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox10.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(9).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox11_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox11.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(10).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox12_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox12.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(11).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox13_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox13.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(12).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox14_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox14.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(13).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox15_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox15.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(14).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox16_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox16.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(15).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox17_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox17.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(16).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox18_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox18.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(17).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox19_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox19.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(18).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox20_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox20.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(19).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox21_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox21.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(20).sg_cardname) & "   Major Arcana"
  End Sub
  Private Sub PictureBox22_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox22.MouseEnter
    If sg_reading_mode Then Exit Sub
    ' Index 21 is the last card given the Major Arcana label. The switch to the Minor label at
    ' PictureBox23 is fixed by box number, not by any field of the card.
    txt_user_msg.Text = clean_string(pack_array(21).sg_cardname) & "   Major Arcana"
  End Sub

  ''' <summary>
  ''' This is the first Minor Arcana box, index 22. From here on the label is preceded by a spaced
  ''' dash.
  ''' </summary>
  Private Sub PictureBox23_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox23.MouseEnter
    If sg_reading_mode Then Exit Sub
    ' For a card whose cleaned name is, say, Ace of Cups, the message reads "Ace of Cups  -  Minor
    ' Arcana", with two spaces on each side of the dash.
    txt_user_msg.Text = clean_string(pack_array(22).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox24_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox24.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(23).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox25_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox25.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(24).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox26_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox26.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(25).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox27_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox27.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(26).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox28_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox28.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(27).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox29_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox29.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(28).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox30_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox30.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(29).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox31_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox31.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(30).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox32_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox32.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(31).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox33_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox33.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(32).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox34_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox34.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(33).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox35_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox35.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(34).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox36_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox36.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(35).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox37_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox37.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(36).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox38_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox38.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(37).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox39_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox39.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(38).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox40_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox40.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(39).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox41_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox41.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(40).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox42_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox42.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(41).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox43_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox43.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(42).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox44_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox44.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(43).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox45_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox45.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(44).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox46_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox46.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(45).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox47_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox47.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(46).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox48_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox48.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(47).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox49_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox49.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(48).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox50_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox50.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(49).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox51_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox51.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(50).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox52_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox52.MouseEnter
    If sg_reading_mode Then Exit Sub
    ' Boxes 23 to 78 make 56 Minor Arcana handlers and boxes 1 to 22 make 22 Major ones, 78 in
    ' all, which matches the highest index read, 77.
    txt_user_msg.Text = clean_string(pack_array(51).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox53_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox53.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(52).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox54_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox54.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(53).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox55_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox55.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(54).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox56_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox56.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(55).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox57_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox57.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(56).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox58_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox58.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(57).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox59_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox59.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(58).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox60_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox60.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(59).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox61_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox61.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(60).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox62_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox62.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(61).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox63_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox63.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(62).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox64_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox64.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(63).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox65_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox65.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(64).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox66_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox66.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(65).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox67_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox67.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(66).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox68_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox68.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(67).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox69_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox69.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(68).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox70_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox70.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(69).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox71_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox71.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(70).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox72_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox72.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(71).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox73_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox73.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(72).sg_cardname) & "  -  Minor Arcana"
  End Sub

  Private Sub PictureBox74_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox74.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(73).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox75_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox75.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(74).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox76_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox76.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(75).sg_cardname) & "  -  Minor Arcana"
  End Sub
  Private Sub PictureBox77_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox77.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(76).sg_cardname) & "  -  Minor Arcana"
  End Sub
  ''' <summary>
  ''' This is the highest index read, 77, so pack_array needs at least 78 entries before any card
  ''' can be hovered. Otherwise this handler raises an IndexOutOfRangeException.
  ''' </summary>
  Private Sub PictureBox78_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox78.MouseEnter
    If sg_reading_mode Then Exit Sub
    txt_user_msg.Text = clean_string(pack_array(77).sg_cardname) & "  -  Minor Arcana"
  End Sub
#End Region

  ''' <summary>
  ''' Resizing is refused during a reading, so the layout cannot change under cards that are already
  ''' dealt.
  ''' </summary>
  Private Sub btn_max_Click(sender As System.Object, e As System.EventArgs) Handles btn_max.Click
    ' Exit Sub leaves the size and Top as they are and skips resize_form, so clicks during a
    ' reading have no visible effect.
    If sg_reading_mode Then Exit Sub

    ' Height must be set before Width, because the next line reads Me.Height back. If the form
    ' clamps the height, the width follows the clamped value.
    Me.Height = screen_height
    ' Width comes from height alone at a fixed 1.34 ratio, and screen width is not consulted. For
    ' example, a 1080 pixel height gives 1080 * 1.34 = 1447.2, which CInt rounds to 1447.
    Me.Width = CInt(Me.Height * 1.34)
    ' Only the top edge is moved, so the form keeps its current left position.
    Me.Top = 0

    ' resize_form runs after the new size is in place, so it sees the final Height and Width.
    resize_form()
  End Sub

  ''' <summary>
  ''' Only the 0.8 factor differs from btn_max_Click. Height is still set first, and width is still
  ''' derived from the height read back.
  ''' </summary>
  Private Sub btn_80percent_Click(sender As System.Object, e As System.EventArgs) Handles btn_80percent.Click
    ' This uses the same reading-mode guard as the full-height button.
    If sg_reading_mode Then Exit Sub

    ' At 80 percent, a 1080 pixel screen gives CInt(864.0) = 864 for the height. The width is then
    ' CInt(864 * 1.34) = CInt(1157.76) = 1158.
    Me.Height = CInt(screen_height * 0.8)
    ' Width comes from the already rounded height. For example, a 1050 pixel screen gives a height
    ' of CInt(840.0) = 840 and a width of CInt(1125.6) = 1126.
    Me.Width = CInt(Me.Height * 1.34)
    ' Top is reset even though the form is shorter than the screen, so this button also moves the
    ' form up to the top edge.
    Me.Top = 0

    ' resize_form again runs last, so it lays out the controls for the final 80 percent size.
    resize_form()
  End Sub

  ''' <summary>
  ''' This handler has no reading-mode guard, so the options window can be opened during a reading.
  ''' set_controls is then called with sg_security_locked regardless.
  ''' </summary>
  Private Sub btn_options_Click(sender As System.Object, e As System.EventArgs) Handles btn_options.Click

    ' frm_options.btn_close_Click hides the options form and calls
    ' set_controls(sg_reading_mode_off). Each open here therefore relies on that close to give the
    ' main window back its controls.
    Call set_controls(sg_security_locked) '-- do this first as disabling may override viewing
    '-- pass current location of main frm center to help line up options frm
    frm_options.Left = Me.Left + panel_main_control.Left
    ' For example, a form at Left 100, Top 50 with the panel at 20, 30 puts the options form at
    ' 120, 80. The panel offsets are client coordinates added to the form's outer corner.
    frm_options.Top = Me.Top + panel_main_control.Top
    ' Show is modeless, so the main form stays usable while options are open. frm_options is the
    ' Visual Basic default instance, so repeated clicks reuse one form rather than opening copies.
    frm_options.Show()
  End Sub

  ''' <summary>
  ''' Help and the deck link have no reading-mode check and work during a reading.
  ''' </summary>
  Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
    ' The file is opened through its shell association, normally the default browser. archive_path
    ' is expected without a trailing slash. If the file cannot be opened, Process.Start
    ' throws, and nothing here catches it.
    Process.Start("explorer.exe", archive_path & "/help.html")
  End Sub

  ''' <summary>
  ''' Like btn_help_Click, this passes its target as an argument to explorer.exe rather than
  ''' starting it directly.
  ''' </summary>
  Private Sub lbl_deck_link_Click(sender As System.Object, e As System.EventArgs) Handles lbl_deck_link.Click
    ' deck_url is handed to the shell as is, so the default browser opens it. If the shell cannot
    ' open it, the exception reaches this click handler uncaught.
    Process.Start("explorer.exe", deck_url)
  End Sub
End Class
