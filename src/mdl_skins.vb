''' <summary>
''' Applies a visual skin. load_skin reads a skin INI file from skins_path, or default.skin if it is
''' missing, and stores its two background image names and its text and shadow RGB colours in module
''' fields. It mirrors the colours in frm_skin_designer's scroll bars and samples, sets the
''' backgrounds of seven forms and one panel, then repaints through set_shadow_color and
''' set_text_color. save_skin writes the colour fields back to a skin file, and
''' load_skin_preview_option loads the auto-preview setting into its checkbox and flag.
''' </summary>
Module mdl_skins

    ''' <summary>
    ''' Colour components passed to Color.FromArgb, which throws unless each is 0 to 255.
    ''' </summary>
    Structure sg_RGB
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer
    End Structure

    ''' <summary>
    ''' Name of the skin file actually loaded, after any fallback to default.skin.
    ''' </summary>
    Public current_skin_fn As String
    Public spread_background As String
    Public skin_background As String
    Public skin_text_color As sg_RGB
    Public skin_shadow_color As sg_RGB
    ''' <summary>
    ''' Mirrors the options checkbox set by load_skin_preview_option.
    ''' </summary>
    Public enable_skin_auto_preview As Boolean


    ''' <summary>
    ''' Only the exact lowercase text "true" enables the preview; the comparison is case-sensitive,
    ''' so "True" or any other value disables it. The initial value of strHold is always replaced.
    ''' </summary>
    Public Sub load_skin_preview_option()

        Dim strHold As String = "True"
        '-----------------------------------------------------
        '----------first get the background switch---------
        '-----------------------------------------------------
        strHold = get_user_setting("settings", "skin_auto_preview", "true")
        If strHold = "true" Then
            frm_options.check_enable_skin_auto_preview.Checked = True
            enable_skin_auto_preview = True
        Else
            frm_options.check_enable_skin_auto_preview.Checked = False
            enable_skin_auto_preview = False
        End If
    End Sub
    Public Sub load_skin(skin_filename As String)
        Dim thisSkin As IniFile

        ' A missing skin file falls back to default.skin, whose own existence is not checked here.
        If Not System.IO.File.Exists(skins_path & "/" & skin_filename) Then
            '--could not find the skin file------
            skin_filename = "default.skin"        'file not found pickup the default file
        End If

        current_skin_fn = skin_filename

        thisSkin = New IniFile(skins_path & "/" & skin_filename)
        ' Missing keys default to default_background.jpg, and the existence checks that follow
        ' swap any absent image name for it before the Image.FromFile calls below.
        skin_background = thisSkin.GetString("graphics", "background", "default_background.jpg")
        spread_background = thisSkin.GetString("graphics", "spread_background", "default_background.jpg")
        If Not System.IO.File.Exists(skin_backgrounds_path & "/" & skin_background) Then skin_background = "default_background.jpg"
        If Not System.IO.File.Exists(skin_backgrounds_path & "/" & spread_background) Then spread_background = "default_background.jpg"

        ' Missing colour keys default to 100; the scroll bars receive the values before any form
        ' is recoloured, and a value outside a scroll bar's Minimum to Maximum range throws there.
        skin_text_color.r = thisSkin.GetInteger("text", "red", 100)
        skin_text_color.g = thisSkin.GetInteger("text", "green", 100)
        skin_text_color.b = thisSkin.GetInteger("text", "blue", 100)

        frm_skin_designer.scroll_textR.Value = skin_text_color.r
        frm_skin_designer.scroll_textG.Value = skin_text_color.g
        frm_skin_designer.scroll_textB.Value = skin_text_color.b




        skin_shadow_color.r = thisSkin.GetInteger("shadow", "red", 100)
        skin_shadow_color.g = thisSkin.GetInteger("shadow", "green", 100)
        skin_shadow_color.b = thisSkin.GetInteger("shadow", "blue", 100)
        frm_skin_designer.scroll_shadowR.Value = skin_shadow_color.r
        frm_skin_designer.scroll_shadowG.Value = skin_shadow_color.g
        frm_skin_designer.scroll_shadowB.Value = skin_shadow_color.b

        thisSkin = Nothing

        ' The designer samples are painted here and again in set_text_color.
        frm_skin_designer.txt_color_test.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
        frm_skin_designer.txt_shadow_text.BackColor = Color.FromArgb(skin_shadow_color.r, skin_shadow_color.g, skin_shadow_color.b)

        ' Each form loads its own Image from file, so the forms do not share one image object;
        ' frm_reading's panel takes the spread background instead.
        frm_Main.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        frm_carddetails.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        frm_reading.obj_panel.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & spread_background)
        frm_skin_designer.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        frm_saved_readings.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        frm_short_card_details.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        frm_reading_options.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        frm_skin_preview.BackgroundImage = Image.FromFile(skin_backgrounds_path & "/" & skin_background)
        ' The two repaint routines touch different controls except the designer samples, so their
        ' order matters only there.
        set_shadow_color()
        set_text_color()


    End Sub
    ''' <summary>
    ''' Writes only the six colour values; the background names that load_skin reads are not written
    ''' here.
    ''' </summary>
    Public Sub save_skin(skin_filename As String)
        Dim thisSkin As IniFile
        thisSkin = New IniFile(skins_path & "/" & skin_filename)
        thisSkin.WriteInteger("text", "red", skin_text_color.r)
        thisSkin.WriteInteger("text", "green", skin_text_color.g)
        thisSkin.WriteInteger("text", "blue", skin_text_color.b)

        thisSkin.WriteInteger("shadow", "red", skin_shadow_color.r)
        thisSkin.WriteInteger("shadow", "green", skin_shadow_color.g)
        thisSkin.WriteInteger("shadow", "blue", skin_shadow_color.b)

        thisSkin = Nothing

    End Sub

    ''' <summary>
    ''' Paints the current text colour onto labels and text boxes of four forms; it reads the module
    ''' colour fields, so they must be set before it is called.
    ''' </summary>
    Sub set_text_color()
        '---------------------------------------------------
        '----------------frm_reading-------------------------
        '----------------------------------------------------
        With frm_reading
            .txt_spread_name.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .txt_spread_description.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .lbl_link_1.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .lbl_link_2.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
        End With

        '-*************************************************************-
        '---------------------------------------------------
        '----------------frm_reading_options------------------
        '----------------------------------------------------
        With frm_reading_options
            .lbl_char_count_filename.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .lbl_char_count_title.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .lbl_reading_title.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .lbl_savefile_name.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .check_use_reversed.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
        End With
        '-*************************************************************-
        '---------------------------------------------------
        '----------------frm_saved_readings-------------------
        '----------------------------------------------------
        With frm_saved_readings
            .lbl_click.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
        End With

        '-*************************************************************-
        '---------------------------------------------------
        '----------------frm_skin_designer-------------------
        '----------------------------------------------------
        With frm_skin_designer
            '-----------set the sample fields--------
            .txt_color_test.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            ' The shadow sample is refreshed here too, so the designer preview stays in step when
            ' only set_text_color is called.
            .txt_shadow_text.BackColor = Color.FromArgb(skin_shadow_color.r, skin_shadow_color.g, skin_shadow_color.b)
            '-----------set the descriptors---------
            .Label1.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label2.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label3.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label4.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label5.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label6.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label7.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
            .Label8.ForeColor = Color.FromArgb(skin_text_color.r, skin_text_color.g, skin_text_color.b)
        End With

    End Sub

    ''' <summary>
    ''' Paints the shadow colour on frm_reading's twelve rectangles; RectangleShape1 is set first
    ''' and the other eleven copy its BackColor, so that order must be kept.
    ''' </summary>
    Sub set_shadow_color()
        '---------page one----------
        'frm_reading
        With frm_reading
            .RectangleShape1.BackColor = Color.FromArgb(skin_shadow_color.r, skin_shadow_color.g, skin_shadow_color.b)
            .Rectangleshape2.BackColor = .RectangleShape1.BackColor
            .RectangleShape3.BackColor = .RectangleShape1.BackColor
            .RectangleShape4.BackColor = .RectangleShape1.BackColor
            .rectangleshape5.BackColor = .RectangleShape1.BackColor
            .rectangleshape6.BackColor = .RectangleShape1.BackColor
            .RectangleShape7.BackColor = .RectangleShape1.BackColor
            .rectangleshape8.BackColor = .RectangleShape1.BackColor
            .rectangleshape9.BackColor = .RectangleShape1.BackColor
            .rectangleshape10.BackColor = .RectangleShape1.BackColor
            .rectangleshape11.BackColor = .RectangleShape1.BackColor
            .RectangleShape12.BackColor = .RectangleShape1.BackColor
        End With
    End Sub
End Module
