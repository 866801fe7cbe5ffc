''' <summary>
''' Builds the saved HTML page for the reading shown on frm_reading. The layout copies the form:
''' each position's label, card and shadow takes its top from the form control in pixels and its
''' left as a percentage of the spread area. The public fragment fields keep the last built pieces
''' between calls.
''' </summary>
Module mdl_html

    ''' <summary>
    ''' Holds the whole page once make_HTML has run.
    ''' </summary>
    Public HTML_str As String = ""
    ''' <summary>
    ''' Heading text for the page. make_HTML writes it with no conversion into the right-aligned
    ''' title block at the top of the page, so any markup characters in it, such as '&lt;' or
    ''' '&amp;', are read by the browser as markup rather than shown as text.
    ''' </summary>
    Public reading_title As String = "Your Tarot-SG Reading"
    ''' <summary>
    ''' Name of the saved page. make_HTML joins it to saved_readings_path with a slash, both when
    ''' writing the file and when opening it through explorer.exe, so its extension decides which
    ''' program the page opens in.
    ''' </summary>
    Public HTML_save_filename As String = ""

    ''' <summary>
    ''' Rebuilt on every call: the position 1 block assigns it and the later positions append.
    ''' </summary>
    Private interpretation_string As String = ""

    ''' <summary>
    ''' Fragments for positions 1 to 12. Number N belongs to txt_posN, PictureBoxN and
    ''' reading_array(N). All of them are cleared at the start of make_HTML.
    ''' </summary>
    Public div_spread_name As String
    ''' <summary>
    ''' Not among the fields cleared at the start of make_HTML. Each call rebuilds it in full from
    ''' txt_spread_description, and its text goes through make_string_html, which the spread name's
    ''' text does not.
    ''' </summary>
    Public div_spread_description As String
    ''' <summary>
    ''' Label fragments 1 to 12. Each holds a white box 18 px high containing that position's
    ''' txt_posN text, and make_HTML builds and appends only those up to spread_num_cards.
    ''' </summary>
    Public div_cardText1 As String
    Public div_cardText2 As String
    Public div_cardText3 As String
    Public div_cardText4 As String
    Public div_cardText5 As String
    Public div_cardText6 As String
    Public div_cardText7 As String
    Public div_cardText8 As String
    Public div_cardText9 As String
    Public div_cardText10 As String
    Public div_cardText11 As String
    Public div_cardText12 As String
    ''' <summary>
    ''' Shadow fragments. All of them show the same card_shadow.jpg from image_path at the card
    ''' size, and they are placed from PictureBoxN rather than from the label text boxes.
    ''' </summary>
    Public div_card_shadow1 As String
    Public div_card_shadow2 As String
    Public div_card_shadow3 As String
    Public div_card_shadow4 As String
    Public div_card_shadow5 As String
    Public div_card_shadow6 As String
    Public div_card_shadow7 As String
    Public div_card_shadow8 As String
    Public div_card_shadow9 As String
    Public div_card_shadow10 As String
    Public div_card_shadow11 As String
    Public div_card_shadow12 As String
    ''' <summary>
    ''' Card fragments. Each holds the drawn card's image from deck_path at the PictureBoxN
    ''' position, and sg_reversed decides which of the card's two files is used.
    ''' </summary>
    Public div_card1 As String
    Public div_card2 As String
    Public div_card3 As String
    Public div_card4 As String
    Public div_card5 As String
    Public div_card6 As String
    Public div_card7 As String
    Public div_card8 As String
    Public div_card9 As String
    Public div_card10 As String
    Public div_card11 As String
    ''' <summary>
    ''' There are twelve of each kind. Every build ladder and every append ladder in make_HTML names
    ''' these fields one at a time, so this list and the txt_posN and PictureBoxN controls it reads
    ''' fix the position count at twelve.
    ''' </summary>
    Public div_card12 As String

    ''' <summary>
    ''' 9.6 × 100 = 960, the pixel width given to the spread area div below.
    ''' </summary>
    Public Const html_width_one_percent As Double = 9.6
    ''' <summary>
    ''' 768 / 96 is floating-point division giving 8.0, stored as the Integer 8. Card heights are
    ''' spread_card_height_percent × 8 pixels.
    ''' </summary>
    Public Const html_height_one_percent As Integer = 768 / 96

    ''' <summary>
    ''' Preconditions: frm_reading holds the current spread, spread_num_cards is 1 to 12, and
    ''' reading_array(1 to spread_num_cards) holds indexes into pack_array. deck_path, image_path,
    ''' saved_readings_path and HTML_save_filename must also be set. The method writes the file,
    ''' overwriting one of the same name, opens it and refreshes the saved list.
    ''' </summary>
    Public Sub make_HTML()
        ' Height in pixels: spread_card_height_percent × 8, so 20 gives 160 px.
        Dim html_card_height As Integer = spread_card_height_percent * html_height_one_percent
        ' Width is rounded to a whole number before multiplying by 8, so it moves in 8-pixel
        ' steps, and CInt rounds a half to the even number. With spread_card_height_percent = 20:
        ' 20 × 0.625 = 12.5, CInt gives 12, and 12 × 8 = 96 px. The height is 160 px, so the ratio
        ' comes out at 0.6 rather than 0.625.
        Dim html_card_width As Integer = CInt(spread_card_height_percent * 0.625) * html_height_one_percent
        ' Labels are 10% wider than the card image: a 96 px card gives 105.6, stored as 106.
        Dim html_cardtext_width As Integer = html_card_width * 1.1
        Dim html_cardtext_height As Integer = html_card_width * 0.05
        Dim html_margin As Integer = 8
        ' Used only by the position labels, as a CSS pixel size. The spread name, description and
        ' interpretations use font size 2 instead.
        Dim font_size As String = "12"

        ' Assigning rather than appending starts the page afresh on every call.
        HTML_str = "<html>" & vbNewLine
        ' The head holds only the charset declaration. There is no style sheet, so every font,
        ' size and position in the page is written inline on the element it applies to.
        HTML_str = HTML_str & "<head>" & vbNewLine
        ' Declares UTF-8 to match the encoding save_reading writes with.
        HTML_str = HTML_str & "<meta http-equiv=" & Chr(34) & "content-type" & Chr(34) & " " & "content=" & Chr(34) _
                          & "text/html; charset=UTF-8" & Chr(34) & ">" & vbNewLine
        HTML_str = HTML_str & "</head>" & vbNewLine

        ' After <body>, nothing more is added to HTML_str until the logo section. All the
        ' fragments are built first into the module fields and are then joined in a fixed order
        ' further down.
        HTML_str = HTML_str & "<body>" & vbNewLine
        ' The fragments are module-level and keep the last reading's values. Clearing them leaves
        ' positions past spread_num_cards empty, instead of holding an earlier, larger spread's
        ' markup.
        div_cardText1 = "" : div_cardText2 = "" : div_cardText3 = "" : div_cardText4 = ""
        div_cardText5 = "" : div_cardText6 = "" : div_cardText7 = "" : div_cardText8 = ""
        div_cardText9 = "" : div_cardText10 = "" : div_cardText11 = "" : div_cardText12 = ""
        div_card_shadow1 = "" : div_card_shadow2 = "" : div_card_shadow3 = "" : div_card_shadow4 = ""
        div_card_shadow5 = "" : div_card_shadow6 = "" : div_card_shadow7 = "" : div_card_shadow8 = ""
        div_card_shadow9 = "" : div_card_shadow10 = "" : div_card_shadow11 = "" : div_card_shadow12 = ""
        ' HTML_str does not depend on this clearing, because each append ladder stops at the same
        ' count as the ladder that builds the same fragments. The cleared values are what these
        ' public fields hold for unused positions between calls.
        div_card1 = "" : div_card2 = "" : div_card3 = "" : div_card4 = ""
        div_card5 = "" : div_card6 = "" : div_card7 = "" : div_card8 = ""
        div_card9 = "" : div_card10 = "" : div_card11 = "" : div_card12 = ""


        ' Tops stay in form pixels. Lefts become a whole percentage of the spread area, rounded
        ' up: if spread_width_one_percent is 9.6, a Left of 300 gives 31.25 and is written as 32%.
        ' The label sits 10 px above its form text box, so a Top of 200 writes top: 190px.
        div_cardText1 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_Pos1.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_Pos1.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        ' The text box content goes into the paragraph unchanged: unlike the spread description
        ' and the interpretations, it passes through neither make_string_html nor
        ' make_HTML_compatible_string. A txt_Pos1.Top of 0 gives top: -10px, so the label starts
        ' above the spread area's upper edge.
        div_cardText1 = div_cardText1 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_Pos1.Text & "</p></div>"

        ' Each numbered step stops once spread_num_cards positions are done. All seven ladders in
        ' this method follow the same pattern, so a thirteenth position needs a step in each one.
        ' A count outside 1 to 12 matches no exit, so all twelve positions are built and read from
        ' the form and from reading_array.
        If spread_num_cards = 1 Then GoTo skip_html2
        ' Position 2 repeats the position 1 label with txt_pos2. Each later step changes only the
        ' control and field number, so a change to the label style has to be made in all twelve
        ' label blocks.
        div_cardText2 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos2.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos2.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText2 = div_cardText2 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos2.Text & "</p></div>"
        ' With a count of 2 the ladder ends here, after labels 1 and 2 are built, and labels 3 to
        ' 12 keep the empty strings set above.
        If spread_num_cards = 2 Then GoTo skip_html2
        ' Worked example: txt_pos3 at Top 40 and Left 700, with 9.6 per percent, gives top: 30px
        ' and left: 73%, since 700 / 9.6 is about 72.9 and Math.Ceiling raises it to the next
        ' whole number.
        div_cardText3 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos3.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos3.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText3 = div_cardText3 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos3.Text & "</p></div>"

        ' A three-position spread leaves the ladder at this check. The same count check follows
        ' each label from 1 to 11, and label 12 is built only when none of those checks matched.
        If spread_num_cards = 3 Then GoTo skip_html2
        ' Math.Ceiling returns a whole-numbered Double, so the text reads like 73 with no
        ' decimals. A Left that divides exactly, such as 480 with 9.6 per percent, gives exactly
        ' 50% with nothing to round.
        div_cardText4 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos4.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos4.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText4 = div_cardText4 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos4.Text & "</p></div>"

        If spread_num_cards = 4 Then GoTo skip_html2
        div_cardText5 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos5.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos5.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText5 = div_cardText5 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos5.Text & "</p></div>"

        If spread_num_cards = 5 Then GoTo skip_html2
        div_cardText6 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos6.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos6.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText6 = div_cardText6 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos6.Text & "</p></div>"

        If spread_num_cards = 6 Then GoTo skip_html2

        div_cardText7 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos7.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos7.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText7 = div_cardText7 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos7.Text & "</p></div>"

        If spread_num_cards = 7 Then GoTo skip_html2

        div_cardText8 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos8.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos8.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText8 = div_cardText8 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos8.Text & "</p></div>"

        If spread_num_cards = 8 Then GoTo skip_html2

        div_cardText9 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos9.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos9.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText9 = div_cardText9 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos9.Text & "</p></div>"

        If spread_num_cards = 9 Then GoTo skip_html2

        div_cardText10 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos10.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos10.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText10 = div_cardText10 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos10.Text & "</p></div>"

        If spread_num_cards = 10 Then GoTo skip_html2

        div_cardText11 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos11.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos11.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText11 = div_cardText11 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos11.Text & "</p></div>"

        If spread_num_cards = 11 Then GoTo skip_html2

        ' Label 12 has no check after it. It is built for a count of 12, and for any count that
        ' matched none of the eleven checks, by falling through to skip_html2.
        div_cardText12 = "<div style=" & Chr(34) & _
        "font: " & font_size & "px georgia, serif" & " ; color: black ; top: " & (frm_reading.txt_pos12.Top - 10) & "px ;left: " & _
        Math.Ceiling(frm_reading.txt_pos12.Left / spread_width_one_percent) & "% ; width: " & html_cardtext_width & "px; height:18px" & _
        " ; background-color: #FFFFFF ; layer-background-color: #FFFFFF" & " ; position: absolute ; z-index: 1; visibility: show" & _
        Chr(34) & " > "
        div_cardText12 = div_cardText12 & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & frm_reading.txt_pos12.Text & "</p></div>"
' Every exit of the label ladder arrives here, so the card ladder below always starts with card 1.
skip_html2:


        ' reading_array is used from index 1. Each entry picks a card in pack_array, and
        ' sg_reversed chooses which of its two image files is shown. deck_path is joined to the
        ' file name with no separator added, unlike image_path and saved_readings_path, which get
        ' a slash in this module.
        If pack_array(reading_array(1)).sg_reversed = True Then
            ' The card div sets only top and left; the img width and height fix the size, which is
            ' html_card_width × html_card_height for every position. Card tops copy
            ' PictureBox1.Top with no offset, unlike the labels (−10) and shadows (+10). For Top
            ' 200 and Left 300 at 9.6 per percent, this writes top: 200px ; left: 32%.
            div_card1 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox1.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox1.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            ' This branch differs from the upright one only in the file name taken from
            ' pack_array. Nothing in the markup turns the image, so a reversed card looks the way
            ' its sg_reversed_imagefile file is drawn.
            div_card1 = div_card1 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(1)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card1 = div_card1 & "</div>"
        Else
            div_card1 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox1.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox1.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card1 = div_card1 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(1)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card1 = div_card1 & "</div>"
        End If
        ' reading_array(2) is read only after this check passes, so a spread of N positions needs
        ' valid reading_array entries only up to N. The same holds for every later card and for
        ' the interpretation ladder.
        If spread_num_cards = 1 Then GoTo skip_html3
        If pack_array(reading_array(2)).sg_reversed = True Then
            ' Card 2 follows the card 1 pattern with PictureBox2 and reading_array(2); each later
            ' card changes only those numbers.
            div_card2 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox2.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox2.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card2 = div_card2 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(2)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card2 = div_card2 & "</div>"
        Else
            div_card2 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox2.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox2.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card2 = div_card2 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(2)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card2 = div_card2 & "</div>"
        End If
        If spread_num_cards = 2 Then GoTo skip_html3
        If pack_array(reading_array(3)).sg_reversed = True Then
            div_card3 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox3.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox3.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card3 = div_card3 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(3)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card3 = div_card3 & "</div>"
        Else
            div_card3 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox3.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox3.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card3 = div_card3 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(3)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card3 = div_card3 & "</div>"
        End If
        If spread_num_cards = 3 Then GoTo skip_html3
        If pack_array(reading_array(4)).sg_reversed = True Then
            div_card4 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox4.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox4.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card4 = div_card4 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(4)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card4 = div_card4 & "</div>"
        Else
            div_card4 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox4.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox4.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card4 = div_card4 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(4)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card4 = div_card4 & "</div>"
        End If
        ' With a count of 4 the ladder leaves here after cards 1 to 4 are built, before
        ' reading_array(5) or PictureBox5 is read.
        If spread_num_cards = 4 Then GoTo skip_html3
        If pack_array(reading_array(5)).sg_reversed = True Then
            div_card5 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox5.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox5.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card5 = div_card5 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(5)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card5 = div_card5 & "</div>"
        Else
            div_card5 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox5.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox5.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card5 = div_card5 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(5)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card5 = div_card5 & "</div>"
        End If
        If spread_num_cards = 5 Then GoTo skip_html3
        If pack_array(reading_array(6)).sg_reversed = True Then
            div_card6 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox6.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox6.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card6 = div_card6 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(6)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card6 = div_card6 & "</div>"
        Else
            div_card6 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox6.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox6.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card6 = div_card6 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(6)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card6 = div_card6 & "</div>"
        End If
        If spread_num_cards = 6 Then GoTo skip_html3
        If pack_array(reading_array(7)).sg_reversed = True Then
            div_card7 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox7.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox7.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card7 = div_card7 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(7)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card7 = div_card7 & "</div>"
        Else
            div_card7 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox7.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox7.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card7 = div_card7 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(7)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card7 = div_card7 & "</div>"
        End If
        If spread_num_cards = 7 Then GoTo skip_html3
        If pack_array(reading_array(8)).sg_reversed = True Then
            div_card8 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox8.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox8.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card8 = div_card8 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(8)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card8 = div_card8 & "</div>"
        Else
            div_card8 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox8.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox8.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card8 = div_card8 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(8)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card8 = div_card8 & "</div>"
        End If
        If spread_num_cards = 8 Then GoTo skip_html3
        If pack_array(reading_array(9)).sg_reversed = True Then
            div_card9 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox9.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox9.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card9 = div_card9 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(9)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card9 = div_card9 & "</div>"
        Else
            div_card9 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox9.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox9.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card9 = div_card9 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(9)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card9 = div_card9 & "</div>"
        End If
        If spread_num_cards = 9 Then GoTo skip_html3
        If pack_array(reading_array(10)).sg_reversed = True Then
            div_card10 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox10.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox10.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card10 = div_card10 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(10)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card10 = div_card10 & "</div>"
        Else
            div_card10 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox10.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox10.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card10 = div_card10 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(10)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card10 = div_card10 & "</div>"
        End If
        If spread_num_cards = 10 Then GoTo skip_html3
        If pack_array(reading_array(11)).sg_reversed = True Then
            div_card11 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox11.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox11.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card11 = div_card11 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(11)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card11 = div_card11 & "</div>"
        Else
            div_card11 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox11.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox11.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card11 = div_card11 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(11)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card11 = div_card11 & "</div>"
        End If
        If spread_num_cards = 11 Then GoTo skip_html3
        ' The twelfth card is built for a count of 12, and for any count matching none of the
        ' checks, in which case all twelve reading_array entries are looked up in pack_array.
        If pack_array(reading_array(12)).sg_reversed = True Then
            div_card12 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox12.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox12.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card12 = div_card12 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(12)).sg_reversed_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card12 = div_card12 & "</div>"
        Else
            div_card12 = "<div style=" & Chr(34) & "top: " & frm_reading.PictureBox12.Top & "px ; left: " & _
                Math.Ceiling(frm_reading.PictureBox12.Left / spread_width_one_percent) & "% ; position: absolute ; z-index: 1; visibility: show;" & Chr(34) & ">" & vbNewLine
            div_card12 = div_card12 & "<img src=" & Chr(34) & "file:///" & deck_path & pack_array(reading_array(12)).sg_imagefile & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
             " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
            div_card12 = div_card12 & "</div>"
        End If
' Every exit of the card ladder lands here, so the shadow ladder always starts with shadow 1.
skip_html3:

        ' The shadow sits under its card, with z-index 0 against the card's 1. It is 10 px lower
        ' and one percent further right, which on the 960-wide area is 9.6 px, so the offset is
        ' nearly even both ways. It uses the same Math.Ceiling left as the card, so the sideways
        ' gap is always exactly one percent.
        div_card_shadow1 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox1.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox1.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        ' Every shadow uses the one card_shadow.jpg, scaled by the img attributes to the card
        ' size. A card at Top 200 and Left 300, with 9.6 per percent, is written at top 200px,
        ' left 32%, and its shadow at top 210px, left 33%.
        div_card_shadow1 = div_card_shadow1 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
         " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow1 = div_card_shadow1 & "</div>"
        ' The shadow ladder has no sg_reversed test because the shadow image is the same for
        ' upright and reversed cards; it reads only the PictureBoxN positions.
        If spread_num_cards = 1 Then GoTo skip_html4
        div_card_shadow2 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox2.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox2.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow2 = div_card_shadow2 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow2 = div_card_shadow2 & "</div>"
        If spread_num_cards = 2 Then GoTo skip_html4
        div_card_shadow3 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox3.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox3.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow3 = div_card_shadow3 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow3 = div_card_shadow3 & "</div>"

        If spread_num_cards = 3 Then GoTo skip_html4
        div_card_shadow4 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox4.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox4.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow4 = div_card_shadow4 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow4 = div_card_shadow4 & "</div>"

        If spread_num_cards = 4 Then GoTo skip_html4
        div_card_shadow5 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox5.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox5.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow5 = div_card_shadow5 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow5 = div_card_shadow5 & "</div>"

        If spread_num_cards = 5 Then GoTo skip_html4
        div_card_shadow6 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox6.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox6.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow6 = div_card_shadow6 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow6 = div_card_shadow6 & "</div>"

        If spread_num_cards = 6 Then GoTo skip_html4
        div_card_shadow7 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox7.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox7.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow7 = div_card_shadow7 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow7 = div_card_shadow7 & "</div>"

        If spread_num_cards = 7 Then GoTo skip_html4
        div_card_shadow8 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox8.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox8.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow8 = div_card_shadow8 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow8 = div_card_shadow8 & "</div>"

        If spread_num_cards = 8 Then GoTo skip_html4
        div_card_shadow9 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox9.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox9.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow9 = div_card_shadow9 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow9 = div_card_shadow9 & "</div>"

        If spread_num_cards = 9 Then GoTo skip_html4
        div_card_shadow10 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox10.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox10.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow10 = div_card_shadow10 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow10 = div_card_shadow10 & "</div>"

        If spread_num_cards = 10 Then GoTo skip_html4
        div_card_shadow11 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox11.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox11.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow11 = div_card_shadow11 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
      " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow11 = div_card_shadow11 & "</div>"

        If spread_num_cards = 11 Then GoTo skip_html4
        div_card_shadow12 = "<div style=" & Chr(34) & "top: " & (frm_reading.PictureBox12.Top + 10) & "px ; left: " & _
            Math.Ceiling(frm_reading.PictureBox12.Left / spread_width_one_percent) + 1 & "% ; position: absolute ; z-index: 0; visibility: show;" & Chr(34) & ">" & vbNewLine
        div_card_shadow12 = div_card_shadow12 & "<img src=" & Chr(34) & "file:///" & image_path & "/card_shadow.jpg" & Chr(34) & " width=" & Chr(34) & html_card_width & Chr(34) & _
     " height=" & Chr(34) & html_card_height & Chr(34) & ">" & vbNewLine
        div_card_shadow12 = div_card_shadow12 & "</div>"

skip_html4:

        ' Left and width here are rounded to the nearest percent with CInt, not up with
        ' Math.Ceiling as for the cards. A spread name at the same form X as a card can therefore
        ' start one percent further left: 31.25 gives 31% here but 32% for a card.
        div_spread_name = "<div style=" & Chr(34) & _
            "top: " & frm_reading.txt_spread_name.Top & "px ; left: " & CInt(frm_reading.txt_spread_name.Left / spread_width_one_percent) & "% ; width: " & _
            CInt(frm_reading.txt_spread_name.Width / spread_width_one_percent) & "%; height: " & frm_reading.txt_spread_name.Height & _
            "px ; position: absolute ; z-index: 1; visibility: show" & Chr(34) & " > "
        ' The spread name goes in bold with no conversion. Its left and width are percentages of
        ' the 960 px area, but its height stays in form pixels: Left 96, Width 480 and Height 20
        ' give left 10%, width 50% and height 20px.
        div_spread_name = div_spread_name & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & "<font face=" & Chr(34) & "Georgia" & Chr(34) & " size=" & Chr(34) & " 2" & Chr(34) & _
            " >" & "<b>" & frm_reading.txt_spread_name.Text & "</b></font><BR></P></div>"

        ' The description uses the same CInt rounding. Left 480 and Width 460, with 9.6 per
        ' percent, give 50% and 48%, because 460 / 9.6 is about 47.9 and rounds up; its height
        ' comes from the text box's Height in pixels.
        div_spread_description = "<div style=" & Chr(34) & _
            "top: " & frm_reading.txt_spread_description.Top & "px ; left: " & CInt(frm_reading.txt_spread_description.Left / spread_width_one_percent) & "% ; width: " & _
            CInt(frm_reading.txt_spread_description.Width / spread_width_one_percent) & "%; height: " & frm_reading.txt_spread_description.Height & _
            "px ; position: absolute ; z-index: 1; visibility: show" & Chr(34) & " > "


        ' This is the only text passed through make_string_html. The interpretation entries below
        ' go through make_HTML_compatible_string, and the position texts and meanings go through
        ' neither.
        div_spread_description = div_spread_description & "<p align=" & Chr(34) & "left" & Chr(34) & ">" & "<font face=" & Chr(34) & "Georgia" & Chr(34) & " size=" & Chr(34) & " 2" & Chr(34) & _
            " >" & make_string_html(frm_reading.txt_spread_description.Text) & "</font><BR></P></div>"


        ' Only position 1 assigns rather than appends. That both drops the previous reading's text
        ' and opens the single font tag shared by all positions. sg_interpretation_index selects
        ' the same entry in either the reversed or the upright table.
        If pack_array(reading_array(1)).sg_reversed = True Then
            ' Georgia at HTML size 2 in black applies to every position block written inside this
            ' tag, up to the single closing tag after skip_html5.
            interpretation_string = "<font face=" & Chr(34) & "Georgia" & Chr(34) & " size=" & Chr(34) & _
                "2" & Chr(34) & " " & "color=" & Chr(34) & "#000000" & Chr(34) & ">"
            ' Each position block is a bold heading with the label text, then txt_pos_meaningN,
            ' then the table entry, with two <br> after the meaning and after the entry. An entry
            ' such as "Calm" & vbCrLf & "Rest" shows on two lines because its carriage return
            ' becomes <br>.
            interpretation_string = interpretation_string & "<b>POSITION 1 - " & frm_reading.txt_Pos1.Text & "</b><br>" _
                       & frm_reading.txt_pos_meaning1.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(1)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            ' The upright branch builds the same heading and meaning as the reversed one, so on
            ' the page only the table entry shows which way the card was drawn.
            interpretation_string = "<font face=" & Chr(34) & "Georgia" & Chr(34) & " size=" & Chr(34) & _
                "2" & Chr(34) & " " & "color=" & Chr(34) & "#000000" & Chr(34) & ">"
            interpretation_string = interpretation_string & "<b>POSITION 1 - " & frm_reading.txt_Pos1.Text & "</b><br>" _
                       & frm_reading.txt_pos_meaning1.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(1)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        ' From position 2 on, each block appends, so the blocks in interpretation_string follow
        ' the position numbers from 1 up to spread_num_cards.
        If spread_num_cards = 1 Then GoTo skip_html5
        If pack_array(reading_array(2)).sg_reversed = True Then
            ' Headings 2 to 12 put a vbNewLine after the <br>, unlike position 1. This changes
            ' only the layout of the saved source, because the browser treats that line break as
            ' white space.
            interpretation_string = interpretation_string & "<b>POSITION 2 - " & frm_reading.txt_pos2.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning2.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(2)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 2 - " & frm_reading.txt_pos2.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning2.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(2)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        ' A count of 2 leaves here, so interpretation_string ends with the position 2 block and
        ' then gets its closing font tag.
        If spread_num_cards = 2 Then GoTo skip_html5
        If pack_array(reading_array(3)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 3 - " & frm_reading.txt_pos3.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning3.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(3)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 3 - " & frm_reading.txt_pos3.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning3.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(3)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 3 Then GoTo skip_html5
        If pack_array(reading_array(4)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 4 - " & frm_reading.txt_pos4.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning4.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(4)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 4 - " & frm_reading.txt_pos4.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning4.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(4)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 4 Then GoTo skip_html5
        If pack_array(reading_array(5)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 5 - " & frm_reading.txt_pos5.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning5.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(5)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 5 - " & frm_reading.txt_pos5.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning5.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(5)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 5 Then GoTo skip_html5
        If pack_array(reading_array(6)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 6 - " & frm_reading.txt_pos6.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning6.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(6)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 6 - " & frm_reading.txt_pos6.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning6.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(6)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 6 Then GoTo skip_html5
        If pack_array(reading_array(7)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 7 - " & frm_reading.txt_pos7.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning7.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(7)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 7 - " & frm_reading.txt_pos7.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning7.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(7)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 7 Then GoTo skip_html5
        If pack_array(reading_array(8)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 8 - " & frm_reading.txt_pos8.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning8.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(8)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 8 - " & frm_reading.txt_pos8.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning8.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(8)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 8 Then GoTo skip_html5
        If pack_array(reading_array(9)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 9 - " & frm_reading.txt_pos9.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning9.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(9)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 9 - " & frm_reading.txt_pos9.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning9.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(9)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 9 Then GoTo skip_html5
        If pack_array(reading_array(10)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 10 - " & frm_reading.txt_pos10.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning10.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(10)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 10 - " & frm_reading.txt_pos10.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning10.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(10)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        If spread_num_cards = 10 Then GoTo skip_html5
        If pack_array(reading_array(11)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 11 - " & frm_reading.txt_pos11.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning11.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(11)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 11 - " & frm_reading.txt_pos11.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning11.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(11)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If

        ' Position 12 is appended for a count of 12, and for any count matching none of the checks
        ' above.
        If spread_num_cards = 11 Then GoTo skip_html5
        If pack_array(reading_array(12)).sg_reversed = True Then
            interpretation_string = interpretation_string & "<b>POSITION 12 - " & frm_reading.txt_pos12.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning12.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_reversed(pack_array(reading_array(12)).sg_interpretation_index)) & _
                       "<br><br>" & vbNewLine
        Else
            interpretation_string = interpretation_string & "<b>POSITION 12 - " & frm_reading.txt_pos12.Text & "</b><br>" & vbNewLine _
                       & frm_reading.txt_pos_meaning12.Text & "<br><br>" & make_HTML_compatible_string(interpretation_array_upright(pack_array(reading_array(12)).sg_interpretation_index)) & "<br><br>" & _
                       vbNewLine
        End If
        If spread_num_cards = 12 Then GoTo skip_html5


' Every exit of the interpretation ladder lands here, including the fall-through after position
' 12.
skip_html5:
        ' Closes the one font tag opened in the position 1 block. Every exit of the ladder above
        ' jumps to skip_html5 just before this line, so the tag is always closed exactly once.
        interpretation_string = interpretation_string & "</font>"
        'T O P  of H T M L
        HTML_str = HTML_str & "<!-- tsg logo section -->" & vbNewLine
        ' Header pieces use fixed pixel positions, independent of the form. The logo is drawn at
        ' 250 × 80 whatever the image's own size.
        HTML_str = HTML_str & "<div style=" & Chr(34) & "top: 20px ; left: 20PX ; width: 250; height: 80px ; position: absolute ; z-index: 1; visibility: show" & Chr(34) & ">" & vbNewLine
        ' The logo, title and date blocks are placed from the page's own top-left, outside the
        ' spread area. Their bottoms fall at 100, 70 and 94 px, all above the spread area's top at
        ' 120px.
        HTML_str = HTML_str & "<img src=" & Chr(34) & "file:///" & image_path & "/tarotsg_logo.gif" & Chr(34) & " width=" & Chr(34) & "250" & Chr(34) & " height=" & Chr(34) & "80" & Chr(34) & ">" & vbNewLine
        HTML_str = HTML_str & "</div>" & vbNewLine
        ' Blank lines and HTML comments such as the ones around here only lay out the saved
        ' source; they add nothing visible to the page.
        HTML_str = HTML_str & "" & vbNewLine
        HTML_str = HTML_str & "<!-- reading title -->" & vbNewLine
        ' The title block runs from 303 to 947 px. Its right alignment puts the end of the title
        ' near that edge, a little inside the width of the 960 px spread area below.
        HTML_str = HTML_str & "<div style=" & Chr(34) & "top: 20px ; left: 303PX ; width: 644; height: 50px ; position: absolute ; z-index: 1; visibility: show" & Chr(34) & ">" & vbNewLine
        ' reading_title goes in unchanged, in size 5 Georgia and dark red #800000, the same colour
        ' as the date.
        HTML_str = HTML_str & "<p align=" & Chr(34) & "right" & Chr(34) & ">" & "<font face=" & Chr(34) & "Georgia" & Chr(34) & " size=" & Chr(34) & "5" & Chr(34) & " " & "color=" & Chr(34) & "#800000" & Chr(34) & ">" & reading_title & "</font></p><br>"
        HTML_str = HTML_str & "</div>" & vbNewLine
        HTML_str = HTML_str & "" & vbNewLine
        HTML_str = HTML_str & "<!-- reading date -->" & vbNewLine
        ' The date block spans 500 to 942 px, starting at top 60. The time comes first in 24-hour
        ' HH:mm form, so half past two in the afternoon shows as 14:30, followed by a dash and the
        ' long date.
        HTML_str = HTML_str & "<div style=" & Chr(34) & "top: 60px ; left: 500PX ; width: 442; height: 34px ; position: absolute ; z-index: 1; visibility: show" & Chr(34) & ">" & vbNewLine
        ' Day and month names in the long date follow the current culture.
        HTML_str = HTML_str & "<p align=" & Chr(34) & "right" & Chr(34) & ">" & "<font face=" & Chr(34) & "Georgia" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & " " & "color=" & Chr(34) & "#800000" & Chr(34) & ">" & _
         Format(Now, "HH:mm") & " - " & Format(Now, "dddd dd MMMM yyyy") & "</font></p>"
        HTML_str = HTML_str & "</div>" & vbNewLine
        HTML_str = HTML_str & "" & vbNewLine
        HTML_str = HTML_str & "<!-- Large graphics area for reading spread -->" & vbNewLine
        ' Percentage lefts for the labels, shadows and cards resolve against this div's width.
        ' Tops are the form's pixel values used as they are, measured from this div's top at
        ' 120px.
        HTML_str = HTML_str & "<div style=" & Chr(34) & "top: 120px ; left: 0PX ; width: 960; height: 800px ; position: absolute ; z-index: 1; visibility: show" & _
    Chr(34) & ">" & vbNewLine
        HTML_str = HTML_str & "" & vbNewLine
        HTML_str = HTML_str & "<!-- Spread name -->" & vbNewLine
        ' The spread name and description are the first children of the spread area, so their form
        ' Tops are measured from 120 px, like the card tops.
        HTML_str = HTML_str & div_spread_name & vbNewLine & vbNewLine

        HTML_str = HTML_str & "<!-- Spread description -->" & vbNewLine
        HTML_str = HTML_str & div_spread_description & vbNewLine & vbNewLine

        ' Label 1 is appended without a check because every spread has position 1. The three
        ' ladders that follow append labels, shadows and cards for positions 1 to
        ' spread_num_cards, in that order.
        HTML_str = HTML_str & div_cardText1 & vbNewLine
        ' Output order is labels, then shadows, then cards. Shadows sit under everything by
        ' z-index. Labels and cards share z-index 1, so where a card overlaps a label, the card is
        ' written later and covers it.
        If spread_num_cards = 1 Then GoTo skip_html
        ' Each append ladder exits on the same counts as the ladder that built its fragments, so
        ' only fragments built in this call are appended.
        HTML_str = HTML_str & div_cardText2 & vbNewLine
        If spread_num_cards = 2 Then GoTo skip_html
        ' For a count of 3 this ladder appends labels 1 to 3, and the check after label 3 jumps to
        ' skip_html, straight to the shadows.
        HTML_str = HTML_str & div_cardText3 & vbNewLine
        If spread_num_cards = 3 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText4 & vbNewLine
        If spread_num_cards = 4 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText5 & vbNewLine
        If spread_num_cards = 5 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText6 & vbNewLine
        If spread_num_cards = 6 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText7 & vbNewLine
        If spread_num_cards = 7 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText8 & vbNewLine
        If spread_num_cards = 8 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText9 & vbNewLine
        If spread_num_cards = 9 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText10 & vbNewLine
        If spread_num_cards = 10 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText11 & vbNewLine
        If spread_num_cards = 11 Then GoTo skip_html
        HTML_str = HTML_str & div_cardText12 & vbNewLine
skip_html:
        ' Shadows are appended after all labels and before any card. Their z-index 0 keeps them
        ' under both, whatever the order in the file.
        HTML_str = HTML_str & div_card_shadow1 & vbNewLine
        If spread_num_cards = 1 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow2 & vbNewLine
        If spread_num_cards = 2 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow3 & vbNewLine
        If spread_num_cards = 3 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow4 & vbNewLine
        If spread_num_cards = 4 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow5 & vbNewLine
        If spread_num_cards = 5 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow6 & vbNewLine
        If spread_num_cards = 6 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow7 & vbNewLine
        If spread_num_cards = 7 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow8 & vbNewLine
        If spread_num_cards = 8 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow9 & vbNewLine
        If spread_num_cards = 9 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow10 & vbNewLine
        If spread_num_cards = 10 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow11 & vbNewLine
        If spread_num_cards = 11 Then GoTo skip_html6
        HTML_str = HTML_str & div_card_shadow12 & vbNewLine
skip_html6:

        ' Cards come last, so among the elements at z-index 1 a card written after a label or
        ' after another card is drawn over it. Where two cards overlap, the higher position number
        ' covers the lower one.
        HTML_str = HTML_str & div_card1 & vbNewLine
        If spread_num_cards = 1 Then GoTo skip_html7
        HTML_str = HTML_str & div_card2 & vbNewLine
        If spread_num_cards = 2 Then GoTo skip_html7
        HTML_str = HTML_str & div_card3 & vbNewLine
        If spread_num_cards = 3 Then GoTo skip_html7
        HTML_str = HTML_str & div_card4 & vbNewLine
        If spread_num_cards = 4 Then GoTo skip_html7
        HTML_str = HTML_str & div_card5 & vbNewLine
        If spread_num_cards = 5 Then GoTo skip_html7
        HTML_str = HTML_str & div_card6 & vbNewLine
        If spread_num_cards = 6 Then GoTo skip_html7
        HTML_str = HTML_str & div_card7 & vbNewLine
        If spread_num_cards = 7 Then GoTo skip_html7
        HTML_str = HTML_str & div_card8 & vbNewLine
        If spread_num_cards = 8 Then GoTo skip_html7
        HTML_str = HTML_str & div_card9 & vbNewLine
        If spread_num_cards = 9 Then GoTo skip_html7
        HTML_str = HTML_str & div_card10 & vbNewLine
        If spread_num_cards = 10 Then GoTo skip_html7
        HTML_str = HTML_str & div_card11 & vbNewLine
        If spread_num_cards = 11 Then GoTo skip_html7
        ' Card 12 is appended only when no earlier check matched.
        HTML_str = HTML_str & div_card12 & vbNewLine
skip_html7:
        ' Closes the spread area opened with top 120px and height 800px. The interpretation div
        ' written next starts at 921px, one pixel past 120 + 800, so it must move if either of
        ' those values changes. Everything inside is absolutely positioned, so nothing pushes the
        ' interpretations down. A card whose form Top plus its height passes 800 will overlap that
        ' text.
        HTML_str = HTML_str & "</div>"

        'interpretations section 
        HTML_str = HTML_str & "<div style=" & Chr(34) & "top: 921px ; left: 50PX ; width: 900; height: 100% ; position: absolute ; z-index: 1; visibility: show" & Chr(34) & ">"
        ' interpretation_string already ends with the closing font tag, so the link line that
        ' follows is outside that font.
        HTML_str = HTML_str & interpretation_string & _
        "<br><br> Tarot-SG - <a href=" & Chr(34) & "http://reading-app.example" & Chr(34) & ">http://reading-app.example</a><BR><BR>" & vbNewLine
        ' Closes the interpretation div, which spans 50 to 950 px across and holds the position
        ' blocks and the closing link line.
        HTML_str = HTML_str & "</div>" & vbNewLine

        ' These breaks are in normal flow while everything before them is absolutely positioned,
        ' so they sit at the top of the body rather than below the interpretations.
        HTML_str = HTML_str & "<br>" & vbNewLine & "<br>" & vbNewLine

        HTML_str = HTML_str & "</body>" & vbNewLine
        HTML_str = HTML_str & "</html>" & vbNewLine

        Try
            ' The file is written before it is opened, and the saved list is refreshed afterwards
            ' so that it includes the new file. HTML_save_filename must already hold the name; it
            ' is joined to saved_readings_path with a slash. A failure in any of the three
            ' calls goes to a message box, and the calls after it are skipped.
            save_reading(saved_readings_path & "/" & HTML_save_filename, HTML_str)
            ' explorer.exe opens the page in whichever program Windows
            ' associates with its extension.
            Process.Start("explorer.exe", saved_readings_path & "/" & HTML_save_filename)
            enumerate_saved_readings()
        Catch ex As System.Exception
            ' Only the message text is shown. HTML_str and the fragment fields still hold the page
            ' just built, because nothing here clears them.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' An exception from the path, such as a folder that does not exist, is raised by the
    ''' StreamWriter constructor before any text is written, and reaches the Try in make_HTML.
    ''' </summary>
    Public Sub save_reading(ByVal strFullPath As String, ByVal strString As String)
        ' A StreamWriter given only a path replaces any existing file of that name and writes
        ' UTF-8, the charset the page declares in its meta tag. Changing either one means changing
        ' the other.
        Dim objWriter As New System.IO.StreamWriter(strFullPath)
        ' The whole page is written in one call.
        objWriter.Write(strString)
        ' This runs while the text may still be in the writer's buffer; it is only certain to be
        ' on disk after Close.
        Application.DoEvents()
        ' Close flushes the buffered text and releases the file, and make_HTML starts explorer.exe
        ' only after save_reading returns, so the page it opens is complete on disk.
        objWriter.Close()
        objWriter.Dispose()
    End Sub

    ''' <summary>
    ''' Marks line breaks in plain text for the interpretation section. Example: "a" &amp; vbCrLf
    ''' &amp; "b" becomes "a&lt;br&gt;" &amp; vbLf &amp; "b".
    ''' </summary>
    Public Function make_HTML_compatible_string(ByVal src_text As String) As String
        Dim res_text As String = ""
        ' m, n and p are Long; p runs from n, which is always 1, to m, the length of src_text.
        Dim m As Long
        Dim n As Long
        Dim p As Long

        Dim single_char As String

        ' Mid is 1-based, hence the loop from 1 to Len. Len of Nothing is 0, so Nothing and an
        ' empty string both run no iterations and return the empty res_text.
        n = 1
        m = Len(src_text)
        ' Each step appends to res_text, so the output keeps the input's order and grows by 3
        ' characters for each carriage return: "a" & vbCr & "b", 3 characters, becomes "a<br>b",
        ' 6.
        For p = n To m
            ' p never exceeds Len(src_text), so Mid returns exactly one character here and Asc
            ' below never receives an empty string.
            single_char = Mid(src_text, p, 1)
            ' Only carriage returns (code 13) become <br>. A Windows line break CR LF becomes
            ' "<br>" followed by the LF, which the browser shows as a space. Every other
            ' character, including '<' and '&', is copied unchanged.
            If Asc(single_char) = 13 Then : res_text = res_text & "<br>" : Else : res_text = res_text & single_char : End If
        Next
        ' The result contains no carriage returns, because each one was replaced; line feeds and
        ' all other characters stay as they were.
        Return res_text
    End Function

End Module
