' Fills the card picture boxes on three forms from the deck currently selected: show_pack draws
' the whole pack on frm_Main and labels the card buttons on frm_carddetails, while
' reset_reading_cards turns the reading boxes on frm_reading face down. Neither sub keeps state of
' its own. Both read the shared deck_path, and show_pack also reads pack_array, so those must be
' filled before either sub runs. init calls reset_reading_cards only after load_and_populate_deck
' has run.
Imports System.IO

''' <summary>
''' The module holds no fields. Every value it uses comes from the module-level globals and the
''' default form instances, so these subs act on whichever deck and forms are current when they are
''' called.
''' </summary>
Module mdl_image_control
    ''' <summary>
    ''' pack_array must hold at least 78 entries. Index n goes to PictureBox(n+1), so entry 0 shows
    ''' in PictureBox1 and entry 77 in PictureBox78. deck_path is joined to each file name with no
    ''' separator added, so deck_path has to end with a slash. Image.FromFile throws if a file
    ''' is missing or is not a readable image. Nothing here catches that, so one bad file stops the
    ''' run at that box, and the boxes after it keep whatever they showed before. Image.FromFile
    ''' also keeps each file locked while its image is in use, so the deck's image files cannot be
    ''' replaced or deleted while they are shown.
    ''' </summary>
    Public Sub show_pack()

        ' The mapping is purely positional, with box number always equal to index plus one.
        ' Reordering pack_array therefore reorders what appears on screen; no card is looked up by
        ' name or file.
        With frm_Main
            ' The file name is used exactly as stored in sg_imagefile. A name that already holds a
            ' folder part is simply appended to deck_path, so it resolves below the deck folder.
            .PictureBox1.Image = Image.FromFile(deck_path + pack_array(0).sg_imagefile)
            .PictureBox2.Image = Image.FromFile(deck_path + pack_array(1).sg_imagefile)
            .PictureBox3.Image = Image.FromFile(deck_path + pack_array(2).sg_imagefile)
            .PictureBox4.Image = Image.FromFile(deck_path + pack_array(3).sg_imagefile)
            .PictureBox5.Image = Image.FromFile(deck_path + pack_array(4).sg_imagefile)
            .PictureBox6.Image = Image.FromFile(deck_path + pack_array(5).sg_imagefile)
            .PictureBox7.Image = Image.FromFile(deck_path + pack_array(6).sg_imagefile)
            .PictureBox8.Image = Image.FromFile(deck_path + pack_array(7).sg_imagefile)
            .PictureBox9.Image = Image.FromFile(deck_path + pack_array(8).sg_imagefile)
            .PictureBox10.Image = Image.FromFile(deck_path + pack_array(9).sg_imagefile)
            .PictureBox11.Image = Image.FromFile(deck_path + pack_array(10).sg_imagefile)
            .PictureBox12.Image = Image.FromFile(deck_path + pack_array(11).sg_imagefile)
            .PictureBox13.Image = Image.FromFile(deck_path + pack_array(12).sg_imagefile)
            .PictureBox14.Image = Image.FromFile(deck_path + pack_array(13).sg_imagefile)
            .PictureBox15.Image = Image.FromFile(deck_path + pack_array(14).sg_imagefile)
            .PictureBox16.Image = Image.FromFile(deck_path + pack_array(15).sg_imagefile)
            .PictureBox17.Image = Image.FromFile(deck_path + pack_array(16).sg_imagefile)
            .PictureBox18.Image = Image.FromFile(deck_path + pack_array(17).sg_imagefile)
            .PictureBox19.Image = Image.FromFile(deck_path + pack_array(18).sg_imagefile)
            .PictureBox20.Image = Image.FromFile(deck_path + pack_array(19).sg_imagefile)
            .PictureBox21.Image = Image.FromFile(deck_path + pack_array(20).sg_imagefile)
            .PictureBox22.Image = Image.FromFile(deck_path + pack_array(21).sg_imagefile)
            .PictureBox23.Image = Image.FromFile(deck_path + pack_array(22).sg_imagefile)
            .PictureBox24.Image = Image.FromFile(deck_path + pack_array(23).sg_imagefile)
            .PictureBox25.Image = Image.FromFile(deck_path + pack_array(24).sg_imagefile)
            .PictureBox26.Image = Image.FromFile(deck_path + pack_array(25).sg_imagefile)
            .PictureBox27.Image = Image.FromFile(deck_path + pack_array(26).sg_imagefile)
            .PictureBox28.Image = Image.FromFile(deck_path + pack_array(27).sg_imagefile)
            .PictureBox29.Image = Image.FromFile(deck_path + pack_array(28).sg_imagefile)
            .PictureBox30.Image = Image.FromFile(deck_path + pack_array(29).sg_imagefile)
            .PictureBox31.Image = Image.FromFile(deck_path + pack_array(30).sg_imagefile)
            .PictureBox32.Image = Image.FromFile(deck_path + pack_array(31).sg_imagefile)
            .PictureBox33.Image = Image.FromFile(deck_path + pack_array(32).sg_imagefile)
            .PictureBox34.Image = Image.FromFile(deck_path + pack_array(33).sg_imagefile)
            .PictureBox35.Image = Image.FromFile(deck_path + pack_array(34).sg_imagefile)
            .PictureBox36.Image = Image.FromFile(deck_path + pack_array(35).sg_imagefile)
            .PictureBox37.Image = Image.FromFile(deck_path + pack_array(36).sg_imagefile)
            .PictureBox38.Image = Image.FromFile(deck_path + pack_array(37).sg_imagefile)
            .PictureBox39.Image = Image.FromFile(deck_path + pack_array(38).sg_imagefile)
            .PictureBox40.Image = Image.FromFile(deck_path + pack_array(39).sg_imagefile)
            .PictureBox41.Image = Image.FromFile(deck_path + pack_array(40).sg_imagefile)
            .PictureBox42.Image = Image.FromFile(deck_path + pack_array(41).sg_imagefile)
            .PictureBox43.Image = Image.FromFile(deck_path + pack_array(42).sg_imagefile)
            .PictureBox44.Image = Image.FromFile(deck_path + pack_array(43).sg_imagefile)
            .PictureBox45.Image = Image.FromFile(deck_path + pack_array(44).sg_imagefile)
            .PictureBox46.Image = Image.FromFile(deck_path + pack_array(45).sg_imagefile)
            .PictureBox47.Image = Image.FromFile(deck_path + pack_array(46).sg_imagefile)
            .PictureBox48.Image = Image.FromFile(deck_path + pack_array(47).sg_imagefile)
            .PictureBox49.Image = Image.FromFile(deck_path + pack_array(48).sg_imagefile)
            .PictureBox50.Image = Image.FromFile(deck_path + pack_array(49).sg_imagefile)
            .PictureBox51.Image = Image.FromFile(deck_path + pack_array(50).sg_imagefile)
            .PictureBox52.Image = Image.FromFile(deck_path + pack_array(51).sg_imagefile)
            .PictureBox53.Image = Image.FromFile(deck_path + pack_array(52).sg_imagefile)
            .PictureBox54.Image = Image.FromFile(deck_path + pack_array(53).sg_imagefile)
            .PictureBox55.Image = Image.FromFile(deck_path + pack_array(54).sg_imagefile)
            .PictureBox56.Image = Image.FromFile(deck_path + pack_array(55).sg_imagefile)
            .PictureBox57.Image = Image.FromFile(deck_path + pack_array(56).sg_imagefile)
            .PictureBox58.Image = Image.FromFile(deck_path + pack_array(57).sg_imagefile)
            .PictureBox59.Image = Image.FromFile(deck_path + pack_array(58).sg_imagefile)
            .PictureBox60.Image = Image.FromFile(deck_path + pack_array(59).sg_imagefile)
            .PictureBox61.Image = Image.FromFile(deck_path + pack_array(60).sg_imagefile)
            .PictureBox62.Image = Image.FromFile(deck_path + pack_array(61).sg_imagefile)
            .PictureBox63.Image = Image.FromFile(deck_path + pack_array(62).sg_imagefile)
            .PictureBox64.Image = Image.FromFile(deck_path + pack_array(63).sg_imagefile)
            .PictureBox65.Image = Image.FromFile(deck_path + pack_array(64).sg_imagefile)
            .PictureBox66.Image = Image.FromFile(deck_path + pack_array(65).sg_imagefile)
            .PictureBox67.Image = Image.FromFile(deck_path + pack_array(66).sg_imagefile)
            .PictureBox68.Image = Image.FromFile(deck_path + pack_array(67).sg_imagefile)
            .PictureBox69.Image = Image.FromFile(deck_path + pack_array(68).sg_imagefile)
            .PictureBox70.Image = Image.FromFile(deck_path + pack_array(69).sg_imagefile)
            .PictureBox71.Image = Image.FromFile(deck_path + pack_array(70).sg_imagefile)
            .PictureBox72.Image = Image.FromFile(deck_path + pack_array(71).sg_imagefile)
            .PictureBox73.Image = Image.FromFile(deck_path + pack_array(72).sg_imagefile)
            .PictureBox74.Image = Image.FromFile(deck_path + pack_array(73).sg_imagefile)
            .PictureBox75.Image = Image.FromFile(deck_path + pack_array(74).sg_imagefile)
            .PictureBox76.Image = Image.FromFile(deck_path + pack_array(75).sg_imagefile)
            .PictureBox77.Image = Image.FromFile(deck_path + pack_array(76).sg_imagefile)
            ' This is the last box filled, so entries past index 77 in pack_array are never read
            ' by this sub.
            .PictureBox78.Image = Image.FromFile(deck_path + pack_array(77).sg_imagefile)
        End With

        ' The button labels are set only after all 78 images have loaded. If any load throws, this
        ' block is skipped and the buttons keep their old text.
        With frm_carddetails
            ' Only entries 0 to 21 get a button, btn_card1 to btn_card22, in the same
            ' index-plus-one order as the picture boxes. For example, pack_array(21) labels
            ' btn_card22, and entries 22 onward have no button here.
            .btn_card1.Text = pack_array(0).sg_cardshortname
            .btn_card2.Text = pack_array(1).sg_cardshortname
            .btn_card3.Text = pack_array(2).sg_cardshortname
            .btn_card4.Text = pack_array(3).sg_cardshortname
            .btn_card5.Text = pack_array(4).sg_cardshortname
            .btn_card6.Text = pack_array(5).sg_cardshortname
            .btn_card7.Text = pack_array(6).sg_cardshortname
            .btn_card8.Text = pack_array(7).sg_cardshortname
            .btn_card9.Text = pack_array(8).sg_cardshortname
            .btn_card10.Text = pack_array(9).sg_cardshortname
            .btn_card11.Text = pack_array(10).sg_cardshortname
            .btn_card12.Text = pack_array(11).sg_cardshortname
            .btn_card13.Text = pack_array(12).sg_cardshortname
            .btn_card14.Text = pack_array(13).sg_cardshortname
            .btn_card15.Text = pack_array(14).sg_cardshortname
            .btn_card16.Text = pack_array(15).sg_cardshortname
            .btn_card17.Text = pack_array(16).sg_cardshortname
            .btn_card18.Text = pack_array(17).sg_cardshortname
            .btn_card19.Text = pack_array(18).sg_cardshortname
            .btn_card20.Text = pack_array(19).sg_cardshortname
            .btn_card21.Text = pack_array(20).sg_cardshortname
            .btn_card22.Text = pack_array(21).sg_cardshortname
        End With


    End Sub
    ''' <summary>
    ''' Face-down reset for the reading layout. Only the file's existence is checked first. If
    ''' card_back.jpg exists but cannot be read as an image, Image.FromFile throws on the first box
    ''' and nothing here catches it.
    ''' </summary>
    Public Sub reset_reading_cards()
        With frm_reading
            ' The path is built the same way as in show_pack. If deck_path lacked its trailing
            ' slash, the check would look for a file such as "...deckcard_back.jpg", fail, and
            ' show the message below instead of loading.
            If File.Exists(deck_path + "card_back.jpg") Then
                ' Each box loads the file separately, so twelve distinct Image objects are created
                ' rather than one shared image. Each of them holds the back image file while it is
                ' displayed.
                .PictureBox1.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox2.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox3.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox4.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox5.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox6.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox7.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox8.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox9.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox10.Image = Image.FromFile(deck_path + "card_back.jpg")
                .PictureBox11.Image = Image.FromFile(deck_path + "card_back.jpg")
                ' Only PictureBox1 to PictureBox12 on frm_reading are reset. Any other boxes on
                ' that form keep whatever they showed.
                .PictureBox12.Image = Image.FromFile(deck_path + "card_back.jpg")

            Else
                ' The message names the full path it tried, which shows at once whether deck_path
                ' is wrong. In this case no box is changed, the caller gets no signal, and init
                ' carries on with the next step after the box is closed.
                MsgBox("Can not find " + deck_path + "card_back.jpg", MsgBoxStyle.Critical, "missing image")
            End If


        End With
    End Sub
End Module
