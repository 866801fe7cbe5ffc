''' <summary>
''' Holds the shared 78-entry card table and deck settings, and fills the card details form for one
''' card. load_and_populate_deck sets deck_path from the deck picked in the main form's combo box,
''' then runs the loaders and redraws the pack. show_card_details reads one pack_array entry and
''' copies its image, name, interpretations and user note into frm_carddetails. It then picks
''' element, sign, planet and numerology images and texts by matching the entry's strings against
''' fixed values. Because show_card_details builds its image path from deck_path and reads
''' pack_array, a deck must be loaded before any card details are shown.
''' </summary>
Module mdl_tarot_main

    ''' <summary>
    ''' One card's data. The symbol fields (element, astrosign, planet, numerical) are plain strings
    ''' that show_card_details compares against fixed literals, so any other spelling falls through
    ''' to its Case Else branch and that symbol stays blank.
    ''' </summary>
    Public Structure card_definition
        Public sg_imagefile As String
        Public sg_reversed_imagefile As String
        Public sg_cardname As String
        Public sg_cardshortname As String

        ''' <summary>
        ''' Index shared by interpretation_array_upright, interpretation_array_reversed and
        ''' interpretation_array_usernotes, so all three arrays must line up at the same position
        ''' for each card.
        ''' </summary>
        Public sg_interpretation_index As Integer

        Public sg_suit As String
        Public sg_element As String
        Public sg_planet As String
        Public sg_astrosign As String
        Public sg_numerical As String

        Public sg_wasdrawn As Boolean
        Public sg_reversed As Boolean
        Public sg_shuffle_chosen As Boolean
    End Structure

    ''' <summary>
    ''' Indices 0 to 77 give 78 cards, and every lookup in show_card_details indexes this array
    ''' directly.
    ''' </summary>
    Public pack_array(0 To 77) As card_definition

    ''' <summary>
    ''' The offsets are 14 apart, and swords_offset 63 plus 14 reaches 77, the last index of
    ''' pack_array.
    ''' </summary>
    Public Const cups_offset = 21
    Public Const wands_offset = 35
    Public Const pents_offset = 49
    Public Const swords_offset = 63

    Public selected_object As PictureBox

    Public deck_title As String
    Public deck_description As String
    Public deck_url As String

    ''' <summary>
    ''' Fills and shows frm_carddetails for pack_array(cardNum), so cardNum must be between 0 and 77
    ''' or the array access throws. No Try block surrounds the work, so a missing image file makes
    ''' Image.FromFile throw before the cursor is restored at the end.
    ''' </summary>
    Public Sub show_card_details(ByVal cardNum As Integer)
        'send card info to card details form

        If license_status = 2 Then
            ' The license check runs before any reading mode check, so this state blocks the
            ' details form whatever the mode is.
            Exit Sub
        End If

        ' These five reading modes return here, before the details form is shown.
        If sg_reading_mode = sg_reading_mode_on Then
            Exit Sub
        End If
        If sg_reading_mode = sg_reading_mode_shuffling Then
            Exit Sub
        End If
        If sg_reading_mode = sg_reading_mode_deciding Then
            Exit Sub
        End If
        If sg_reading_mode = sg_reading_mode_picking Then
            Exit Sub
        End If
        If sg_reading_mode = sg_security_locked Then
            Exit Sub
        End If

        ' The wait cursor is set only after every early exit, so a blocked call leaves the cursor
        ' alone. It is reset only by the last line of this method.
        frm_Main.Cursor = Cursors.WaitCursor

        ' cardNum is converted to text here, which lets the details form read back which card it
        ' is showing.
        frm_carddetails.txt_cardnum.Text = cardNum

        ' The same form instance is shown first and then refilled, so each call overwrites
        ' whatever the previous card left in it.
        frm_carddetails.Show()
        Dim imglocation As String

        ' deck_path already ends with a slash, so sg_imagefile is appended with no separator.
        imglocation = deck_path & pack_array(cardNum).sg_imagefile

        ' The old image is kept until the new one is assigned and only then disposed, so the box
        ' never holds a disposed image. Image.FromFile keeps its file open until the image is
        ' disposed, and disposing here releases that handle for each card viewed.
        Dim previous_image As Image = frm_carddetails.card_zoombox.Image
        frm_carddetails.card_zoombox.Image = Image.FromFile(imglocation)
        If previous_image IsNot Nothing Then previous_image.Dispose()
        ' The name goes through clean_string before UCase, so the label always shows the cleaned
        ' name in capitals.
        frm_carddetails.txt_card_name_label.Text = UCase(clean_string(pack_array(cardNum).sg_cardname))
        ' Upright and reversed texts use the same index and are joined by two line breaks, which
        ' leaves one blank line between them.
        frm_carddetails.txt_interpretation.Text = interpretation_array_upright(pack_array(cardNum).sg_interpretation_index) _
            & vbNewLine & vbNewLine & interpretation_array_reversed(pack_array(cardNum).sg_interpretation_index)

        ' Unlike the interpretation texts, the user note is passed through ToString before it is
        ' placed in the box.
        frm_carddetails.txt_user_note.Text = interpretation_array_usernotes(pack_array(cardNum).sg_interpretation_index).ToString

        ' Each symbol box is made visible again before its Select, because Case Else hides it.
        ' Without this reset, a card with no element would leave the box hidden for every later
        ' card.
        frm_carddetails.PictureBox_element.Visible = True
        ' Only these four element names load an image. Any other value, including an empty string,
        ' hides the box and clears its text.
        Select Case pack_array(cardNum).sg_element

            Case "Fire"
                ' elements_path has no trailing slash, so each file name here starts with one.
                frm_carddetails.PictureBox_element.Image = Drawing.Image.FromFile(elements_path & "/fire.jpg")
                frm_carddetails.txt_element.Text = tsg_definitions.sg_fire

            Case "Air"
                frm_carddetails.PictureBox_element.Image = Drawing.Image.FromFile(elements_path & "/air.jpg")
                frm_carddetails.txt_element.Text = tsg_definitions.sg_air

            Case "Water"
                frm_carddetails.PictureBox_element.Image = Drawing.Image.FromFile(elements_path & "/water.jpg")
                frm_carddetails.txt_element.Text = tsg_definitions.sg_water

            Case "Earth"
                frm_carddetails.PictureBox_element.Image = Drawing.Image.FromFile(elements_path & "/earth.jpg")
                frm_carddetails.txt_element.Text = tsg_definitions.sg_earth

            Case Else
                frm_carddetails.PictureBox_element.Visible = False
                frm_carddetails.txt_element.Text = ""

        End Select

        ' Besides the twelve signs, four group values are accepted. They are written in lower
        ' case, such as "fire signs", unlike the capitalised "Fire Planets" in the planet list,
        ' and the card data has to match each spelling exactly.
        frm_carddetails.PictureBox_sign.Visible = True
        ' Sign images are .png files in signs_path, while element and planet images are .jpg
        ' files.
        Select Case pack_array(cardNum).sg_astrosign

            Case "Aquarius"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/aquarius.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_aquarius

            Case "Aries"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/aries.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_aries

            Case "Libra"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/libra.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_libra

            Case "Virgo"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/virgo.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_virgo

            Case "Cancer"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/cancer.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_cancer

            Case "Leo"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/leo.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_leo

            Case "Taurus"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/taurus.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_taurus

            Case "Gemini"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/gemini.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_gemini

            Case "Pisces"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/pisces.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_pisces

            Case "Capricorn"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/capricorn.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_capricorn

            Case "Scorpio"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/scorpio.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_scorpio

            Case "Sagittarius"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/sagittarius.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_sagittarius

            Case "fire signs"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/fire_signs.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_fire_signs

            Case "earth signs"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/earth_signs.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_earth_signs

            Case "air signs"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/air_signs.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_air_signs

            Case "water signs"
                frm_carddetails.PictureBox_sign.Image = Drawing.Image.FromFile(signs_path & "/water_signs.png")
                frm_carddetails.txt_astro_sign.Text = tsg_definitions.sg_water_signs

            Case Else
                frm_carddetails.PictureBox_sign.Visible = False
                frm_carddetails.txt_astro_sign.Text = ""

        End Select

        ' Visibility is reset for the same reason as the element box. The list also accepts Chiron
        ' and four element planet groups.
        frm_carddetails.PictureBox_planet.Visible = True
        ' For example, a card whose planet is "Mars" loads planets_path & "/mars.jpg" and the
        ' sg_mars text, while a card with "mars" in lower case matches nothing and hides the box.
        Select Case pack_array(cardNum).sg_planet
            Case "Moon"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/moon.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_moon

            Case "Sun"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/sun.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_sun

            Case "Mercury"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/mercury.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_mercury

            Case "Venus"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/venus.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_venus

            Case "Mars"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/mars.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_mars

            Case "Jupiter"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/jupiter.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_jupiter

            Case "Saturn"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/saturn.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_saturn

            Case "Uranus"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/uranus.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_uranus

            Case "Neptune"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/neptune.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_neptune

            Case "Pluto"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/pluto.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_pluto

            Case "Chiron"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/chiron.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_chiron

            Case "Fire Planets"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/fire_planets.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_fire_planets

            Case "Air Planets"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/air_planets.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_air_planets

            Case "Earth Planets"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/earth_planets.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_earth_planets

            Case "Water Planets"
                frm_carddetails.PictureBox_planet.Image = Drawing.Image.FromFile(planets_path & "/water_planets.jpg")
                frm_carddetails.txt_planets.Text = tsg_definitions.sg_water_planets

            Case Else
                frm_carddetails.PictureBox_planet.Visible = False
                frm_carddetails.txt_planets.Text = ""

        End Select

        ' Numerology has only text and no picture box, so Case Else just clears the text. That
        ' stops the previous card's numerology from showing on a card that has none.
        Select Case pack_array(cardNum).sg_numerical
            Case "0"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_0
            Case "1"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_1
            Case "2"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_2
            Case "3"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_3
            Case "4"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_4
            Case "5"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_5
            Case "6"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_6
            Case "7"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_7
            Case "8"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_8
            Case "9"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_9
            Case "10"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_10

                'court card defininitions
            Case "page"
                ' Court names carry on the numbering after 10: page, knight, queen and king go to
                ' sg_11, sg_12, sg_13 and sg_14.
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_11
            Case "knight"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_12
            Case "queen"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_13
            Case "king"
                frm_carddetails.txt_numerology.Text = tsg_definitions.sg_14
            Case Else
                frm_carddetails.txt_numerology.Text = ""

        End Select

        ' This is reached only if every image load above succeeded.
        frm_Main.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds everything for the deck chosen in combo_select_deck. The locked and off states
    ''' bracket the loading.
    ''' </summary>
    Public Sub load_and_populate_deck()
        ' Neither this cursor change nor the locked state is protected by a Try block. An
        ' exception in any loader leaves the wait cursor on and the controls locked.
        frm_Main.Cursor = Cursors.WaitCursor

        ' The controls are locked before deck_path changes and the arrays are rebuilt, and they
        ' stay locked until show_pack has finished.
        set_controls(sg_security_locked)

        ' For example, a deck_root_path of root and a selected deck of Classic give root/Classic/.
        ' The trailing slash is relied on when image files are appended.
        deck_path = deck_root_path & "/" & frm_Main.combo_select_deck.Text & "/"

        ' All five steps run after deck_path points to the new deck. pack_array is reloaded first,
        ' and reset_reading_cards and show_pack run only after the card, definition and
        ' interpretation loads.
        load_card_array()
        load_definitions()
        load_card_interpretations()
        reset_reading_cards()
        show_pack()

        ' Unlocking is the last step, and it leaves the controls in the reading-off state whatever
        ' mode was active before the reload.
        set_controls(sg_reading_mode_off)

        ' The cursor is restored only after the controls are unlocked, so the wait cursor covers
        ' the whole rebuild.
        frm_Main.Cursor = Cursors.Default
    End Sub

End Module
