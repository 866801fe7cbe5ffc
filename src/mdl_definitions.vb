''' <summary>
''' Loads the program's reference texts and the per-card data of a 78-card tarot deck from two
''' key-value files into shared module-level state. load_definitions opens definitions.tsg under
''' data_path through Load_sg_inifile and copies one text per brace-wrapped key into the single
''' tsg_definitions value. load_card_array first writes the fixed layout of pack_array: image file
''' names, suit and a provisional element. It then opens tarot_cards.tsd under deck_path with an
''' IniFile, reads the deck fields, sets the main form's caption and reads seven per-card sections
''' keyed card0 to card77. Neither procedure reads what the other writes, and each needs its path
''' variable set before it runs.
''' </summary>
Module mdl_definitions



#Region "Public Variables"
    ''' <summary>
    ''' Holds the definition texts that load_definitions reads, one String per key in
    ''' definitions.tsg. It is a Structure, so assigning tsg_definitions to another variable copies
    ''' every field, and changes made through that copy do not reach the module-level value.
    ''' </summary>
    Public Structure sg_definitions

        ''' <summary>
        ''' Every field is Nothing until load_definitions has run, so code that reads these texts
        ''' earlier gets Nothing.
        ''' </summary>
        Public sg_0, sg_1, sg_2, sg_3, sg_4, sg_5, sg_6, sg_7, sg_8, sg_9, sg_10, sg_11, sg_12, sg_13, sg_14, sg_aquarius, sg_aries, sg_libra,
            sg_virgo, sg_cancer, sg_leo, sg_taurus, sg_gemini, sg_pisces, sg_capricorn, sg_scorpio, sg_sagittarius, sg_fire_signs, sg_water_signs,
            sg_air_signs, sg_earth_signs, sg_moon, sg_sun, sg_mercury, sg_venus, sg_chiron, sg_mars, sg_jupiter, sg_saturn, sg_uranus, sg_neptune,
            sg_pluto, sg_fire_planets, sg_water_planets, sg_air_planets, sg_earth_planets, sg_fire, sg_water, sg_air, sg_earth, sg_major_arcana As String

    End Structure

    ''' <summary>
    ''' Being Public in a Module, this String can be reached by its bare name from any code in the
    ''' project, and it is Nothing until something assigns it.
    ''' </summary>
    Public str_ini_data As String
    ''' <summary>
    ''' This is the single shared copy that load_definitions fills. All readers see the values from
    ''' the most recent call.
    ''' </summary>
    Public tsg_definitions As sg_definitions

#End Region

#Region "Public Procedures"

    ''' <summary>
    ''' Reads the definition texts from definitions.tsg in data_path into tsg_definitions. Each call
    ''' assigns every field listed below again, so a second call replaces the earlier values.
    ''' </summary>
    Public Sub load_definitions()

        ' read_sg_inistring takes only a key, so the file has to be loaded here before any of the
        ' reads below. The slash is added here, so data_path is used without a trailing
        ' separator. deck_path in load_card_array is used the opposite way.
        Load_sg_inifile(data_path & "/definitions.tsg")
        ' The keys include their braces and must match definitions.tsg exactly. Renaming a key on
        ' one side only leaves the field with whatever read_sg_inistring returns for a key it
        ' cannot find.
        tsg_definitions.sg_0 = read_sg_inistring("{0}")
        ' From {0} to {10}, the digits inside the braces match the digits in the field name, so
        ' key {7} fills sg_7. This pattern stops at {10}, as the comment before the court keys
        ' notes.
        tsg_definitions.sg_1 = read_sg_inistring("{1}")
        tsg_definitions.sg_2 = read_sg_inistring("{2}")
        tsg_definitions.sg_3 = read_sg_inistring("{3}")
        tsg_definitions.sg_4 = read_sg_inistring("{4}")
        tsg_definitions.sg_5 = read_sg_inistring("{5}")
        ' Each assignment writes straight into the module-level Structure, not into a local copy.
        ' Readers of tsg_definitions therefore see the new value as soon as the line has run.
        tsg_definitions.sg_6 = read_sg_inistring("{6}")
        tsg_definitions.sg_7 = read_sg_inistring("{7}")
        tsg_definitions.sg_8 = read_sg_inistring("{8}")
        tsg_definitions.sg_9 = read_sg_inistring("{9}")
        ' {10} is the last key that is a number. Ranks 11 to 14 are looked up by title below, so a
        ' definitions file that uses {11} to {14} would not fill sg_11 to sg_14.
        tsg_definitions.sg_10 = read_sg_inistring("{10}")
        ' From here the key is a court title instead of a number, but the field keeps the numeric
        ' name: page goes to sg_11, knight to sg_12, queen to sg_13 and king to sg_14. These
        ' numbers are the same as ranks 11 to 14 in the suit loops of load_card_array.
        tsg_definitions.sg_11 = read_sg_inistring("{page}")
        ' {knight} feeds sg_12. In the layout that load_card_array builds, rank 12 of Cups sits at
        ' index 33, which is 12 plus 21.
        tsg_definitions.sg_12 = read_sg_inistring("{knight}")
        ' {queen} feeds sg_13. In the layout, rank 13 of Wands sits at index 48, which is 13 plus
        ' 35.
        tsg_definitions.sg_13 = read_sg_inistring("{queen}")
        ' {king} feeds sg_14, the last rank. With this line the numbered fields sg_0 to sg_14 are
        ' all filled, fifteen reads in all.
        tsg_definitions.sg_14 = read_sg_inistring("{king}")
        ' The planet reads start with sun, while the Structure declares sg_moon before sg_sun.
        ' Each line names its own key and its own field, so the order of these lines does not
        ' change which text lands in which field.
        tsg_definitions.sg_sun = read_sg_inistring("{sun}")
        tsg_definitions.sg_moon = read_sg_inistring("{moon}")
        tsg_definitions.sg_mercury = read_sg_inistring("{mercury}")
        tsg_definitions.sg_venus = read_sg_inistring("{venus}")
        ' {chiron} is read like the other ten planet keys and has its own field. A definitions
        ' file that lacks it affects sg_chiron only and no other field.
        tsg_definitions.sg_chiron = read_sg_inistring("{chiron}")
        tsg_definitions.sg_mars = read_sg_inistring("{mars}")
        tsg_definitions.sg_jupiter = read_sg_inistring("{jupiter}")
        tsg_definitions.sg_saturn = read_sg_inistring("{saturn}")
        tsg_definitions.sg_uranus = read_sg_inistring("{uranus}")
        tsg_definitions.sg_neptune = read_sg_inistring("{neptune}")
        ' {pluto} ends the eleven single-planet reads. The four group reads that follow use
        ' two-word keys instead.
        tsg_definitions.sg_pluto = read_sg_inistring("{pluto}")
        ' The group keys contain a space, for example "{earth planets}". The file has to spell
        ' them with the same single space.
        tsg_definitions.sg_earth_planets = read_sg_inistring("{earth planets}")
        ' The planet groups are read in the order earth, fire, air, water, which is not the
        ' declaration order. Each line still pairs a key with its matching field, for example
        ' {fire planets} with sg_fire_planets.
        tsg_definitions.sg_fire_planets = read_sg_inistring("{fire planets}")
        tsg_definitions.sg_air_planets = read_sg_inistring("{air planets}")
        tsg_definitions.sg_water_planets = read_sg_inistring("{water planets}")
        ' The twelve sign keys are read in alphabetical order, {aquarius} to {virgo}, while the
        ' Structure lists them in another order. Only the pairing of key and field on each line
        ' matters.
        tsg_definitions.sg_aquarius = read_sg_inistring("{aquarius}")
        tsg_definitions.sg_aries = read_sg_inistring("{aries}")
        tsg_definitions.sg_cancer = read_sg_inistring("{cancer}")
        tsg_definitions.sg_capricorn = read_sg_inistring("{capricorn}")
        tsg_definitions.sg_gemini = read_sg_inistring("{gemini}")
        tsg_definitions.sg_leo = read_sg_inistring("{leo}")
        tsg_definitions.sg_libra = read_sg_inistring("{libra}")
        tsg_definitions.sg_pisces = read_sg_inistring("{pisces}")
        tsg_definitions.sg_sagittarius = read_sg_inistring("{sagittarius}")
        tsg_definitions.sg_scorpio = read_sg_inistring("{scorpio}")
        tsg_definitions.sg_taurus = read_sg_inistring("{taurus}")
        ' {virgo} ends the twelve single-sign reads. Every sign has exactly one read in this
        ' method.
        tsg_definitions.sg_virgo = read_sg_inistring("{virgo}")
        ' The sign groups are separate entries from the planet groups above and from the bare
        ' element keys below. Each of the three sets is read on its own.
        tsg_definitions.sg_earth_signs = read_sg_inistring("{earth signs}")
        ' {fire signs} goes to sg_fire_signs, a field separate from sg_fire_planets and sg_fire.
        ' definitions.tsg can therefore hold three different texts that touch the fire element.
        tsg_definitions.sg_fire_signs = read_sg_inistring("{fire signs}")
        tsg_definitions.sg_air_signs = read_sg_inistring("{air signs}")
        tsg_definitions.sg_water_signs = read_sg_inistring("{water signs}")
        ' The bare element keys are read in the order earth, air, fire, water. Each is a single
        ' word, so {earth} and {earth signs} are distinct keys even though one begins with the
        ' other.
        tsg_definitions.sg_earth = read_sg_inistring("{earth}")
        tsg_definitions.sg_air = read_sg_inistring("{air}")
        tsg_definitions.sg_fire = read_sg_inistring("{fire}")
        tsg_definitions.sg_water = read_sg_inistring("{water}")
        ' {major arcana} is one key for the whole group and fills a single field, not one text per
        ' card. After this line all 51 fields of sg_definitions have each been assigned once. A
        ' field added to the Structure stays Nothing until a read like these is added for it.
        tsg_definitions.sg_major_arcana = read_sg_inistring("{major arcana}")

    End Sub


#End Region

    ''' <summary>
    ''' Fills pack_array with the fixed layout of the 78-card deck, then reads the per-card text
    ''' from tarot_cards.tsd in deck_path. The layout is: 0 to 21 Major Arcana, 22 to 35 Cups, 36 to
    ''' 49 Wands, 50 to 63 Pentacles, 64 to 77 Swords. pack_array must already hold 78 entries,
    ''' index 0 to 77, before this runs.
    ''' </summary>
    Public Sub load_card_array()

        ' In the first loop this holds the Major Arcana index, 0 to 21. In each suit loop it holds
        ' the rank, 1 to 14. In the suit loops the array position is this value plus the suit's
        ' offset, never the counter alone.
        Dim array_index As Long
        ' The reader is declared here but created only after all five layout loops. The layout
        ' part of the method therefore runs before the deck file is opened.
        Dim ini As IniFile

        ' The 22 Major Arcana cards take indexes 0 to 21, and the image file names use the same
        ' number. No sg_element is set for them here, so their element comes only from the
        ' [element] section further down.
        For array_index = 0 To 21

            ' The normal and reversed images share one base name, and the reversed file adds
            ' "reversed" before the extension. Image files for a deck have to be named to this
            ' pattern.
            pack_array(array_index).sg_imagefile = "maj" & convert_integer_to_two_digit_string(array_index) & ".jpg"
            ' Only the bare file name is stored, with no folder part and no check that the file
            ' exists in the deck folder.
            pack_array(array_index).sg_reversed_imagefile = "maj" & convert_integer_to_two_digit_string(array_index) & "reversed.jpg"
            ' The three leading spaces are part of the stored suit text, so any comparison against
            ' sg_suit for these cards has to include them.
            pack_array(array_index).sg_suit = "   Major Arcana"

        Next array_index

        ' The loop counts rank 1 to 14, so the offset is 21 rather than 22. Cups rank 1 lands at
        ' index 22 and rank 14 at index 35.
        For array_index = 1 To 14

            ' The number in the file name is the rank within the suit, not the array index, so
            ' each suit's images restart at 1.
            pack_array(array_index + cups_offset).sg_imagefile = "cups" & convert_integer_to_two_digit_string(array_index) & ".jpg"
            ' For example, Cups rank 3 goes to index 24, which is 3 plus 21, and both of its image
            ' names use the number 3, not 24.
            pack_array(array_index + cups_offset).sg_reversed_imagefile = "cups" & convert_integer_to_two_digit_string(array_index) & "reversed.jpg"
            ' Plain "Cups" carries no leading spaces. Code that compares sg_suit sees "   Major
            ' Arcana" for indexes 0 to 21 and exactly "Cups" for 22 to 35.
            pack_array(array_index + cups_offset).sg_suit = "Cups"
            ' This element holds only until the [element] section below assigns sg_element for all
            ' 78 cards. After that the deck file's value replaces it, or "error" does when the
            ' file has no key for the card.
            pack_array(array_index + cups_offset).sg_element = "Water"

        Next array_index

        ' Each suit's offset is the previous one plus 14, so Wands rank 1 goes to 36 and rank 14
        ' to 49. Changing the length of any suit means shifting every later offset and the cardN
        ' keys in the deck file.
        For array_index = 1 To 14

            ' Wands rank 1 sits at index 36, which is 1 plus 35. Its file number 1 is the same as
            ' for Cups rank 1, so only the "wands" prefix keeps the two image files apart.
            pack_array(array_index + wands_offset).sg_imagefile = "wands" & convert_integer_to_two_digit_string(array_index) & ".jpg"
            pack_array(array_index + wands_offset).sg_reversed_imagefile = "wands" & convert_integer_to_two_digit_string(array_index) & "reversed.jpg"
            ' Each suit loop writes the same four fields for ranks 1 to 14. A field added to every
            ' suit card therefore needs a line in all four suit loops.
            pack_array(array_index + wands_offset).sg_suit = "Wands"
            ' Like Water for Cups, Fire here lasts only until the element section below runs,
            ' which covers indexes 36 to 49 as well.
            pack_array(array_index + wands_offset).sg_element = "Fire"

        Next array_index

        ' Pentacles rank 1 goes to 50 and rank 14 to 63. The image prefix is "pents", which is
        ' shorter than the suit name stored in sg_suit.
        For array_index = 1 To 14

            ' Pentacles rank 7 goes to index 57, which is 7 plus 49, and both of its image names
            ' use 7.
            pack_array(array_index + pents_offset).sg_imagefile = "pents" & convert_integer_to_two_digit_string(array_index) & ".jpg"
            pack_array(array_index + pents_offset).sg_reversed_imagefile = "pents" & convert_integer_to_two_digit_string(array_index) & "reversed.jpg"
            ' Lower-casing sg_suit gives the file prefix for Cups, Wands and Swords, but not for
            ' this suit, whose prefix is "pents".
            pack_array(array_index + pents_offset).sg_suit = "Pentacles"
            ' Earth is also only provisional for indexes 50 to 63 until the element section
            ' replaces it.
            pack_array(array_index + pents_offset).sg_element = "Earth"

        Next array_index

        ' Swords rank 1 goes to 64 and rank 14 to 77, the last index read from the deck file
        ' below.
        For array_index = 1 To 14

            ' On the final pass, rank 14, this writes index 77. If pack_array ended before that
            ' index, the assignment would raise an IndexOutOfRangeException at this line.
            pack_array(array_index + swords_offset).sg_imagefile = "swords" & convert_integer_to_two_digit_string(array_index) & ".jpg"
            pack_array(array_index + swords_offset).sg_reversed_imagefile = "swords" & convert_integer_to_two_digit_string(array_index) & "reversed.jpg"
            pack_array(array_index + swords_offset).sg_suit = "Swords"
            ' Air for indexes 64 to 77 is replaced by the element section, the same as the other
            ' three suits.
            pack_array(array_index + swords_offset).sg_element = "Air"

        Next array_index

        ' No separator is added here, so deck_path has to end with one. data_path in
        ' load_definitions is used the opposite way.
        ini = New IniFile(deck_path & "tarot_cards.tsd")

        ' Every GetString call in this method passes "error" as the fallback value. A key missing
        ' from the deck file therefore shows up as the literal text "error" in the deck and card
        ' fields.
        deck_title = ini.GetString("deck", "deck_name", "error")
        ' deck_description and deck_url are stored as read from the [deck] section, with no check
        ' on their content. Of the three deck fields, only deck_title is shown on the form by this
        ' method.
        deck_description = ini.GetString("deck", "deck_description", "error")
        ' A missing deck_url key leaves the text "error" in deck_url. That text is not empty, so a
        ' test for an empty deck_url would not catch the missing key.
        deck_url = ini.GetString("deck", "deck_url", "error")
        ' This has to come after deck_title is read. Accessing My.Forms.frm_Main creates the
        ' default form instance if none exists yet, and as a Windows Forms control its Text should
        ' only be set from the thread that created the form. For example, a deck file without
        ' deck_name gives the title app_title & "  : error".
        My.Forms.frm_Main.Text = app_title & "  : " & deck_title

        '*****************************************
        '                    CARD NAMES
        '*****************************************
        pack_array(0).sg_cardname = ini.GetString("pack_names", "card0", "error")
        ' In every section below, key cardN goes to pack_array(N). The count runs through the
        ' whole deck rather than within a suit, so Cups rank 1 is card22 and Swords rank 14 is
        ' card77. Card 0 is read on the line above.
        pack_array(1).sg_cardname = ini.GetString("pack_names", "card1", "error")
        ' Each line pairs an array index with the key of the same number. Changing one number
        ' without the other would give a card another card's name.
        pack_array(2).sg_cardname = ini.GetString("pack_names", "card2", "error")
        pack_array(3).sg_cardname = ini.GetString("pack_names", "card3", "error")
        pack_array(4).sg_cardname = ini.GetString("pack_names", "card4", "error")
        pack_array(5).sg_cardname = ini.GetString("pack_names", "card5", "error")
        pack_array(6).sg_cardname = ini.GetString("pack_names", "card6", "error")
        pack_array(7).sg_cardname = ini.GetString("pack_names", "card7", "error")
        pack_array(8).sg_cardname = ini.GetString("pack_names", "card8", "error")
        pack_array(9).sg_cardname = ini.GetString("pack_names", "card9", "error")
        ' card10 is Major Arcana 10, which has the same number as its index and as its image file.
        pack_array(10).sg_cardname = ini.GetString("pack_names", "card10", "error")
        pack_array(11).sg_cardname = ini.GetString("pack_names", "card11", "error")
        ' card12 is a Major Arcana name. Rank 12 in the suits is card33, card47, card61 or card75,
        ' that is 12 plus 21, 35, 49 or 63.
        pack_array(12).sg_cardname = ini.GetString("pack_names", "card12", "error")
        pack_array(13).sg_cardname = ini.GetString("pack_names", "card13", "error")
        pack_array(14).sg_cardname = ini.GetString("pack_names", "card14", "error")
        pack_array(15).sg_cardname = ini.GetString("pack_names", "card15", "error")
        pack_array(16).sg_cardname = ini.GetString("pack_names", "card16", "error")
        pack_array(17).sg_cardname = ini.GetString("pack_names", "card17", "error")
        pack_array(18).sg_cardname = ini.GetString("pack_names", "card18", "error")
        pack_array(19).sg_cardname = ini.GetString("pack_names", "card19", "error")
        pack_array(20).sg_cardname = ini.GetString("pack_names", "card20", "error")
        ' card21 is the last Major Arcana name, and its index, key and image number are all 21.
        pack_array(21).sg_cardname = ini.GetString("pack_names", "card21", "error")
        ' card22 is the first Cups card, so the deck file's Cups entries start at this key.
        pack_array(22).sg_cardname = ini.GetString("pack_names", "card22", "error")
        ' card23 is Cups rank 2, because 23 is 2 plus 21.
        pack_array(23).sg_cardname = ini.GetString("pack_names", "card23", "error")
        pack_array(24).sg_cardname = ini.GetString("pack_names", "card24", "error")
        pack_array(25).sg_cardname = ini.GetString("pack_names", "card25", "error")
        pack_array(26).sg_cardname = ini.GetString("pack_names", "card26", "error")
        ' card27 is Cups rank 6, because 27 is 6 plus 21. The same rank in Swords is card69, which
        ' is 6 plus 63.
        pack_array(27).sg_cardname = ini.GetString("pack_names", "card27", "error")
        pack_array(28).sg_cardname = ini.GetString("pack_names", "card28", "error")
        pack_array(29).sg_cardname = ini.GetString("pack_names", "card29", "error")
        pack_array(30).sg_cardname = ini.GetString("pack_names", "card30", "error")
        pack_array(31).sg_cardname = ini.GetString("pack_names", "card31", "error")
        pack_array(32).sg_cardname = ini.GetString("pack_names", "card32", "error")
        pack_array(33).sg_cardname = ini.GetString("pack_names", "card33", "error")
        pack_array(34).sg_cardname = ini.GetString("pack_names", "card34", "error")
        ' card35 closes the Cups range as rank 14 plus 21.
        pack_array(35).sg_cardname = ini.GetString("pack_names", "card35", "error")
        ' card36 is the first Wands card.
        pack_array(36).sg_cardname = ini.GetString("pack_names", "card36", "error")
        pack_array(37).sg_cardname = ini.GetString("pack_names", "card37", "error")
        pack_array(38).sg_cardname = ini.GetString("pack_names", "card38", "error")
        pack_array(39).sg_cardname = ini.GetString("pack_names", "card39", "error")
        pack_array(40).sg_cardname = ini.GetString("pack_names", "card40", "error")
        ' card41 is Wands rank 6, because 41 is 6 plus 35.
        pack_array(41).sg_cardname = ini.GetString("pack_names", "card41", "error")
        pack_array(42).sg_cardname = ini.GetString("pack_names", "card42", "error")
        pack_array(43).sg_cardname = ini.GetString("pack_names", "card43", "error")
        pack_array(44).sg_cardname = ini.GetString("pack_names", "card44", "error")
        pack_array(45).sg_cardname = ini.GetString("pack_names", "card45", "error")
        pack_array(46).sg_cardname = ini.GetString("pack_names", "card46", "error")
        pack_array(47).sg_cardname = ini.GetString("pack_names", "card47", "error")
        pack_array(48).sg_cardname = ini.GetString("pack_names", "card48", "error")
        ' card49 closes the Wands range as rank 14 plus 35.
        pack_array(49).sg_cardname = ini.GetString("pack_names", "card49", "error")
        ' card50 is the first Pentacles card.
        pack_array(50).sg_cardname = ini.GetString("pack_names", "card50", "error")
        pack_array(51).sg_cardname = ini.GetString("pack_names", "card51", "error")
        pack_array(52).sg_cardname = ini.GetString("pack_names", "card52", "error")
        pack_array(53).sg_cardname = ini.GetString("pack_names", "card53", "error")
        pack_array(54).sg_cardname = ini.GetString("pack_names", "card54", "error")
        ' card55 is Pentacles rank 6, because 55 is 6 plus 49.
        pack_array(55).sg_cardname = ini.GetString("pack_names", "card55", "error")
        pack_array(56).sg_cardname = ini.GetString("pack_names", "card56", "error")
        pack_array(57).sg_cardname = ini.GetString("pack_names", "card57", "error")
        pack_array(58).sg_cardname = ini.GetString("pack_names", "card58", "error")
        pack_array(59).sg_cardname = ini.GetString("pack_names", "card59", "error")
        pack_array(60).sg_cardname = ini.GetString("pack_names", "card60", "error")
        pack_array(61).sg_cardname = ini.GetString("pack_names", "card61", "error")
        pack_array(62).sg_cardname = ini.GetString("pack_names", "card62", "error")
        ' card63 closes the Pentacles range as rank 14 plus 49.
        pack_array(63).sg_cardname = ini.GetString("pack_names", "card63", "error")
        ' card64 is the first Swords card, and the section ends at card77.
        pack_array(64).sg_cardname = ini.GetString("pack_names", "card64", "error")
        pack_array(65).sg_cardname = ini.GetString("pack_names", "card65", "error")
        pack_array(66).sg_cardname = ini.GetString("pack_names", "card66", "error")
        pack_array(67).sg_cardname = ini.GetString("pack_names", "card67", "error")
        ' card67 is Swords rank 4, because 67 is 4 plus 63.
        pack_array(68).sg_cardname = ini.GetString("pack_names", "card68", "error")
        pack_array(69).sg_cardname = ini.GetString("pack_names", "card69", "error")
        pack_array(70).sg_cardname = ini.GetString("pack_names", "card70", "error")
        pack_array(71).sg_cardname = ini.GetString("pack_names", "card71", "error")
        ' card72 is Swords rank 9, because 72 is 9 plus 63.
        pack_array(72).sg_cardname = ini.GetString("pack_names", "card72", "error")
        pack_array(73).sg_cardname = ini.GetString("pack_names", "card73", "error")
        pack_array(74).sg_cardname = ini.GetString("pack_names", "card74", "error")
        pack_array(75).sg_cardname = ini.GetString("pack_names", "card75", "error")
        pack_array(76).sg_cardname = ini.GetString("pack_names", "card76", "error")
        ' card77 is the last key read in this section, and this method ignores any higher key in
        ' the deck file.
        pack_array(77).sg_cardname = ini.GetString("pack_names", "card77", "error")
        '*****************************************
        '               CARD NAMES SHORT
        '*****************************************
        pack_array(0).sg_cardshortname = ini.GetString("pack_short_names", "card0", "error")
        ' The short names use the same cardN numbering in their own section. A deck file that
        ' lists full names but no [pack_short_names] section leaves every short name as "error".
        pack_array(1).sg_cardshortname = ini.GetString("pack_short_names", "card1", "error")
        ' Full names and short names come from separate sections, so a card can have one without
        ' the other, and each field falls back on its own.
        pack_array(2).sg_cardshortname = ini.GetString("pack_short_names", "card2", "error")
        pack_array(3).sg_cardshortname = ini.GetString("pack_short_names", "card3", "error")
        pack_array(4).sg_cardshortname = ini.GetString("pack_short_names", "card4", "error")
        pack_array(5).sg_cardshortname = ini.GetString("pack_short_names", "card5", "error")
        pack_array(6).sg_cardshortname = ini.GetString("pack_short_names", "card6", "error")
        pack_array(7).sg_cardshortname = ini.GetString("pack_short_names", "card7", "error")
        pack_array(8).sg_cardshortname = ini.GetString("pack_short_names", "card8", "error")
        pack_array(9).sg_cardshortname = ini.GetString("pack_short_names", "card9", "error")
        pack_array(10).sg_cardshortname = ini.GetString("pack_short_names", "card10", "error")
        pack_array(11).sg_cardshortname = ini.GetString("pack_short_names", "card11", "error")
        pack_array(12).sg_cardshortname = ini.GetString("pack_short_names", "card12", "error")
        pack_array(13).sg_cardshortname = ini.GetString("pack_short_names", "card13", "error")
        pack_array(14).sg_cardshortname = ini.GetString("pack_short_names", "card14", "error")
        pack_array(15).sg_cardshortname = ini.GetString("pack_short_names", "card15", "error")
        pack_array(16).sg_cardshortname = ini.GetString("pack_short_names", "card16", "error")
        ' card17 is the short name of Major Arcana 17, the card whose image name is "maj" plus the
        ' two-digit form of 17.
        pack_array(17).sg_cardshortname = ini.GetString("pack_short_names", "card17", "error")
        pack_array(18).sg_cardshortname = ini.GetString("pack_short_names", "card18", "error")
        pack_array(19).sg_cardshortname = ini.GetString("pack_short_names", "card19", "error")
        pack_array(20).sg_cardshortname = ini.GetString("pack_short_names", "card20", "error")
        pack_array(21).sg_cardshortname = ini.GetString("pack_short_names", "card21", "error")
        ' card22 is Cups rank 1 here as well, the same card as card22 in the full-name section.
        pack_array(22).sg_cardshortname = ini.GetString("pack_short_names", "card22", "error")
        pack_array(23).sg_cardshortname = ini.GetString("pack_short_names", "card23", "error")
        pack_array(24).sg_cardshortname = ini.GetString("pack_short_names", "card24", "error")
        pack_array(25).sg_cardshortname = ini.GetString("pack_short_names", "card25", "error")
        pack_array(26).sg_cardshortname = ini.GetString("pack_short_names", "card26", "error")
        pack_array(27).sg_cardshortname = ini.GetString("pack_short_names", "card27", "error")
        pack_array(28).sg_cardshortname = ini.GetString("pack_short_names", "card28", "error")
        pack_array(29).sg_cardshortname = ini.GetString("pack_short_names", "card29", "error")
        pack_array(30).sg_cardshortname = ini.GetString("pack_short_names", "card30", "error")
        pack_array(31).sg_cardshortname = ini.GetString("pack_short_names", "card31", "error")
        pack_array(32).sg_cardshortname = ini.GetString("pack_short_names", "card32", "error")
        pack_array(33).sg_cardshortname = ini.GetString("pack_short_names", "card33", "error")
        pack_array(34).sg_cardshortname = ini.GetString("pack_short_names", "card34", "error")
        pack_array(35).sg_cardshortname = ini.GetString("pack_short_names", "card35", "error")
        ' card36 is Wands rank 1 in this section too.
        pack_array(36).sg_cardshortname = ini.GetString("pack_short_names", "card36", "error")
        pack_array(37).sg_cardshortname = ini.GetString("pack_short_names", "card37", "error")
        pack_array(38).sg_cardshortname = ini.GetString("pack_short_names", "card38", "error")
        pack_array(39).sg_cardshortname = ini.GetString("pack_short_names", "card39", "error")
        pack_array(40).sg_cardshortname = ini.GetString("pack_short_names", "card40", "error")
        pack_array(41).sg_cardshortname = ini.GetString("pack_short_names", "card41", "error")
        pack_array(42).sg_cardshortname = ini.GetString("pack_short_names", "card42", "error")
        pack_array(43).sg_cardshortname = ini.GetString("pack_short_names", "card43", "error")
        pack_array(44).sg_cardshortname = ini.GetString("pack_short_names", "card44", "error")
        pack_array(45).sg_cardshortname = ini.GetString("pack_short_names", "card45", "error")
        pack_array(46).sg_cardshortname = ini.GetString("pack_short_names", "card46", "error")
        pack_array(47).sg_cardshortname = ini.GetString("pack_short_names", "card47", "error")
        pack_array(48).sg_cardshortname = ini.GetString("pack_short_names", "card48", "error")
        pack_array(49).sg_cardshortname = ini.GetString("pack_short_names", "card49", "error")
        ' card50 is Pentacles rank 1, because 50 is 1 plus 49.
        pack_array(50).sg_cardshortname = ini.GetString("pack_short_names", "card50", "error")
        pack_array(51).sg_cardshortname = ini.GetString("pack_short_names", "card51", "error")
        pack_array(52).sg_cardshortname = ini.GetString("pack_short_names", "card52", "error")
        pack_array(53).sg_cardshortname = ini.GetString("pack_short_names", "card53", "error")
        pack_array(54).sg_cardshortname = ini.GetString("pack_short_names", "card54", "error")
        pack_array(55).sg_cardshortname = ini.GetString("pack_short_names", "card55", "error")
        pack_array(56).sg_cardshortname = ini.GetString("pack_short_names", "card56", "error")
        pack_array(57).sg_cardshortname = ini.GetString("pack_short_names", "card57", "error")
        pack_array(58).sg_cardshortname = ini.GetString("pack_short_names", "card58", "error")
        pack_array(59).sg_cardshortname = ini.GetString("pack_short_names", "card59", "error")
        pack_array(60).sg_cardshortname = ini.GetString("pack_short_names", "card60", "error")
        pack_array(61).sg_cardshortname = ini.GetString("pack_short_names", "card61", "error")
        pack_array(62).sg_cardshortname = ini.GetString("pack_short_names", "card62", "error")
        pack_array(63).sg_cardshortname = ini.GetString("pack_short_names", "card63", "error")
        ' card64 is Swords rank 1, because 64 is 1 plus 63.
        pack_array(64).sg_cardshortname = ini.GetString("pack_short_names", "card64", "error")
        pack_array(65).sg_cardshortname = ini.GetString("pack_short_names", "card65", "error")
        pack_array(66).sg_cardshortname = ini.GetString("pack_short_names", "card66", "error")
        pack_array(67).sg_cardshortname = ini.GetString("pack_short_names", "card67", "error")
        pack_array(68).sg_cardshortname = ini.GetString("pack_short_names", "card68", "error")
        pack_array(69).sg_cardshortname = ini.GetString("pack_short_names", "card69", "error")
        pack_array(70).sg_cardshortname = ini.GetString("pack_short_names", "card70", "error")
        pack_array(71).sg_cardshortname = ini.GetString("pack_short_names", "card71", "error")
        pack_array(72).sg_cardshortname = ini.GetString("pack_short_names", "card72", "error")
        pack_array(73).sg_cardshortname = ini.GetString("pack_short_names", "card73", "error")
        pack_array(74).sg_cardshortname = ini.GetString("pack_short_names", "card74", "error")
        pack_array(75).sg_cardshortname = ini.GetString("pack_short_names", "card75", "error")
        pack_array(76).sg_cardshortname = ini.GetString("pack_short_names", "card76", "error")
        ' card77 ends the short names, and the method moves on to the interpretation indexes.
        pack_array(77).sg_cardshortname = ini.GetString("pack_short_names", "card77", "error")

        '*****************************************
        '      CARD INTERPRETATION INDEX
        '*****************************************
        pack_array(0).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card0", 0)
        ' GetInteger falls back to 0 here, so a card with a missing key gets index 0, the same
        ' value as a card explicitly set to 0. Code that uses sg_interpretation_index cannot tell
        ' the two apart.
        pack_array(1).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card1", 0)
        ' Unlike the text sections, this section is read with GetInteger, so
        ' sg_interpretation_index receives a number rather than a string.
        pack_array(2).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card2", 0)
        pack_array(3).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card3", 0)
        pack_array(4).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card4", 0)
        pack_array(5).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card5", 0)
        pack_array(6).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card6", 0)
        pack_array(7).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card7", 0)
        pack_array(8).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card8", 0)
        pack_array(9).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card9", 0)
        pack_array(10).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card10", 0)
        pack_array(11).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card11", 0)
        pack_array(12).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card12", 0)
        pack_array(13).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card13", 0)
        pack_array(14).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card14", 0)
        pack_array(15).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card15", 0)
        pack_array(16).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card16", 0)
        pack_array(17).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card17", 0)
        pack_array(18).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card18", 0)
        pack_array(19).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card19", 0)
        pack_array(20).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card20", 0)
        pack_array(21).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card21", 0)
        ' card22, the first Cups card, takes its index from the same key number it uses for its
        ' name and short name.
        pack_array(22).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card22", 0)
        pack_array(23).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card23", 0)
        pack_array(24).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card24", 0)
        pack_array(25).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card25", 0)
        pack_array(26).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card26", 0)
        pack_array(27).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card27", 0)
        pack_array(28).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card28", 0)
        pack_array(29).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card29", 0)
        pack_array(30).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card30", 0)
        pack_array(31).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card31", 0)
        ' card32 is Cups rank 11, the page, the rank whose definition text load_definitions reads
        ' from {page} into sg_11.
        pack_array(32).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card32", 0)
        pack_array(33).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card33", 0)
        pack_array(34).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card34", 0)
        pack_array(35).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card35", 0)
        pack_array(36).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card36", 0)
        pack_array(37).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card37", 0)
        pack_array(38).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card38", 0)
        pack_array(39).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card39", 0)
        pack_array(40).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card40", 0)
        pack_array(41).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card41", 0)
        pack_array(42).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card42", 0)
        pack_array(43).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card43", 0)
        pack_array(44).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card44", 0)
        pack_array(45).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card45", 0)
        pack_array(46).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card46", 0)
        pack_array(47).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card47", 0)
        pack_array(48).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card48", 0)
        pack_array(49).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card49", 0)
        pack_array(50).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card50", 0)
        pack_array(51).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card51", 0)
        pack_array(52).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card52", 0)
        pack_array(53).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card53", 0)
        pack_array(54).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card54", 0)
        pack_array(55).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card55", 0)
        pack_array(56).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card56", 0)
        ' The index is stored as read. Nothing in this method checks it against a range, so
        ' whatever number the deck file gives goes straight into pack_array.
        pack_array(57).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card57", 0)
        pack_array(58).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card58", 0)
        pack_array(59).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card59", 0)
        pack_array(60).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card60", 0)
        pack_array(61).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card61", 0)
        pack_array(62).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card62", 0)
        pack_array(63).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card63", 0)
        pack_array(64).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card64", 0)
        pack_array(65).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card65", 0)
        pack_array(66).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card66", 0)
        pack_array(67).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card67", 0)
        pack_array(68).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card68", 0)
        pack_array(69).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card69", 0)
        pack_array(70).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card70", 0)
        pack_array(71).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card71", 0)
        pack_array(72).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card72", 0)
        pack_array(73).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card73", 0)
        pack_array(74).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card74", 0)
        pack_array(75).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card75", 0)
        pack_array(76).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card76", 0)
        ' card77 ends the interpretation indexes.
        pack_array(77).sg_interpretation_index = ini.GetInteger("pack_interpretation_index", "card77", 0)

        '*****************************************
        '               Astrological Signs
        '*****************************************
        pack_array(0).sg_astrosign = ini.GetString("sign", "card0", "error")
        ' The section names in this block and the next three are "sign", "element", "planet" and
        ' "numerology", without the pack_ prefix used above. The deck file has to use exactly
        ' these names.
        pack_array(1).sg_astrosign = ini.GetString("sign", "card1", "error")
        ' Nothing earlier in this method sets sg_astrosign, so each card's value comes only from
        ' this section or from the fallback.
        pack_array(2).sg_astrosign = ini.GetString("sign", "card2", "error")
        pack_array(3).sg_astrosign = ini.GetString("sign", "card3", "error")
        pack_array(4).sg_astrosign = ini.GetString("sign", "card4", "error")
        pack_array(5).sg_astrosign = ini.GetString("sign", "card5", "error")
        pack_array(6).sg_astrosign = ini.GetString("sign", "card6", "error")
        pack_array(7).sg_astrosign = ini.GetString("sign", "card7", "error")
        pack_array(8).sg_astrosign = ini.GetString("sign", "card8", "error")
        pack_array(9).sg_astrosign = ini.GetString("sign", "card9", "error")
        pack_array(10).sg_astrosign = ini.GetString("sign", "card10", "error")
        pack_array(11).sg_astrosign = ini.GetString("sign", "card11", "error")
        pack_array(12).sg_astrosign = ini.GetString("sign", "card12", "error")
        pack_array(13).sg_astrosign = ini.GetString("sign", "card13", "error")
        pack_array(14).sg_astrosign = ini.GetString("sign", "card14", "error")
        pack_array(15).sg_astrosign = ini.GetString("sign", "card15", "error")
        pack_array(16).sg_astrosign = ini.GetString("sign", "card16", "error")
        pack_array(17).sg_astrosign = ini.GetString("sign", "card17", "error")
        pack_array(18).sg_astrosign = ini.GetString("sign", "card18", "error")
        pack_array(19).sg_astrosign = ini.GetString("sign", "card19", "error")
        pack_array(20).sg_astrosign = ini.GetString("sign", "card20", "error")
        pack_array(21).sg_astrosign = ini.GetString("sign", "card21", "error")
        ' From card22 on, signs are read for the suit cards too, with the same key numbering as
        ' the Major Arcana.
        pack_array(22).sg_astrosign = ini.GetString("sign", "card22", "error")
        pack_array(23).sg_astrosign = ini.GetString("sign", "card23", "error")
        pack_array(24).sg_astrosign = ini.GetString("sign", "card24", "error")
        pack_array(25).sg_astrosign = ini.GetString("sign", "card25", "error")
        pack_array(26).sg_astrosign = ini.GetString("sign", "card26", "error")
        pack_array(27).sg_astrosign = ini.GetString("sign", "card27", "error")
        pack_array(28).sg_astrosign = ini.GetString("sign", "card28", "error")
        pack_array(29).sg_astrosign = ini.GetString("sign", "card29", "error")
        pack_array(30).sg_astrosign = ini.GetString("sign", "card30", "error")
        pack_array(31).sg_astrosign = ini.GetString("sign", "card31", "error")
        pack_array(32).sg_astrosign = ini.GetString("sign", "card32", "error")
        pack_array(33).sg_astrosign = ini.GetString("sign", "card33", "error")
        pack_array(34).sg_astrosign = ini.GetString("sign", "card34", "error")
        pack_array(35).sg_astrosign = ini.GetString("sign", "card35", "error")
        pack_array(36).sg_astrosign = ini.GetString("sign", "card36", "error")
        pack_array(37).sg_astrosign = ini.GetString("sign", "card37", "error")
        pack_array(38).sg_astrosign = ini.GetString("sign", "card38", "error")
        pack_array(39).sg_astrosign = ini.GetString("sign", "card39", "error")
        pack_array(40).sg_astrosign = ini.GetString("sign", "card40", "error")
        pack_array(41).sg_astrosign = ini.GetString("sign", "card41", "error")
        pack_array(42).sg_astrosign = ini.GetString("sign", "card42", "error")
        pack_array(43).sg_astrosign = ini.GetString("sign", "card43", "error")
        pack_array(44).sg_astrosign = ini.GetString("sign", "card44", "error")
        pack_array(45).sg_astrosign = ini.GetString("sign", "card45", "error")
        pack_array(46).sg_astrosign = ini.GetString("sign", "card46", "error")
        pack_array(47).sg_astrosign = ini.GetString("sign", "card47", "error")
        pack_array(48).sg_astrosign = ini.GetString("sign", "card48", "error")
        pack_array(49).sg_astrosign = ini.GetString("sign", "card49", "error")
        pack_array(50).sg_astrosign = ini.GetString("sign", "card50", "error")
        pack_array(51).sg_astrosign = ini.GetString("sign", "card51", "error")
        pack_array(52).sg_astrosign = ini.GetString("sign", "card52", "error")
        pack_array(53).sg_astrosign = ini.GetString("sign", "card53", "error")
        pack_array(54).sg_astrosign = ini.GetString("sign", "card54", "error")
        pack_array(55).sg_astrosign = ini.GetString("sign", "card55", "error")
        pack_array(56).sg_astrosign = ini.GetString("sign", "card56", "error")
        pack_array(57).sg_astrosign = ini.GetString("sign", "card57", "error")
        pack_array(58).sg_astrosign = ini.GetString("sign", "card58", "error")
        pack_array(59).sg_astrosign = ini.GetString("sign", "card59", "error")
        ' card60 is Pentacles rank 11, because 60 is 11 plus 49.
        pack_array(60).sg_astrosign = ini.GetString("sign", "card60", "error")
        pack_array(61).sg_astrosign = ini.GetString("sign", "card61", "error")
        pack_array(62).sg_astrosign = ini.GetString("sign", "card62", "error")
        pack_array(63).sg_astrosign = ini.GetString("sign", "card63", "error")
        pack_array(64).sg_astrosign = ini.GetString("sign", "card64", "error")
        pack_array(65).sg_astrosign = ini.GetString("sign", "card65", "error")
        pack_array(66).sg_astrosign = ini.GetString("sign", "card66", "error")
        pack_array(67).sg_astrosign = ini.GetString("sign", "card67", "error")
        pack_array(68).sg_astrosign = ini.GetString("sign", "card68", "error")
        pack_array(69).sg_astrosign = ini.GetString("sign", "card69", "error")
        pack_array(70).sg_astrosign = ini.GetString("sign", "card70", "error")
        pack_array(71).sg_astrosign = ini.GetString("sign", "card71", "error")
        pack_array(72).sg_astrosign = ini.GetString("sign", "card72", "error")
        pack_array(73).sg_astrosign = ini.GetString("sign", "card73", "error")
        pack_array(74).sg_astrosign = ini.GetString("sign", "card74", "error")
        pack_array(75).sg_astrosign = ini.GetString("sign", "card75", "error")
        pack_array(76).sg_astrosign = ini.GetString("sign", "card76", "error")
        ' card77 ends the sign section.
        pack_array(77).sg_astrosign = ini.GetString("sign", "card77", "error")
        '*****************************************
        '                 Elements
        '*****************************************
        pack_array(0).sg_element = ini.GetString("element", "card0", "error")
        ' This block assigns sg_element for every card from 0 to 77. It replaces the suit elements
        ' set by the loops above, and it is the only place the Major Arcana get an element.
        pack_array(1).sg_element = ini.GetString("element", "card1", "error")
        ' Because this block runs after the suit loops, its values are the final elements. Moving
        ' it above the loops would let Water, Fire, Earth and Air win for the suit cards instead.
        pack_array(2).sg_element = ini.GetString("element", "card2", "error")
        pack_array(3).sg_element = ini.GetString("element", "card3", "error")
        pack_array(4).sg_element = ini.GetString("element", "card4", "error")
        pack_array(5).sg_element = ini.GetString("element", "card5", "error")
        pack_array(6).sg_element = ini.GetString("element", "card6", "error")
        pack_array(7).sg_element = ini.GetString("element", "card7", "error")
        pack_array(8).sg_element = ini.GetString("element", "card8", "error")
        pack_array(9).sg_element = ini.GetString("element", "card9", "error")
        pack_array(10).sg_element = ini.GetString("element", "card10", "error")
        pack_array(11).sg_element = ini.GetString("element", "card11", "error")
        pack_array(12).sg_element = ini.GetString("element", "card12", "error")
        pack_array(13).sg_element = ini.GetString("element", "card13", "error")
        pack_array(14).sg_element = ini.GetString("element", "card14", "error")
        pack_array(15).sg_element = ini.GetString("element", "card15", "error")
        pack_array(16).sg_element = ini.GetString("element", "card16", "error")
        pack_array(17).sg_element = ini.GetString("element", "card17", "error")
        pack_array(18).sg_element = ini.GetString("element", "card18", "error")
        pack_array(19).sg_element = ini.GetString("element", "card19", "error")
        pack_array(20).sg_element = ini.GetString("element", "card20", "error")
        pack_array(21).sg_element = ini.GetString("element", "card21", "error")
        ' From card22 on, the Water, Fire, Earth and Air values set by the suit loops are
        ' discarded. A deck file therefore has to list the element for suit cards too, or they end
        ' up as "error".
        pack_array(22).sg_element = ini.GetString("element", "card22", "error")
        pack_array(23).sg_element = ini.GetString("element", "card23", "error")
        pack_array(24).sg_element = ini.GetString("element", "card24", "error")
        pack_array(25).sg_element = ini.GetString("element", "card25", "error")
        pack_array(26).sg_element = ini.GetString("element", "card26", "error")
        pack_array(27).sg_element = ini.GetString("element", "card27", "error")
        pack_array(28).sg_element = ini.GetString("element", "card28", "error")
        pack_array(29).sg_element = ini.GetString("element", "card29", "error")
        pack_array(30).sg_element = ini.GetString("element", "card30", "error")
        pack_array(31).sg_element = ini.GetString("element", "card31", "error")
        pack_array(32).sg_element = ini.GetString("element", "card32", "error")
        pack_array(33).sg_element = ini.GetString("element", "card33", "error")
        pack_array(34).sg_element = ini.GetString("element", "card34", "error")
        pack_array(35).sg_element = ini.GetString("element", "card35", "error")
        ' card36, the first Wands card, has its loop value Fire replaced here.
        pack_array(36).sg_element = ini.GetString("element", "card36", "error")
        pack_array(37).sg_element = ini.GetString("element", "card37", "error")
        pack_array(38).sg_element = ini.GetString("element", "card38", "error")
        pack_array(39).sg_element = ini.GetString("element", "card39", "error")
        pack_array(40).sg_element = ini.GetString("element", "card40", "error")
        pack_array(41).sg_element = ini.GetString("element", "card41", "error")
        pack_array(42).sg_element = ini.GetString("element", "card42", "error")
        pack_array(43).sg_element = ini.GetString("element", "card43", "error")
        pack_array(44).sg_element = ini.GetString("element", "card44", "error")
        pack_array(45).sg_element = ini.GetString("element", "card45", "error")
        pack_array(46).sg_element = ini.GetString("element", "card46", "error")
        pack_array(47).sg_element = ini.GetString("element", "card47", "error")
        pack_array(48).sg_element = ini.GetString("element", "card48", "error")
        pack_array(49).sg_element = ini.GetString("element", "card49", "error")
        ' card50, the first Pentacles card, loses its loop value Earth here.
        pack_array(50).sg_element = ini.GetString("element", "card50", "error")
        pack_array(51).sg_element = ini.GetString("element", "card51", "error")
        pack_array(52).sg_element = ini.GetString("element", "card52", "error")
        pack_array(53).sg_element = ini.GetString("element", "card53", "error")
        pack_array(54).sg_element = ini.GetString("element", "card54", "error")
        pack_array(55).sg_element = ini.GetString("element", "card55", "error")
        pack_array(56).sg_element = ini.GetString("element", "card56", "error")
        pack_array(57).sg_element = ini.GetString("element", "card57", "error")
        pack_array(58).sg_element = ini.GetString("element", "card58", "error")
        pack_array(59).sg_element = ini.GetString("element", "card59", "error")
        pack_array(60).sg_element = ini.GetString("element", "card60", "error")
        pack_array(61).sg_element = ini.GetString("element", "card61", "error")
        pack_array(62).sg_element = ini.GetString("element", "card62", "error")
        pack_array(63).sg_element = ini.GetString("element", "card63", "error")
        ' card64, the first Swords card, loses its loop value Air here.
        pack_array(64).sg_element = ini.GetString("element", "card64", "error")
        pack_array(65).sg_element = ini.GetString("element", "card65", "error")
        pack_array(66).sg_element = ini.GetString("element", "card66", "error")
        pack_array(67).sg_element = ini.GetString("element", "card67", "error")
        pack_array(68).sg_element = ini.GetString("element", "card68", "error")
        pack_array(69).sg_element = ini.GetString("element", "card69", "error")
        pack_array(70).sg_element = ini.GetString("element", "card70", "error")
        pack_array(71).sg_element = ini.GetString("element", "card71", "error")
        pack_array(72).sg_element = ini.GetString("element", "card72", "error")
        pack_array(73).sg_element = ini.GetString("element", "card73", "error")
        pack_array(74).sg_element = ini.GetString("element", "card74", "error")
        pack_array(75).sg_element = ini.GetString("element", "card75", "error")
        pack_array(76).sg_element = ini.GetString("element", "card76", "error")
        ' After this line every card's element comes from the deck file or from the fallback, and
        ' none of the four loop values survives.
        pack_array(77).sg_element = ini.GetString("element", "card77", "error")
        '*****************************************
        '                 Planets
        '*****************************************
        pack_array(0).sg_planet = ini.GetString("planet", "card0", "error")
        ' As with signs, nothing earlier in this method sets sg_planet, so the deck file or the
        ' fallback is its only source.
        pack_array(1).sg_planet = ini.GetString("planet", "card1", "error")
        pack_array(2).sg_planet = ini.GetString("planet", "card2", "error")
        pack_array(3).sg_planet = ini.GetString("planet", "card3", "error")
        pack_array(4).sg_planet = ini.GetString("planet", "card4", "error")
        pack_array(5).sg_planet = ini.GetString("planet", "card5", "error")
        pack_array(6).sg_planet = ini.GetString("planet", "card6", "error")
        pack_array(7).sg_planet = ini.GetString("planet", "card7", "error")
        pack_array(8).sg_planet = ini.GetString("planet", "card8", "error")
        pack_array(9).sg_planet = ini.GetString("planet", "card9", "error")
        pack_array(10).sg_planet = ini.GetString("planet", "card10", "error")
        pack_array(11).sg_planet = ini.GetString("planet", "card11", "error")
        pack_array(12).sg_planet = ini.GetString("planet", "card12", "error")
        pack_array(13).sg_planet = ini.GetString("planet", "card13", "error")
        pack_array(14).sg_planet = ini.GetString("planet", "card14", "error")
        pack_array(15).sg_planet = ini.GetString("planet", "card15", "error")
        pack_array(16).sg_planet = ini.GetString("planet", "card16", "error")
        pack_array(17).sg_planet = ini.GetString("planet", "card17", "error")
        pack_array(18).sg_planet = ini.GetString("planet", "card18", "error")
        pack_array(19).sg_planet = ini.GetString("planet", "card19", "error")
        pack_array(20).sg_planet = ini.GetString("planet", "card20", "error")
        pack_array(21).sg_planet = ini.GetString("planet", "card21", "error")
        ' From card22 on, planets for the suit cards use the same key numbering as the rest of the
        ' deck.
        pack_array(22).sg_planet = ini.GetString("planet", "card22", "error")
        pack_array(23).sg_planet = ini.GetString("planet", "card23", "error")
        pack_array(24).sg_planet = ini.GetString("planet", "card24", "error")
        pack_array(25).sg_planet = ini.GetString("planet", "card25", "error")
        pack_array(26).sg_planet = ini.GetString("planet", "card26", "error")
        pack_array(27).sg_planet = ini.GetString("planet", "card27", "error")
        pack_array(28).sg_planet = ini.GetString("planet", "card28", "error")
        pack_array(29).sg_planet = ini.GetString("planet", "card29", "error")
        pack_array(30).sg_planet = ini.GetString("planet", "card30", "error")
        pack_array(31).sg_planet = ini.GetString("planet", "card31", "error")
        pack_array(32).sg_planet = ini.GetString("planet", "card32", "error")
        pack_array(33).sg_planet = ini.GetString("planet", "card33", "error")
        pack_array(34).sg_planet = ini.GetString("planet", "card34", "error")
        pack_array(35).sg_planet = ini.GetString("planet", "card35", "error")
        pack_array(36).sg_planet = ini.GetString("planet", "card36", "error")
        pack_array(37).sg_planet = ini.GetString("planet", "card37", "error")
        pack_array(38).sg_planet = ini.GetString("planet", "card38", "error")
        pack_array(39).sg_planet = ini.GetString("planet", "card39", "error")
        pack_array(40).sg_planet = ini.GetString("planet", "card40", "error")
        pack_array(41).sg_planet = ini.GetString("planet", "card41", "error")
        pack_array(42).sg_planet = ini.GetString("planet", "card42", "error")
        pack_array(43).sg_planet = ini.GetString("planet", "card43", "error")
        pack_array(44).sg_planet = ini.GetString("planet", "card44", "error")
        pack_array(45).sg_planet = ini.GetString("planet", "card45", "error")
        pack_array(46).sg_planet = ini.GetString("planet", "card46", "error")
        pack_array(47).sg_planet = ini.GetString("planet", "card47", "error")
        pack_array(48).sg_planet = ini.GetString("planet", "card48", "error")
        pack_array(49).sg_planet = ini.GetString("planet", "card49", "error")
        pack_array(50).sg_planet = ini.GetString("planet", "card50", "error")
        pack_array(51).sg_planet = ini.GetString("planet", "card51", "error")
        pack_array(52).sg_planet = ini.GetString("planet", "card52", "error")
        pack_array(53).sg_planet = ini.GetString("planet", "card53", "error")
        pack_array(54).sg_planet = ini.GetString("planet", "card54", "error")
        pack_array(55).sg_planet = ini.GetString("planet", "card55", "error")
        pack_array(56).sg_planet = ini.GetString("planet", "card56", "error")
        pack_array(57).sg_planet = ini.GetString("planet", "card57", "error")
        pack_array(58).sg_planet = ini.GetString("planet", "card58", "error")
        pack_array(59).sg_planet = ini.GetString("planet", "card59", "error")
        pack_array(60).sg_planet = ini.GetString("planet", "card60", "error")
        pack_array(61).sg_planet = ini.GetString("planet", "card61", "error")
        pack_array(62).sg_planet = ini.GetString("planet", "card62", "error")
        pack_array(63).sg_planet = ini.GetString("planet", "card63", "error")
        ' card64 is Swords rank 1 in the planet section.
        pack_array(64).sg_planet = ini.GetString("planet", "card64", "error")
        pack_array(65).sg_planet = ini.GetString("planet", "card65", "error")
        pack_array(66).sg_planet = ini.GetString("planet", "card66", "error")
        pack_array(67).sg_planet = ini.GetString("planet", "card67", "error")
        pack_array(68).sg_planet = ini.GetString("planet", "card68", "error")
        pack_array(69).sg_planet = ini.GetString("planet", "card69", "error")
        pack_array(70).sg_planet = ini.GetString("planet", "card70", "error")
        pack_array(71).sg_planet = ini.GetString("planet", "card71", "error")
        pack_array(72).sg_planet = ini.GetString("planet", "card72", "error")
        pack_array(73).sg_planet = ini.GetString("planet", "card73", "error")
        pack_array(74).sg_planet = ini.GetString("planet", "card74", "error")
        pack_array(75).sg_planet = ini.GetString("planet", "card75", "error")
        pack_array(76).sg_planet = ini.GetString("planet", "card76", "error")
        ' card77 ends the planet section.
        pack_array(77).sg_planet = ini.GetString("planet", "card77", "error")
        '*****************************************
        '                 Numerical
        '*****************************************
        pack_array(0).sg_numerical = ini.GetString("numerology", "card0", "error")
        ' Numerology is read with GetString, so sg_numerical stays text even when the deck file
        ' holds a number. A missing key gives "error" rather than a numeric value.
        pack_array(1).sg_numerical = ini.GetString("numerology", "card1", "error")
        ' Values are kept exactly as GetString returns them, so numerology written as digits or as
        ' words both end up as text.
        pack_array(2).sg_numerical = ini.GetString("numerology", "card2", "error")
        pack_array(3).sg_numerical = ini.GetString("numerology", "card3", "error")
        pack_array(4).sg_numerical = ini.GetString("numerology", "card4", "error")
        pack_array(5).sg_numerical = ini.GetString("numerology", "card5", "error")
        pack_array(6).sg_numerical = ini.GetString("numerology", "card6", "error")
        pack_array(7).sg_numerical = ini.GetString("numerology", "card7", "error")
        pack_array(8).sg_numerical = ini.GetString("numerology", "card8", "error")
        pack_array(9).sg_numerical = ini.GetString("numerology", "card9", "error")
        pack_array(10).sg_numerical = ini.GetString("numerology", "card10", "error")
        pack_array(11).sg_numerical = ini.GetString("numerology", "card11", "error")
        pack_array(12).sg_numerical = ini.GetString("numerology", "card12", "error")
        pack_array(13).sg_numerical = ini.GetString("numerology", "card13", "error")
        pack_array(14).sg_numerical = ini.GetString("numerology", "card14", "error")
        pack_array(15).sg_numerical = ini.GetString("numerology", "card15", "error")
        pack_array(16).sg_numerical = ini.GetString("numerology", "card16", "error")
        pack_array(17).sg_numerical = ini.GetString("numerology", "card17", "error")
        pack_array(18).sg_numerical = ini.GetString("numerology", "card18", "error")
        pack_array(19).sg_numerical = ini.GetString("numerology", "card19", "error")
        pack_array(20).sg_numerical = ini.GetString("numerology", "card20", "error")
        pack_array(21).sg_numerical = ini.GetString("numerology", "card21", "error")
        ' From card22 on, numerology for the suit cards uses the same numbering.
        pack_array(22).sg_numerical = ini.GetString("numerology", "card22", "error")
        pack_array(23).sg_numerical = ini.GetString("numerology", "card23", "error")
        pack_array(24).sg_numerical = ini.GetString("numerology", "card24", "error")
        pack_array(25).sg_numerical = ini.GetString("numerology", "card25", "error")
        pack_array(26).sg_numerical = ini.GetString("numerology", "card26", "error")
        pack_array(27).sg_numerical = ini.GetString("numerology", "card27", "error")
        pack_array(28).sg_numerical = ini.GetString("numerology", "card28", "error")
        pack_array(29).sg_numerical = ini.GetString("numerology", "card29", "error")
        pack_array(30).sg_numerical = ini.GetString("numerology", "card30", "error")
        pack_array(31).sg_numerical = ini.GetString("numerology", "card31", "error")
        pack_array(32).sg_numerical = ini.GetString("numerology", "card32", "error")
        pack_array(33).sg_numerical = ini.GetString("numerology", "card33", "error")
        pack_array(34).sg_numerical = ini.GetString("numerology", "card34", "error")
        pack_array(35).sg_numerical = ini.GetString("numerology", "card35", "error")
        pack_array(36).sg_numerical = ini.GetString("numerology", "card36", "error")
        pack_array(37).sg_numerical = ini.GetString("numerology", "card37", "error")
        pack_array(38).sg_numerical = ini.GetString("numerology", "card38", "error")
        pack_array(39).sg_numerical = ini.GetString("numerology", "card39", "error")
        pack_array(40).sg_numerical = ini.GetString("numerology", "card40", "error")
        pack_array(41).sg_numerical = ini.GetString("numerology", "card41", "error")
        pack_array(42).sg_numerical = ini.GetString("numerology", "card42", "error")
        pack_array(43).sg_numerical = ini.GetString("numerology", "card43", "error")
        pack_array(44).sg_numerical = ini.GetString("numerology", "card44", "error")
        pack_array(45).sg_numerical = ini.GetString("numerology", "card45", "error")
        pack_array(46).sg_numerical = ini.GetString("numerology", "card46", "error")
        pack_array(47).sg_numerical = ini.GetString("numerology", "card47", "error")
        pack_array(48).sg_numerical = ini.GetString("numerology", "card48", "error")
        pack_array(49).sg_numerical = ini.GetString("numerology", "card49", "error")
        pack_array(50).sg_numerical = ini.GetString("numerology", "card50", "error")
        pack_array(51).sg_numerical = ini.GetString("numerology", "card51", "error")
        pack_array(52).sg_numerical = ini.GetString("numerology", "card52", "error")
        pack_array(53).sg_numerical = ini.GetString("numerology", "card53", "error")
        pack_array(54).sg_numerical = ini.GetString("numerology", "card54", "error")
        pack_array(55).sg_numerical = ini.GetString("numerology", "card55", "error")
        pack_array(56).sg_numerical = ini.GetString("numerology", "card56", "error")
        pack_array(57).sg_numerical = ini.GetString("numerology", "card57", "error")
        pack_array(58).sg_numerical = ini.GetString("numerology", "card58", "error")
        pack_array(59).sg_numerical = ini.GetString("numerology", "card59", "error")
        pack_array(60).sg_numerical = ini.GetString("numerology", "card60", "error")
        pack_array(61).sg_numerical = ini.GetString("numerology", "card61", "error")
        pack_array(62).sg_numerical = ini.GetString("numerology", "card62", "error")
        pack_array(63).sg_numerical = ini.GetString("numerology", "card63", "error")
        ' card64 is Swords rank 1, because 64 is 1 plus 63.
        pack_array(64).sg_numerical = ini.GetString("numerology", "card64", "error")
        pack_array(65).sg_numerical = ini.GetString("numerology", "card65", "error")
        pack_array(66).sg_numerical = ini.GetString("numerology", "card66", "error")
        pack_array(67).sg_numerical = ini.GetString("numerology", "card67", "error")
        pack_array(68).sg_numerical = ini.GetString("numerology", "card68", "error")
        pack_array(69).sg_numerical = ini.GetString("numerology", "card69", "error")
        pack_array(70).sg_numerical = ini.GetString("numerology", "card70", "error")
        pack_array(71).sg_numerical = ini.GetString("numerology", "card71", "error")
        pack_array(72).sg_numerical = ini.GetString("numerology", "card72", "error")
        pack_array(73).sg_numerical = ini.GetString("numerology", "card73", "error")
        pack_array(74).sg_numerical = ini.GetString("numerology", "card74", "error")
        pack_array(75).sg_numerical = ini.GetString("numerology", "card75", "error")
        pack_array(76).sg_numerical = ini.GetString("numerology", "card76", "error")
        ' card77 completes the card reads: seven sections of 78 keys each, 546 reads in all, on
        ' top of the three deck fields.
        pack_array(77).sg_numerical = ini.GetString("numerology", "card77", "error")
        ' Drops this method's reference to the deck file reader, which is not used again after the
        ' last read.
        ini = Nothing
    End Sub

End Module
