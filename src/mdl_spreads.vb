''' <summary>
''' Holds the current spread and lays it out on the reading window's panel, frm_reading.obj_panel.
''' A spread file (.tss in spreads_path) is a "{key}value" file holding the spread designer's
''' fields. Lefts, tops and sizes are kept in percent of the panel and turned into pixels here.
''' </summary>
Module mdl_spreads

    ''' <summary>
    ''' 1 to 12: the positions shown on the reading window and the picks a reading asks for.
    ''' </summary>
    Public spread_num_cards As Integer
    ''' <summary>
    ''' One percent of the reading panel's width and height, in pixels.
    ''' </summary>
    Public spread_width_one_percent As Double
    Public spread_height_one_percent As Double
    Public spread_card_height_percent As Integer
    Public spread_card_height_pixels As Integer
    Public spread_card_width_pixels As Integer
    Public shadow_h_offset_percent As Integer
    Public shadow_v_offset_percent As Integer
    Public shadow_h_offset_pixels As Integer
    Public shadow_v_offset_pixels As Integer
    Public spread_description_string As String
    ''' <summary>
    ''' True when the spread names its own skin, which then replaces the one chosen on frm_Main.
    ''' </summary>
    Public spread_isthemed As Boolean
    ''' <summary>
    ''' The spread designer's radio button choice: "Card 1" to "Card 12", "Spread Name", "Spread
    ''' Description" or "Nothing". frm_reading.obj_panel_Click moves that item.
    ''' </summary>
    Public spread_designer_selected_control As String = "Nothing"

    ''' <summary>
    ''' Pairs of a spread file key and the spread designer field that holds its value.
    ''' </summary>
    Private Function spread_fields() As List(Of String())
        Dim fields As New List(Of String()) From {
            ({"spread_name", "txt_spread_name"}), ({"spread_description", "txt_spread_description"}),
            ({"link1_text", "txt_link1_text"}), ({"link1_url", "txt_link1_url"}),
            ({"link2_text", "txt_link2_text"}), ({"link2_url", "txt_link2_url"}),
            ({"num_cards", "combo_spread_num_cards"}), ({"card_height", "scroll_card_height_percentage"}),
            ({"shadow_h", "scroll_h_shadow_percent"}), ({"shadow_v", "scroll_v_shadow_percent"}),
            ({"name_left", "txt_nameL"}), ({"name_top", "txt_nameT"}),
            ({"description_left", "txt_descriptionL"}), ({"description_top", "txt_descriptionT"}),
            ({"description_width", "scroll_descrW"}), ({"description_height", "scroll_descrH"}),
            ({"skin", "combo_select_skin"})}
        For i As Integer = 1 To 12
            fields.Add({"card" & i & "_position", "txt_card" & i & "_position"})
            fields.Add({"card" & i & "_meaning", "txt_position_meaning_" & i})
            fields.Add({"card" & i & "_left", "txt_card" & i & "L"})
            fields.Add({"card" & i & "_top", "txt_card" & i & "T"})
        Next
        Return fields
    End Function

    Private Function designer_control(ByVal control_name As String) As Control
        Return frm_spread_designer.Controls.Find(control_name, True)(0)
    End Function

    Private Function reading_control(ByVal control_name As String) As Control
        Return frm_reading.obj_panel.Controls(control_name)
    End Function

    ''' <summary>
    ''' Fills the spread designer from spreads_path + spread_filename, loads the spread's own skin or
    ''' else the skin chosen on frm_Main, and lays the reading window out.
    ''' </summary>
    Public Sub load_spread(ByVal spread_filename As String)
        Load_sg_inifile(spreads_path & "/" & spread_filename)
        For Each field As String() In spread_fields()
            Dim field_value As String = read_sg_inistring("{" & field(0) & "}")
            Dim field_control As Control = designer_control(field(1))
            If TypeOf field_control Is ScrollBar Then
                CType(field_control, ScrollBar).Value = CInt(field_value)
            Else
                field_control.Text = field_value
            End If
        Next
        spread_description_string = frm_spread_designer.txt_spread_description.Text

        spread_isthemed = (frm_spread_designer.combo_select_skin.Text <> "none")
        If spread_isthemed Then
            load_skin(frm_spread_designer.combo_select_skin.Text)
        Else
            load_skin(frm_Main.combo_select_skin.Text & ".skin")
        End If

        spread_designer_show_changes()
    End Sub

    ''' <summary>
    ''' Writes the spread designer's fields to spreads_path + spread_filename, in the keys that
    ''' load_spread reads. Each value ends with a line break, as the readers expect.
    ''' </summary>
    Public Sub save_spread(ByVal spread_filename As String)
        str_ini_data = ""
        For Each field As String() In spread_fields()
            Dim field_control As Control = designer_control(field(1))
            Dim field_value As String = field_control.Text
            If TypeOf field_control Is ScrollBar Then field_value = CStr(CType(field_control, ScrollBar).Value)
            str_ini_data &= "{" & field(0) & "}" & field_value & vbCrLf
        Next
        save_sg_inifile(spreads_path & "/" & spread_filename)
    End Sub

    ''' <summary>
    ''' Applies the spread designer's fields to the reading window: texts, card count, card and
    ''' shadow sizes, and the percent positions turned into pixels.
    ''' </summary>
    Public Sub spread_designer_show_changes()
        spread_width_one_percent = frm_reading.obj_panel.Width / 100
        spread_height_one_percent = frm_reading.obj_panel.Height / 100

        With frm_spread_designer
            frm_reading.txt_spread_name.Text = .txt_spread_name.Text
            frm_reading.txt_spread_description.Text = .txt_spread_description.Text
            frm_reading.lbl_link_1.Text = .txt_link1_text.Text
            frm_reading.lbl_link_2.Text = .txt_link2_text.Text
            For i As Integer = 1 To 12
                reading_control("txt_pos" & i).Text = designer_control("txt_card" & i & "_position").Text
                reading_control("txt_pos_meaning" & i).Text = designer_control("txt_position_meaning_" & i).Text
            Next

            spread_num_cards = .combo_spread_num_cards.Text
            set_spread_card_visibility()

            spread_card_height_percent = .scroll_card_height_percentage.Value
            spread_card_height_pixels = spread_card_height_percent * spread_height_one_percent
            spread_card_width_pixels = spread_card_height_pixels * 0.625
            set_spread_card_sizes()
            shadow_h_offset_percent = .scroll_h_shadow_percent.Value
            shadow_v_offset_percent = .scroll_v_shadow_percent.Value
            shadow_h_offset_pixels = CInt(spread_card_width_pixels / 100) * shadow_h_offset_percent
            shadow_v_offset_pixels = CInt(spread_card_height_pixels / 100) * shadow_v_offset_percent

            For i As Integer = 1 To 12
                reading_control("PictureBox" & i).Left = designer_control("txt_card" & i & "L").Text * spread_width_one_percent
                reading_control("PictureBox" & i).Top = designer_control("txt_card" & i & "T").Text * spread_height_one_percent
            Next
            frm_reading.txt_spread_name.Left = .txt_nameL.Text * spread_width_one_percent
            frm_reading.txt_spread_name.Top = .txt_nameT.Text * spread_height_one_percent
            frm_reading.txt_spread_description.Left = .txt_descriptionL.Text * spread_width_one_percent
            frm_reading.txt_spread_description.Top = .txt_descriptionT.Text * spread_height_one_percent
            frm_reading.txt_spread_description.Width = .scroll_descrW.Value * spread_width_one_percent
            frm_reading.txt_spread_description.Height = .scroll_descrH.Value * spread_height_one_percent
        End With

        set_spread_text_and_shadow_positions()
    End Sub

    ''' <summary>
    ''' The reverse of spread_designer_show_changes for positions: the cards', name's and
    ''' description's places on the reading window, back into the designer's percent fields.
    ''' </summary>
    Public Sub spread_designer_get_positions()
        With frm_spread_designer
            For i As Integer = 1 To 12
                designer_control("txt_card" & i & "L").Text = CInt(reading_control("PictureBox" & i).Left / spread_width_one_percent)
                designer_control("txt_card" & i & "T").Text = CInt(reading_control("PictureBox" & i).Top / spread_height_one_percent)
            Next
            .txt_nameL.Text = CInt(frm_reading.txt_spread_name.Left / spread_width_one_percent)
            .txt_nameT.Text = CInt(frm_reading.txt_spread_name.Top / spread_height_one_percent)
            .txt_descriptionL.Text = CInt(frm_reading.txt_spread_description.Left / spread_width_one_percent)
            .txt_descriptionT.Text = CInt(frm_reading.txt_spread_description.Top / spread_height_one_percent)
        End With
    End Sub

    ''' <summary>
    ''' Cards, position names and shadows 1 to spread_num_cards are shown, the rest hidden.
    ''' </summary>
    Public Sub set_spread_card_visibility()
        For i As Integer = 1 To 12
            reading_control("PictureBox" & i).Visible = (i <= spread_num_cards)
            reading_control("txt_pos" & i).Visible = (i <= spread_num_cards)
            reading_control("RectangleShape" & i).Visible = (i <= spread_num_cards)
        Next
    End Sub

    Public Sub set_spread_card_sizes()
        For i As Integer = 1 To 12
            reading_control("PictureBox" & i).Size = New Size(spread_card_width_pixels, spread_card_height_pixels)
            reading_control("RectangleShape" & i).Size = New Size(spread_card_width_pixels, spread_card_height_pixels)
        Next
    End Sub

    ''' <summary>
    ''' Each position name sits centred above its card, its meaning to the card's right, and its
    ''' shadow behind the card, offset by the shadow pixels.
    ''' </summary>
    Public Sub set_spread_text_and_shadow_positions()
        For i As Integer = 1 To 12
            Dim card As Control = reading_control("PictureBox" & i)
            Dim position_name As Control = reading_control("txt_pos" & i)
            Dim position_meaning As Control = reading_control("txt_pos_meaning" & i)
            position_name.Left = card.Left + (card.Width - position_name.Width) / 2
            position_name.Top = card.Top - position_name.Height - 2
            position_meaning.Left = card.Left + card.Width + shadow_h_offset_pixels + 4
            position_meaning.Top = card.Top
            reading_control("RectangleShape" & i).Left = card.Left + shadow_h_offset_pixels
            reading_control("RectangleShape" & i).Top = card.Top + shadow_v_offset_pixels
        Next
    End Sub

End Module
