''' <summary>
''' Shows the details of one card chosen from 78 buttons and lets the user keep a personal note for
''' each card. Each button handler writes a fixed index from 0 to 77 into txt_cardnum and passes the
''' parsed value to show_card_details, so txt_cardnum is the shared record of which card is current.
''' When txt_user_note loses focus, the note is written to user.tsu under user_path, keyed by that
''' same index, and the user interpretations are then reloaded. A supervisory timer shows or hides
''' each label and text box pair depending on whether the box holds more than one character. The
''' form is only ever hidden, never closed, so the selected index and the field contents carry over
''' to the next Show.
''' </summary>
Public Class frm_carddetails

    ''' <summary>
    ''' btn_card1 maps to index 0.
    ''' </summary>
    Private Sub btn_card1_Click(sender As System.Object, e As System.EventArgs) Handles btn_card1.Click

        ' The index goes through the text box rather than straight into show_card_details because
        ' txt_user_note_LostFocus later reads txt_cardnum.Text to build the note key. CInt of a
        ' literal digit string like "0" cannot fail.
        txt_cardnum.Text = "0"
        ' txt_cardnum must be set before this call, not after, so that the box already names this
        ' card while show_card_details fills in the other fields.
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    ''' <summary>
    ''' The btn_card handlers use the button number minus one as the index, so btn_card2 gives 1 and
    ''' btn_card22 gives 21.
    ''' </summary>
    Private Sub btn_card2_Click(sender As System.Object, e As System.EventArgs) Handles btn_card2.Click

        txt_cardnum.Text = "1"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card3_Click(sender As System.Object, e As System.EventArgs) Handles btn_card3.Click

        txt_cardnum.Text = "2"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card4_Click(sender As System.Object, e As System.EventArgs) Handles btn_card4.Click

        txt_cardnum.Text = "3"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card5_Click(sender As System.Object, e As System.EventArgs) Handles btn_card5.Click

        txt_cardnum.Text = "4"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card6_Click(sender As System.Object, e As System.EventArgs) Handles btn_card6.Click

        txt_cardnum.Text = "5"
        ' btn_card6 stores "5", so a note typed while this card is shown is saved under the key
        ' "{5}".
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card7_Click(sender As System.Object, e As System.EventArgs) Handles btn_card7.Click

        txt_cardnum.Text = "6"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card8_Click(sender As System.Object, e As System.EventArgs) Handles btn_card8.Click

        txt_cardnum.Text = "7"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card9_Click(sender As System.Object, e As System.EventArgs) Handles btn_card9.Click

        txt_cardnum.Text = "8"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card10_Click(sender As System.Object, e As System.EventArgs) Handles btn_card10.Click

        txt_cardnum.Text = "9"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card11_Click(sender As System.Object, e As System.EventArgs) Handles btn_card11.Click

        txt_cardnum.Text = "10"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card12_Click(sender As System.Object, e As System.EventArgs) Handles btn_card12.Click

        txt_cardnum.Text = "11"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card13_Click(sender As System.Object, e As System.EventArgs) Handles btn_card13.Click

        txt_cardnum.Text = "12"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card14_Click(sender As System.Object, e As System.EventArgs) Handles btn_card14.Click

        txt_cardnum.Text = "13"
        ' btn_card14 gives 13. The text is the decimal form of the index, with no padding, so the
        ' note key is "{13}", not "{013}".
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card15_Click(sender As System.Object, e As System.EventArgs) Handles btn_card15.Click

        txt_cardnum.Text = "14"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card16_Click(sender As System.Object, e As System.EventArgs) Handles btn_card16.Click

        txt_cardnum.Text = "15"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card17_Click(sender As System.Object, e As System.EventArgs) Handles btn_card17.Click

        txt_cardnum.Text = "16"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card18_Click(sender As System.Object, e As System.EventArgs) Handles btn_card18.Click

        txt_cardnum.Text = "17"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card19_Click(sender As System.Object, e As System.EventArgs) Handles btn_card19.Click

        txt_cardnum.Text = "18"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card20_Click(sender As System.Object, e As System.EventArgs) Handles btn_card20.Click

        txt_cardnum.Text = "19"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card21_Click(sender As System.Object, e As System.EventArgs) Handles btn_card21.Click

        txt_cardnum.Text = "20"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_card22_Click(sender As System.Object, e As System.EventArgs) Handles btn_card22.Click

        ' 21 is the last index of the btn_card group. The next group continues at 22, so the
        ' groups never share an index.
        txt_cardnum.Text = "21"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    ''' <summary>
    ''' The cups group maps btn_cupsN to index 21 + N. btn_cups1 gives 22 and btn_cups14 gives 35,
    ''' covering 14 indices.
    ''' </summary>
    Private Sub btn_cups1_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups1.Click

        txt_cardnum.Text = "22"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups2_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups2.Click

        txt_cardnum.Text = "23"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups3_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups3.Click

        txt_cardnum.Text = "24"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups4_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups4.Click

        txt_cardnum.Text = "25"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups5_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups5.Click

        txt_cardnum.Text = "26"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups6_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups6.Click

        txt_cardnum.Text = "27"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups7_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups7.Click

        txt_cardnum.Text = "28"
        ' btn_cups7 gives 21 + 7 = 28.
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups8_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups8.Click

        txt_cardnum.Text = "29"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups9_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups9.Click

        txt_cardnum.Text = "30"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups10_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups10.Click

        txt_cardnum.Text = "31"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups11_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups11.Click

        txt_cardnum.Text = "32"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups12_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups12.Click

        txt_cardnum.Text = "33"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups13_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups13.Click

        txt_cardnum.Text = "34"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_cups14_Click(sender As System.Object, e As System.EventArgs) Handles btn_cups14.Click

        txt_cardnum.Text = "35"
        ' 35 is the last cups index. The wands group takes over at 36 with no gap.
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    ''' <summary>
    ''' The wands group maps btn_wandsN to index 35 + N. btn_wands1 gives 36 and btn_wands14 gives
    ''' 49.
    ''' </summary>
    Private Sub btn_wands1_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands1.Click

        txt_cardnum.Text = "36"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands2_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands2.Click

        txt_cardnum.Text = "37"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands3_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands3.Click

        txt_cardnum.Text = "38"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands4_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands4.Click

        txt_cardnum.Text = "39"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands5_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands5.Click

        txt_cardnum.Text = "40"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands6_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands6.Click

        txt_cardnum.Text = "41"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands7_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands7.Click

        txt_cardnum.Text = "42"
        ' btn_wands7 gives 35 + 7 = 42.
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands8_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands8.Click

        txt_cardnum.Text = "43"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands9_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands9.Click

        txt_cardnum.Text = "44"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands10_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands10.Click

        txt_cardnum.Text = "45"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands11_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands11.Click

        txt_cardnum.Text = "46"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands12_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands12.Click

        txt_cardnum.Text = "47"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands13_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands13.Click

        txt_cardnum.Text = "48"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_wands14_Click(sender As System.Object, e As System.EventArgs) Handles btn_wands14.Click

        txt_cardnum.Text = "49"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    ''' <summary>
    ''' The pents group maps btn_pentsN to index 49 + N. btn_pents1 gives 50 and btn_pents14 gives
    ''' 63.
    ''' </summary>
    Private Sub btn_pents1_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents1.Click

        txt_cardnum.Text = "50"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    Private Sub btn_pents2_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents2.Click

        txt_cardnum.Text = "51"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents3_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents3.Click

        txt_cardnum.Text = "52"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents4_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents4.Click

        txt_cardnum.Text = "53"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents5_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents5.Click

        txt_cardnum.Text = "54"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents6_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents6.Click

        txt_cardnum.Text = "55"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents7_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents7.Click

        txt_cardnum.Text = "56"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    Private Sub btn_pents8_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents8.Click

        txt_cardnum.Text = "57"
        ' btn_pents8 gives 49 + 8 = 57.
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents9_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents9.Click

        txt_cardnum.Text = "58"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents10_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents10.Click

        txt_cardnum.Text = "59"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents11_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents11.Click

        txt_cardnum.Text = "60"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents12_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents12.Click

        txt_cardnum.Text = "61"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents13_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents13.Click

        txt_cardnum.Text = "62"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_pents14_Click(sender As System.Object, e As System.EventArgs) Handles btn_pents14.Click

        txt_cardnum.Text = "63"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    ''' <summary>
    ''' The swords group maps btn_swordsN to index 63 + N. btn_swords1 gives 64 and btn_swords14
    ''' gives 77.
    ''' </summary>
    Private Sub btn_swords1_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords1.Click

        txt_cardnum.Text = "64"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords2_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords2.Click

        txt_cardnum.Text = "65"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords3_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords3.Click

        txt_cardnum.Text = "66"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords4_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords4.Click

        txt_cardnum.Text = "67"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords5_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords5.Click

        txt_cardnum.Text = "68"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords6_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords6.Click

        txt_cardnum.Text = "69"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords7_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords7.Click

        txt_cardnum.Text = "70"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords8_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords8.Click

        txt_cardnum.Text = "71"
        ' btn_swords8 gives 63 + 8 = 71.
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    Private Sub btn_swords9_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords9.Click

        txt_cardnum.Text = "72"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords10_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords10.Click

        txt_cardnum.Text = "73"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords11_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords11.Click

        txt_cardnum.Text = "74"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords12_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords12.Click

        txt_cardnum.Text = "75"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub

    Private Sub btn_swords13_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords13.Click

        txt_cardnum.Text = "76"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    Private Sub btn_swords14_Click(sender As System.Object, e As System.EventArgs) Handles btn_swords14.Click

        ' 77 is the highest index any button produces. Across 22 + 4 × 14 = 78 buttons the indices
        ' run 0 to 77 with no gaps or repeats, so each button has its own note key.
        txt_cardnum.Text = "77"
        show_card_details(CInt(txt_cardnum.Text))

    End Sub


    ''' <summary>
    ''' Runs on every loss of focus, whether or not the note text changed, so each time the user
    ''' leaves the box the entry is written again. The key is built from txt_cardnum's current text,
    ''' so the note lands under whichever card a button last selected. After btn_wands3, for
    ''' example, the key is "{38}". A CR LF pair is appended after the note text.
    ''' </summary>
    Private Sub txt_user_note_LostFocus(sender As Object, e As System.EventArgs) Handles txt_user_note.LostFocus

        ' write change to file  - overwrites
        write_sg_inistring(user_path & "/user.tsu", "{" & txt_cardnum.Text & "}", txt_user_note.Text & vbCr & vbLf)

        ' Called only after the write, so the reload can see the entry just saved rather than the
        ' text it replaced.
        load_user_card_interpretations()

    End Sub


    ''' <summary>
    ''' Hide rather than Close keeps this instance and its field contents for the next Show.
    ''' ControlBox is off, so this button and btn_close are the only ways to dismiss the window.
    ''' </summary>
    Private Sub btn_finished_Click(sender As System.Object, e As System.EventArgs) Handles btn_finished.Click

        ' hides when finished 
        Me.Hide()
    End Sub


    Private Sub frm_carddetails_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move

    End Sub

    ''' <summary>
    ''' Does the same as btn_finished. Because the form is only hidden, txt_cardnum still names the
    ''' last selected card, so a later note edit is still keyed to that card.
    ''' </summary>
    Private Sub btn_close_Click(sender As System.Object, e As System.EventArgs) Handles btn_close.Click
        Me.Hide()
    End Sub


    ''' <summary>
    ''' On each tick, checks four text boxes and sets each box and its label to the same visibility.
    ''' This way a pair appears or disappears according to whatever text is currently in the box,
    ''' within one tick of a change. Nothing here changes the text itself, so the tick only affects
    ''' layout.
    ''' </summary>
    Private Sub timer_supervisory_Tick(sender As System.Object, e As System.EventArgs) Handles timer_supervisory.Tick

        ' The test is length greater than 1, so a single character counts as empty. "x" hides the
        ' pair, "ab" shows it, and an empty box gives Len 0 and hides it.
        If Len(txt_element.Text) > 1 Then ' there is text to see 

            ' The label and its box are always switched together, so a heading never appears
            ' without its text or the other way round.
            lbl_element.Visible = True
            txt_element.Visible = True

        Else

            txt_element.Visible = False
            lbl_element.Visible = False

        End If


        ' Same rule for the astrology sign pair: more than one character shows it, and one or none
        ' hides it.
        If Len(txt_astro_sign.Text) > 1 Then ' there is text to see 

            lbl_astrology_sign.Visible = True
            txt_astro_sign.Visible = True


        Else ' no text

            ' Hidden controls keep their text, so if a later card fills txt_astro_sign, the next
            ' tick shows the pair again.
            txt_astro_sign.Visible = False
            lbl_astrology_sign.Visible = False

        End If


        ' Same rule for the planets pair. In this branch the box is set before its label, but both
        ' are set inside the same tick, so the order makes no visible difference.
        If Len(txt_planets.Text) > 1 Then ' there is text to see 

            txt_planets.Visible = True
            lbl_astrology_planet.Visible = True

        Else

            txt_planets.Visible = False
            lbl_astrology_planet.Visible = False

        End If

        ' Same rule for the numerology pair. A single digit such as "7" is hidden under this test,
        ' while a two-character value such as "10" is shown.
        If Len(txt_numerology.Text) > 1 Then ' there is text to see 

            lbl_numerology.Visible = True
            txt_numerology.Visible = True


        Else

            ' Each of the four pairs is decided on its own. One pair being hidden does not affect
            ' whether the others are shown.
            txt_numerology.Visible = False
            lbl_numerology.Visible = False

        End If

    End Sub
End Class
