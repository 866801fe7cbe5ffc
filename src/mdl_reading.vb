''' <summary>
''' Records the cards a user picks from frm_Main's 78 card slots while the reading mode is picking.
''' Each pick is stored in reading_array, its upright or reversed image is shown in the frm_reading
''' picture box for its position, and its slot on frm_Main is hidden. Once the pick count equals the
''' spread size, the controls switch to printing mode. reading_array_ptr is the only progress state;
''' nothing in this module sets it back to 0, so it must be 0 before a reading's first pick.
''' reset_card_visibility shows all 78 slots again but does not touch the picks or the reading
''' images.
''' </summary>
Module mdl_reading

    ''' <summary>
    ''' Holds 13 elements, indexes 0 to 12. The pointer is raised before each store, so picks fill
    ''' indexes 1 to 12 and index 0 is never written here.
    ''' </summary>
    Public reading_array(12) As Integer

    ''' <summary>
    ''' Number of picks so far and the index of the last card stored. It also selects which
    ''' frm_reading picture box receives the image: after the third pick it is 3, and PictureBox3
    ''' gets the card.
    ''' </summary>
    Public reading_array_ptr As Integer

    ''' <summary>
    ''' Restores the reversed-cards choice that frm_reading_options saves, to the flag and its check
    ''' box. With nothing saved yet, reversed cards stay off.
    ''' </summary>
    Public Sub load_reading_settings()
        ' Only the exact stored text "true" turns the flag on; any other stored value leaves
        ' reversed cards off.
        use_reversed = (get_user_setting("settings", "use_reversed", "false") = "true")
        ' The flag is copied to the check box here, not read back from it, so the box shows the
        ' saved choice when frm_reading_options opens.
        frm_reading_options.check_use_reversed.Checked = use_reversed
    End Sub

    ''' <summary>
    ''' SrcInt is the 0-based index of the clicked slot in the layout. It selects the entry in
    ''' shuffle_slot_array and the frm_Main picture box numbered SrcInt + 1.
    ''' </summary>
    Public Sub add_to_reading_array(SrcInt As Integer)
        Dim card_num As Integer
        ' Picks count only in the picking mode. In any other mode nothing is recorded, shown or
        ' hidden.
        If sg_reading_mode <> sg_reading_mode_picking Then Exit Sub
        ' The slot maps to a card number, which indexes pack_array for both the image file names
        ' and the reversed flag.
        card_num = shuffle_slot_array(SrcInt).card_number
        ' Raise the pointer before storing: with the pointer at 0, the first pick goes to
        ' reading_array(1), matching PictureBox1 below.
        reading_array_ptr = reading_array_ptr + 1
        ' A thirteenth pick would index past the end of reading_array and throw before any image
        ' is set or any slot is hidden.
        reading_array(reading_array_ptr) = card_num
        ' The pick position, not the card number, chooses the target box, so cards fill
        ' frm_reading in the order they are picked.
        Select Case reading_array_ptr
            Case 1
                ' The card's own sg_reversed flag decides between the reversed and the upright
                ' image file.
                If pack_array(card_num).sg_reversed = True Then
                    ' deck_path and the file name are joined with no separator, so one of them
                    ' must supply the slash. Image.FromFile keeps the image file open for as
                    ' long as the Image object lives.
                    frm_reading.PictureBox1.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    ' Upright image, used whenever sg_reversed is False.
                    frm_reading.PictureBox1.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            ' Cases 2 to 12 repeat case 1 for their own frm_reading box. A larger spread would
            ' need another case here and a larger reading_array.
            Case 2
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox2.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox2.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 3
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox3.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox3.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 4
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox4.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox4.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 5
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox5.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox5.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If

            ' Position 6 goes to PictureBox6; the same one-to-one mapping holds through position
            ' 12.
            Case 6
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox6.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox6.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If

            Case 7
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox7.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox7.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 8
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox8.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox8.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 9
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox9.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox9.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 10
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox10.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox10.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            Case 11
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox11.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox11.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If
            ' The last position that reading_array can hold.
            Case 12
                If pack_array(card_num).sg_reversed = True Then
                    frm_reading.PictureBox12.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_reversed_imagefile)
                Else
                    frm_reading.PictureBox12.Image = System.Drawing.Image.FromFile(deck_path & pack_array(card_num).sg_imagefile)
                End If

        End Select
        ' Hides the picked slot on frm_Main so the card leaves the layout. This runs after the
        ' image is loaded, so a failed image load leaves the slot visible.
        With frm_Main
            ' The box number is one higher than SrcInt: SrcInt 0 hides PictureBox1 and SrcInt 77
            ' hides PictureBox78. A value outside 0 to 77 matches no case and hides nothing.
            Select Case SrcInt
                Case 0
                    .PictureBox1.Visible = False
                Case 1
                    .PictureBox2.Visible = False
                Case 2
                    .PictureBox3.Visible = False
                Case 3
                    .PictureBox4.Visible = False
                Case 4
                    .PictureBox5.Visible = False
                Case 5
                    .PictureBox6.Visible = False
                Case 6
                    .PictureBox7.Visible = False
                Case 7
                    .PictureBox8.Visible = False
                Case 8
                    .PictureBox9.Visible = False
                Case 9
                    .PictureBox10.Visible = False
                Case 10
                    .PictureBox11.Visible = False
                Case 11
                    .PictureBox12.Visible = False
                Case 12
                    .PictureBox13.Visible = False
                Case 13
                    .PictureBox14.Visible = False
                Case 14
                    .PictureBox15.Visible = False
                Case 15
                    .PictureBox16.Visible = False
                Case 16
                    .PictureBox17.Visible = False
                Case 17
                    .PictureBox18.Visible = False
                Case 18
                    .PictureBox19.Visible = False
                Case 19
                    .PictureBox20.Visible = False
                Case 20
                    .PictureBox21.Visible = False
                Case 21
                    .PictureBox22.Visible = False
                Case 22
                    .PictureBox23.Visible = False
                Case 23
                    .PictureBox24.Visible = False
                Case 24
                    .PictureBox25.Visible = False
                Case 25
                    .PictureBox26.Visible = False
                Case 26
                    .PictureBox27.Visible = False
                Case 27
                    .PictureBox28.Visible = False
                Case 28
                    .PictureBox29.Visible = False
                Case 29
                    .PictureBox30.Visible = False
                Case 30
                    .PictureBox31.Visible = False
                Case 31
                    .PictureBox32.Visible = False
                Case 32
                    .PictureBox33.Visible = False
                Case 33
                    .PictureBox34.Visible = False
                Case 34
                    .PictureBox35.Visible = False
                Case 35
                    .PictureBox36.Visible = False
                Case 36
                    .PictureBox37.Visible = False
                Case 37
                    .PictureBox38.Visible = False
                Case 38
                    .PictureBox39.Visible = False
                Case 39
                    .PictureBox40.Visible = False
                Case 40
                    .PictureBox41.Visible = False
                Case 41
                    .PictureBox42.Visible = False
                Case 42
                    .PictureBox43.Visible = False
                Case 43
                    .PictureBox44.Visible = False
                Case 44
                    .PictureBox45.Visible = False
                Case 45
                    .PictureBox46.Visible = False
                Case 46
                    .PictureBox47.Visible = False
                Case 47
                    .PictureBox48.Visible = False
                Case 48
                    .PictureBox49.Visible = False
                Case 49
                    .PictureBox50.Visible = False
                Case 50
                    .PictureBox51.Visible = False
                Case 51
                    .PictureBox52.Visible = False
                Case 52
                    .PictureBox53.Visible = False
                Case 53
                    .PictureBox54.Visible = False
                Case 54
                    .PictureBox55.Visible = False
                Case 55
                    .PictureBox56.Visible = False
                Case 56
                    .PictureBox57.Visible = False
                Case 57
                    .PictureBox58.Visible = False
                Case 58
                    .PictureBox59.Visible = False
                Case 59
                    .PictureBox60.Visible = False
                Case 60
                    .PictureBox61.Visible = False
                Case 61
                    .PictureBox62.Visible = False
                Case 62
                    .PictureBox63.Visible = False
                Case 63
                    .PictureBox64.Visible = False
                Case 64
                    .PictureBox65.Visible = False
                Case 65
                    .PictureBox66.Visible = False
                Case 66
                    .PictureBox67.Visible = False
                Case 67
                    .PictureBox68.Visible = False
                Case 68
                    .PictureBox69.Visible = False
                Case 69
                    .PictureBox70.Visible = False
                Case 70
                    .PictureBox71.Visible = False
                Case 71
                    .PictureBox72.Visible = False
                Case 72
                    .PictureBox73.Visible = False
                Case 73
                    .PictureBox74.Visible = False
                Case 74
                    .PictureBox75.Visible = False
                Case 75
                    .PictureBox76.Visible = False
                Case 76
                    .PictureBox77.Visible = False
                Case 77
                    .PictureBox78.Visible = False
            End Select
        End With
        ' Shows progress against the spread size; for example, the second pick of a five-card
        ' spread shows "Picked 2 of 5".
        frm_Main.txt_user_msg.Text = "Picked " & CStr(reading_array_ptr) & " of " & CStr(mdl_spreads.spread_num_cards)
        ' The test is equality, so the printing mode is set once, on the pick that reaches the spread
        ' size. spread_num_cards must not exceed 12, since reading_array has no slot 13.
        If reading_array_ptr = mdl_spreads.spread_num_cards Then set_controls(sg_reading_mode_printing) : Exit Sub
    End Sub

    ''' <summary>
    ''' Makes all 78 slot boxes on frm_Main visible again, reversing every hide done in
    ''' add_to_reading_array. It does not change reading_array, reading_array_ptr or the images on
    ''' frm_reading, so those are reset separately for a new reading.
    ''' </summary>
    Public Sub reset_card_visibility()
        With frm_Main
            ' The boxes run from PictureBox1 to PictureBox78, the same set that
            ' add_to_reading_array hides for SrcInt 0 to 77.
            .PictureBox1.Visible = True
            .PictureBox2.Visible = True
            .PictureBox3.Visible = True
            .PictureBox4.Visible = True
            .PictureBox5.Visible = True
            .PictureBox6.Visible = True
            .PictureBox7.Visible = True
            .PictureBox8.Visible = True
            .PictureBox9.Visible = True
            .PictureBox10.Visible = True
            .PictureBox11.Visible = True
            .PictureBox12.Visible = True
            .PictureBox13.Visible = True
            .PictureBox14.Visible = True
            .PictureBox15.Visible = True
            .PictureBox16.Visible = True
            .PictureBox17.Visible = True
            .PictureBox18.Visible = True
            .PictureBox19.Visible = True
            .PictureBox20.Visible = True
            .PictureBox21.Visible = True
            .PictureBox22.Visible = True
            .PictureBox23.Visible = True
            .PictureBox24.Visible = True
            .PictureBox25.Visible = True
            .PictureBox26.Visible = True
            .PictureBox27.Visible = True
            .PictureBox28.Visible = True
            .PictureBox29.Visible = True
            .PictureBox30.Visible = True
            .PictureBox31.Visible = True
            .PictureBox32.Visible = True
            .PictureBox33.Visible = True
            .PictureBox34.Visible = True
            .PictureBox35.Visible = True
            .PictureBox36.Visible = True
            .PictureBox37.Visible = True
            .PictureBox38.Visible = True
            .PictureBox39.Visible = True
            .PictureBox40.Visible = True
            .PictureBox41.Visible = True
            .PictureBox42.Visible = True
            .PictureBox43.Visible = True
            .PictureBox44.Visible = True
            .PictureBox45.Visible = True
            .PictureBox46.Visible = True
            .PictureBox47.Visible = True
            .PictureBox48.Visible = True
            .PictureBox49.Visible = True
            .PictureBox50.Visible = True
            .PictureBox51.Visible = True
            .PictureBox52.Visible = True
            .PictureBox53.Visible = True
            .PictureBox54.Visible = True
            .PictureBox55.Visible = True
            .PictureBox56.Visible = True
            .PictureBox57.Visible = True
            .PictureBox58.Visible = True
            .PictureBox59.Visible = True
            .PictureBox60.Visible = True
            .PictureBox61.Visible = True
            .PictureBox62.Visible = True
            .PictureBox63.Visible = True
            .PictureBox64.Visible = True
            .PictureBox65.Visible = True
            .PictureBox66.Visible = True
            .PictureBox67.Visible = True
            .PictureBox68.Visible = True
            .PictureBox69.Visible = True
            .PictureBox70.Visible = True
            .PictureBox71.Visible = True
            .PictureBox72.Visible = True
            .PictureBox73.Visible = True
            .PictureBox74.Visible = True
            .PictureBox75.Visible = True
            .PictureBox76.Visible = True
            .PictureBox77.Visible = True
            ' The last box, paired with SrcInt 77 in add_to_reading_array.
            .PictureBox78.Visible = True
        End With
    End Sub

End Module
