''' <summary>
''' Holds the application's folder paths, screen metrics and the start-up sequence.
''' </summary>
Module mdl_init

    Public app_title As String = ""

    Public APP_path As String
    Public PUBLIC_files_path As String
    Public image_path As String
    Public skins_path As String
    Public skin_backgrounds_path As String
    Public data_path As String
    Public deck_root_path As String
    Public deck_path As String
    Public elements_path As String
    Public planets_path As String
    Public signs_path As String
    Public spreads_path As String
    Public interpretations_path As String
    Public saved_readings_path As String
    Public user_path As String
    Public archive_path As String
    Public desktop_path As String
    Public default_deck_name As String

    ''' <summary>
    ''' The working area excludes the taskbar. It is read once, when the module is first used, and
    ''' is not refreshed if the display changes.
    ''' </summary>
    Public screen_width As Integer = Screen.PrimaryScreen.WorkingArea.Width
    Public screen_height As Integer = Screen.PrimaryScreen.WorkingArea.Height
    Public form_init_position As Boolean
    Dim screen_default_left As Integer
    Dim screen_default_top As Integer
    Public is_init_phase As Boolean = False

    Public Sub init()
        ' Stays True while start-up runs, so other code can tell it apart from user actions. It is
        ' only cleared at the end, so it remains True if any step throws.
        is_init_phase = True
        frm_Main.Hide()

        ' get path to desktop
        desktop_path = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

        ' SET ALL THE REQUIRED PATHS
        APP_path = Application.StartupPath + "/"
        ' Every data folder below is built from this fixed root. None of them ends with a
        ' slash, unlike APP_path, so callers must add one before a file name.
        PUBLIC_files_path = "C:/users/public/Tarot-DORVILIN"
        image_path = PUBLIC_files_path + "/images"
        elements_path = image_path + "/elements"
        planets_path = image_path + "/planets"
        signs_path = image_path + "/signs"

        skins_path = PUBLIC_files_path + "/skins"
        skin_backgrounds_path = PUBLIC_files_path + "/skins/images"

        data_path = PUBLIC_files_path + "/data"
        deck_root_path = PUBLIC_files_path + "/decks"

        spreads_path = PUBLIC_files_path + "/spreads"
        interpretations_path = PUBLIC_files_path + "/interpretations"
        saved_readings_path = PUBLIC_files_path + "/saved_readings"
        user_path = PUBLIC_files_path + "/user"
        archive_path = PUBLIC_files_path + "/archive"

        ' SET INITIAL READING POINTER TO ZERO
        reading_array_ptr = 0

        ' SET THE CONTROL FOR THE GLOBAL CURSOR POSITION TO ZERO AS WELL
        set_controls(sg_reading_mode_off)

        ' NO ENUMERATION ACTIVE AT THIS POINT  -- THIS SHOULD ALWAYS BE FALSE AT THIS POINT
        deck_enum_in_progress = False
        interpretation_enum_in_progress = False
        spread_enum_in_progress = False
        skin_enum_in_progress = False

        ' SET FLAGS
        form_init_position = False

        ' ENUMERATE SKINS - MUST BE DONE BEFORE SPREADS (SPREADS ARE DEPENDENT ON SKINS)
        enumerate_skins()

        ' LOAD SPREAD ELEMENTS ONTO FORM
        enumerate_spreads()
        ' The spread is loaded from the text left in the combo by enumerate_spreads, so the
        ' spreads must be enumerated first. The file name is that text plus ".tss".
        load_spread(frm_Main.combo_select_spread.Text + ".tss")   ' default one to load up for now

        ' ENUMERATE INTERPRETATIONS
        enumerate_interpretations()

        ' ENUMERATE DECKS ON SYSTEM
        enumerate_decks()

        ' ENUMERATE SAVED READINGS
        enumerate_saved_readings()

        ' LOAD APPLICATION SETTINGS
        load_reading_settings()

        ' LOAD THE DEFAULT DECK
        load_and_populate_deck()

        ' LOAD SKIN PREVIEW OPTION
        load_skin_preview_option()

        ' RESET READING CARDS TO CARD BACK
        reset_reading_cards()

        ' work out how many line items will be visible on given screen
        If screen_height > 768 Then
            ' vb.net 2013 - given we increased screen height for all forms from 660 to 720 
            ' must increase from 0.8 to 0.9 so we don't effect the resolution
            ' therefore 1366 x 768 screen size
            frm_Main.Height = screen_height * 0.9
            ' Keeps a 1.34 width-to-height ratio. For example, a 1040-pixel working height gives
            ' 936 high and 1254 wide. At 768 or below, the designed size is kept.
            frm_Main.Width = (frm_Main.Height) * 1.34
            resize_form()
        End If

        ' get screen center
        screen_default_left = (screen_width / 2) - (frm_Main.Width / 2)
        ' For example, a 1920-pixel width and a 1254-pixel form give 960 - 627 = 333.
        screen_default_top = (screen_height / 2) - (frm_Main.Height / 2)

        ' SET CARD DETAILS FORM LOCATION --- THIS TENDS TO MOVE EITHER TO AN OUTSIDE WINDOW OR ALWAYS FORGETS WHERE THE FORM IS
        frm_carddetails.Left = frm_Main.Left
        frm_carddetails.Top = frm_Main.Top

        ' SET SAVED READING OVERVIEW POSITION TO TOP LEFT
        frm_saved_readings.Top = 0
        frm_saved_readings.Left = 0

        ' SET SHORT CARD DETAIL POSITION TO BOTTOM LEFT
        frm_short_card_details.Top = (screen_height - frm_short_card_details.Height)
        ' Sits flush with the bottom of the working area, with 10 pixels past its right edge.
        frm_short_card_details.Left = (screen_width - frm_short_card_details.Width) + 10

        ' SET COLOR TEST BOARD -- NO LONGER USED --- BUT KEPT FOR TESTING / DEBUGGING / ANALYSIS
        frm_skin_designer.Left = screen_width - frm_skin_designer.Width
        frm_skin_designer.Top = screen_height - frm_skin_designer.Height

        ' SET TOP LEFT POSTION OF OPTIONS FORM
        frm_options.Left = (frm_Main.Left + frm_Main.panel_main_control.Left) - CInt((frm_options.Width - frm_Main.panel_main_control.Width) / 2)
        frm_options.Top = frm_Main.Top + frm_Main.panel_main_control.Top


        ' load and check licensing details
        validate_installation_license_status()

        ' show shuffle position advice message
        Dim lmsg As String = "You are not seeing the actual card positions of the shuffle, this is a visual only"
        lmsg += vbNewLine + vbNewLine
        lmsg += "The shuffle process is random but you influence this process through exactly " +
                "when you press the button and how many times you choose to shuffle"

        frm_Main.lbl_shuffling_message.Text = lmsg

        ' SET FORM TAG
        frm_Main.Text = app_title & "  : " & deck_title


        is_init_phase = False

    End Sub


End Module
