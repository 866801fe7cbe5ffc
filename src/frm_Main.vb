' Wires the main window's controls to handlers that mostly pass work to routines kept elsewhere in
' the program. Seventy-eight picture boxes map to zero-based card slots: a single click passes the
' slot to add_to_reading_array, and a double-click passes it to show_card_details. Three shuffle
' timers each call their own procedure on every tick, and a fourth phase-delay timer fires once to
' start the backgrounds timer. The deck, interpretation, skin and spread combo boxes follow one
' pattern: they ignore changes while is_init_phase is set, save the choice unless an enumeration
' flag is set, and then load the chosen item. Mouse-over handlers write hint text into
' txt_user_msg.
Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Within this class it is started only by the phase-delay tick; once enabled, each tick runs
    ''' background_timer_shuffle_proc until something else disables it.
    ''' </summary>
    Friend WithEvents timer_shuffle_backgrounds As System.Windows.Forms.Timer
    ''' <summary>
    ''' Used as a one-shot delay: its first tick enables timer_shuffle_backgrounds and then disables
    ''' itself, so its Interval sets the gap before background shuffling begins.
    ''' </summary>
    Friend WithEvents timer_shuffle_phase_delay As System.Windows.Forms.Timer
    ''' <summary>
    ''' Its Text is saved under the settings/deck key when the user changes the selection, and every
    ''' change that passes the init guard reloads the deck.
    ''' </summary>
    Friend WithEvents combo_select_deck As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Its Text is saved under the settings/interpretations key, and a change reloads the card
    ''' interpretations.
    ''' </summary>
    Friend WithEvents combo_select_interpretation As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Label used as a one-line status area; each MouseEnter handler overwrites its Text with a
    ''' hint, and the hint stays until another handler replaces it.
    ''' </summary>
    Friend WithEvents txt_user_msg As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Text plus the .skin extension gives the file name handed to load_skin.
    ''' </summary>
    Friend WithEvents combo_select_skin As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Its Text plus the .tss extension gives the file name handed to load_spread.
    ''' </summary>
    Friend WithEvents combo_select_spread As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Its click only shows frm_reading and loads no spread itself.
    ''' </summary>
    Friend WithEvents btn_preview_spread As System.Windows.Forms.Button
    Friend WithEvents btn_max As System.Windows.Forms.Button
    Friend WithEvents btn_80percent As System.Windows.Forms.Button
    Friend WithEvents lbl_shuffling_message As System.Windows.Forms.Label
    Friend WithEvents btn_options As System.Windows.Forms.Button
    Friend WithEvents btn_help As System.Windows.Forms.Button
    Friend WithEvents lbl_deck_link As System.Windows.Forms.Label

    ''' <summary>
    ''' Double-clicking picture box N shows details for slot N minus one, so PictureBox1 maps to 0
    ''' and PictureBox78 to 77. WinForms raises Click before DoubleClick, so the matching Click
    ''' handler below has already passed the same slot to add_to_reading_array.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        '
        show_card_details(0)
        '
    End Sub

    Private Sub PictureBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick
        '
        show_card_details(1)
        '
    End Sub

    Private Sub PictureBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        '
        show_card_details(2)
        '
    End Sub

    Private Sub PictureBox4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.DoubleClick
        '
        show_card_details(3)
        '
    End Sub

    Private Sub PictureBox5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.DoubleClick
        '
        show_card_details(4)
        '
    End Sub

    Private Sub PictureBox6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.DoubleClick
        '
        show_card_details(5)
        '
    End Sub

    Private Sub PictureBox7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.DoubleClick
        '
        show_card_details(6)
        '
    End Sub

    Private Sub PictureBox8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.DoubleClick
        '
        show_card_details(7)
        '
    End Sub

    Private Sub PictureBox9_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.DoubleClick
        '
        show_card_details(8)
        '
    End Sub

    Private Sub PictureBox10_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.DoubleClick
        '
        show_card_details(9)
        '
    End Sub

    Private Sub PictureBox11_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.DoubleClick
        '
        show_card_details(10)
        '
    End Sub

    Private Sub PictureBox12_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.DoubleClick
        '
        show_card_details(11)
        '
    End Sub

    Private Sub PictureBox13_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.DoubleClick
        '
        show_card_details(12)
        '
    End Sub

    Private Sub PictureBox14_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.DoubleClick
        '
        show_card_details(13)
        '
    End Sub

    Private Sub PictureBox15_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.DoubleClick
        '
        show_card_details(14)
        '
    End Sub

    Private Sub PictureBox16_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.DoubleClick
        '
        show_card_details(15)
        '
    End Sub

    Private Sub PictureBox17_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.DoubleClick
        '
        show_card_details(16)
        '
    End Sub

    Private Sub PictureBox18_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.DoubleClick
        '
        show_card_details(17)
        '
    End Sub

    Private Sub PictureBox19_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.DoubleClick
        '
        show_card_details(18)
        '
    End Sub

    Private Sub PictureBox20_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.DoubleClick
        '
        show_card_details(19)
        '
    End Sub

    Private Sub PictureBox21_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.DoubleClick
        '
        show_card_details(20)
        '
    End Sub

    Private Sub PictureBox22_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.DoubleClick
        '
        show_card_details(21)
        '
    End Sub

    Private Sub PictureBox23_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.DoubleClick
        '
        show_card_details(22)
        '
    End Sub

    Private Sub PictureBox24_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.DoubleClick
        '
        show_card_details(23)
        '
    End Sub

    Private Sub PictureBox25_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.DoubleClick
        '
        show_card_details(24)
        '
    End Sub

    Private Sub PictureBox26_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.DoubleClick
        '
        show_card_details(25)
        '
    End Sub

    Private Sub PictureBox27_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.DoubleClick
        '
        show_card_details(26)
        '
    End Sub

    Private Sub PictureBox28_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.DoubleClick
        '
        show_card_details(27)
        '
    End Sub

    Private Sub PictureBox29_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.DoubleClick
        '
        show_card_details(28)
        '
    End Sub

    Private Sub PictureBox30_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.DoubleClick
        '
        show_card_details(29)
        '
    End Sub

    Private Sub PictureBox31_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.DoubleClick
        '
        show_card_details(30)
        '
    End Sub

    Private Sub PictureBox32_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.DoubleClick
        '
        show_card_details(31)
        '
    End Sub

    Private Sub PictureBox33_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.DoubleClick
        '
        show_card_details(32)
        '
    End Sub

    Private Sub PictureBox34_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.DoubleClick
        '
        show_card_details(33)
        '
    End Sub

    Private Sub PictureBox35_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.DoubleClick
        '
        show_card_details(34)
        '
    End Sub

    Private Sub PictureBox36_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.DoubleClick
        '
        show_card_details(35)
        '
    End Sub

    Private Sub PictureBox37_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.DoubleClick
        '
        show_card_details(36)
        '
    End Sub

    ''' <summary>
    ''' PictureBox38 maps to slot 37; the offset of one holds for every handler in this set, so a
    ''' renumbered box needs its literal index changed to match.
    ''' </summary>
    Private Sub PictureBox38_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.DoubleClick
        '
        show_card_details(37)
        '
    End Sub

    Private Sub PictureBox39_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.DoubleClick
        '
        show_card_details(38)
        '
    End Sub

    Private Sub PictureBox40_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.DoubleClick
        '
        show_card_details(39)
        '
    End Sub

    Private Sub PictureBox41_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.DoubleClick
        '
        show_card_details(40)
        '
    End Sub

    Private Sub PictureBox42_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.DoubleClick
        '
        show_card_details(41)
        '
    End Sub

    Private Sub PictureBox43_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.DoubleClick
        '
        show_card_details(42)
        '
    End Sub

    Private Sub PictureBox44_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.DoubleClick
        '
        show_card_details(43)
        '
    End Sub

    Private Sub PictureBox45_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.DoubleClick
        '
        show_card_details(44)
        '
    End Sub

    Private Sub PictureBox46_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.DoubleClick
        '
        show_card_details(45)
        '
    End Sub

    Private Sub PictureBox47_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.DoubleClick
        '
        show_card_details(46)
        '
    End Sub

    Private Sub PictureBox48_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox48.DoubleClick
        '
        show_card_details(47)
        '
    End Sub

    Private Sub PictureBox49_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.DoubleClick
        '
        show_card_details(48)
        '
    End Sub

    Private Sub PictureBox50_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox50.DoubleClick
        '
        show_card_details(49)
        '
    End Sub

    Private Sub PictureBox51_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.DoubleClick
        '
        show_card_details(50)
        '
    End Sub

    Private Sub PictureBox52_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox52.DoubleClick
        '
        show_card_details(51)
        '
    End Sub

    Private Sub PictureBox53_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.DoubleClick
        '
        show_card_details(52)
        '
    End Sub

    Private Sub PictureBox54_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox54.DoubleClick
        '
        show_card_details(53)
        '
    End Sub

    Private Sub PictureBox55_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.DoubleClick
        '
        show_card_details(54)
        '
    End Sub

    Private Sub PictureBox56_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox56.DoubleClick
        '
        show_card_details(55)
        '
    End Sub

    Private Sub PictureBox57_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox57.DoubleClick
        '
        show_card_details(56)
        '
    End Sub

    Private Sub PictureBox58_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.DoubleClick
        '
        show_card_details(57)
        '
    End Sub

    Private Sub PictureBox59_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox59.DoubleClick
        '
        show_card_details(58)
        '
    End Sub

    Private Sub PictureBox60_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.DoubleClick
        '
        show_card_details(59)
        '
    End Sub

    Private Sub PictureBox61_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.DoubleClick
        '
        show_card_details(60)
        '
    End Sub

    Private Sub PictureBox62_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox62.DoubleClick
        '
        show_card_details(61)
        '
    End Sub

    Private Sub PictureBox63_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.DoubleClick
        '
        show_card_details(62)
        '
    End Sub

    Private Sub PictureBox64_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.DoubleClick
        '
        show_card_details(63)
        '
    End Sub

    Private Sub PictureBox65_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.DoubleClick
        '
        show_card_details(64)
        '
    End Sub

    Private Sub PictureBox66_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox66.DoubleClick
        '
        show_card_details(65)
        '
    End Sub

    Private Sub PictureBox67_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox67.DoubleClick
        '
        show_card_details(66)
        '
    End Sub

    Private Sub PictureBox68_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox68.DoubleClick
        '
        show_card_details(67)
        '
    End Sub

    Private Sub PictureBox69_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.DoubleClick
        '
        show_card_details(68)
        '
    End Sub

    Private Sub PictureBox70_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox70.DoubleClick
        '
        show_card_details(69)
        '
    End Sub

    Private Sub PictureBox71_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox71.DoubleClick
        '
        show_card_details(70)
        '
    End Sub

    Private Sub PictureBox72_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox72.DoubleClick
        '
        show_card_details(71)
        '
    End Sub

    Private Sub PictureBox73_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox73.DoubleClick
        '
        show_card_details(72)
        '
    End Sub

    Private Sub PictureBox74_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox74.DoubleClick
        '
        show_card_details(73)
        '
    End Sub

    Private Sub PictureBox75_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox75.DoubleClick
        '
        show_card_details(74)
        '
    End Sub

    Private Sub PictureBox76_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox76.DoubleClick
        '
        show_card_details(75)
        '
    End Sub

    Private Sub PictureBox77_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox77.DoubleClick
        '
        show_card_details(76)
        '
    End Sub

    ''' <summary>
    ''' Last of the double-click handlers: 77 is the highest slot passed, giving 78 slots numbered 0
    ''' to 77.
    ''' </summary>
    Private Sub PictureBox78_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox78.DoubleClick
        '
        show_card_details(77)
        '
    End Sub

    ''' <summary>
    ''' Each tick of the foreground timer runs one step of pic_timer_shuffle_proc. A Windows Forms
    ''' timer ticks on the UI thread, so the step can touch controls directly, but a slow step
    ''' delays every other handler on this form.
    ''' </summary>
    Private Sub timer_shuffle_foregrounds_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_shuffle_foregrounds.Tick
        '
        'Shuffle timer process
        pic_timer_shuffle_proc()
        '

    End Sub

    ''' <summary>
    ''' Ticks only after timer_shuffle_phase_delay has enabled it; each tick then calls
    ''' background_timer_shuffle_proc.
    ''' </summary>
    Private Sub timer_shuffle_backgrounds_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_shuffle_backgrounds.Tick
        '
        'Shuffle timer process
        background_timer_shuffle_proc()
        '

    End Sub

    ''' <summary>
    ''' Each supervisory tick calls shuffle_sup_timer_proc. This handler makes no checks of its own,
    ''' so stopping the shuffle depends on that procedure or on whatever code disables the timer.
    ''' </summary>
    Private Sub timer_shuffle_supervisory_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_shuffle_supervisory.Tick
        '
        'Shuffle timer process
        shuffle_sup_timer_proc()
        '

    End Sub

    ''' <summary>
    ''' Fires once for each time it is enabled. The first tick starts the background timer and
    ''' switches this timer off, so re-enabling it restarts the full Interval before backgrounds
    ''' begin.
    ''' </summary>
    Private Sub timer_shuffle_phase_delay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_shuffle_phase_delay.Tick
        '
        'Enabled backgrounds timer
        timer_shuffle_backgrounds.Enabled = True
        '
        'Disable this delay timer
        timer_shuffle_phase_delay.Enabled = False
        '
    End Sub

    ''' <summary>
    ''' Starts a shuffle directly through shuffle_init and skips the first-shuffle check that
    ''' btn_shuffle_Click makes.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        shuffle_init()
        '
    End Sub

    ''' <summary>
    ''' Resets the form background to the standard system control colour, then calls show_pack.
    ''' </summary>
    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        'Set back colour to standard
        Me.BackColor = SystemColors.Control
        '
        'Show a pack of cards..
        show_pack()
        '
    End Sub

    ''' <summary>
    ''' Opens frm_reading with the non-modal Show, so the main form stays usable while the reading
    ''' form is open.
    ''' </summary>
    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        'Show the reading module
        frm_reading.Show()
        '
    End Sub

    ''' <summary>
    ''' A single click on picture box N passes slot N minus one to add_to_reading_array; for
    ''' example, PictureBox1 gives 0. A double-click also arrives here first as a Click, so the slot
    ''' is added before show_card_details runs.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        '
        add_to_reading_array(0)
        '
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        '
        add_to_reading_array(1)
        '
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        '
        add_to_reading_array(2)
        '
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        '
        add_to_reading_array(3)
        '
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        '
        add_to_reading_array(4)
        '
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        '
        add_to_reading_array(5)
        '
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        '
        add_to_reading_array(6)
        '
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        '
        add_to_reading_array(7)
        '
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        '
        add_to_reading_array(8)
        '
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        '
        add_to_reading_array(9)
        '
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        '
        add_to_reading_array(10)
        '
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        '
        add_to_reading_array(11)
        '
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        '
        add_to_reading_array(12)
        '
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        '
        add_to_reading_array(13)
        '
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        '
        add_to_reading_array(14)
        '
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        '
        add_to_reading_array(15)
        '
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        '
        add_to_reading_array(16)
        '
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        '
        add_to_reading_array(17)
        '
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        '
        add_to_reading_array(18)
        '
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        '
        add_to_reading_array(19)
        '
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        '
        add_to_reading_array(20)
        '
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        '
        add_to_reading_array(21)
        '
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        '
        add_to_reading_array(22)
        '
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        '
        add_to_reading_array(23)
        '
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        '
        add_to_reading_array(24)
        '
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        '
        add_to_reading_array(25)
        '
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        '
        add_to_reading_array(26)
        '
    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        '
        add_to_reading_array(27)
        '
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        '
        add_to_reading_array(28)
        '
    End Sub

    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        '
        add_to_reading_array(29)
        '
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        '
        add_to_reading_array(30)
        '
    End Sub

    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        '
        add_to_reading_array(31)
        '
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        '
        add_to_reading_array(32)
        '
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        '
        add_to_reading_array(33)
        '
    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        '
        add_to_reading_array(34)
        '
    End Sub

    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
        '
        add_to_reading_array(35)
        '
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        '
        add_to_reading_array(36)
        '
    End Sub

    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        '
        add_to_reading_array(37)
        '
    End Sub

    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        '
        add_to_reading_array(38)
        '
    End Sub

    ''' <summary>
    ''' PictureBox40 gives slot 39. Nothing here checks for repeats, so clicking the same box twice
    ''' hands the same slot to add_to_reading_array twice, and any handling of duplicates is left to
    ''' that routine.
    ''' </summary>
    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        '
        add_to_reading_array(39)
        '
    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        '
        add_to_reading_array(40)
        '
    End Sub

    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        '
        add_to_reading_array(41)
        '
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click
        '
        add_to_reading_array(42)
        '
    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click
        '
        add_to_reading_array(43)
        '
    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        '
        add_to_reading_array(44)
        '
    End Sub

    Private Sub PictureBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.Click
        '
        add_to_reading_array(45)
        '
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        '
        add_to_reading_array(46)
        '
    End Sub

    Private Sub PictureBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox48.Click
        '
        add_to_reading_array(47)
        '
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        '
        add_to_reading_array(48)
        '
    End Sub

    Private Sub PictureBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox50.Click
        '
        add_to_reading_array(49)
        '
    End Sub

    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click
        '
        add_to_reading_array(50)
        '
    End Sub

    Private Sub PictureBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox52.Click
        '
        add_to_reading_array(51)
        '
    End Sub

    Private Sub PictureBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.Click
        '
        add_to_reading_array(52)
        '
    End Sub

    Private Sub PictureBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox54.Click
        '
        add_to_reading_array(53)
        '
    End Sub

    Private Sub PictureBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.Click
        '
        add_to_reading_array(54)
        '
    End Sub

    Private Sub PictureBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox56.Click
        '
        add_to_reading_array(55)
        '
    End Sub

    Private Sub PictureBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox57.Click
        '
        add_to_reading_array(56)
        '
    End Sub

    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.Click
        '
        add_to_reading_array(57)
        '
    End Sub

    Private Sub PictureBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox59.Click
        '
        add_to_reading_array(58)
        '
    End Sub

    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.Click
        '
        add_to_reading_array(59)
        '
    End Sub

    Private Sub PictureBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.Click
        '
        add_to_reading_array(60)
        '
    End Sub

    Private Sub PictureBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox62.Click
        '
        add_to_reading_array(61)
        '
    End Sub

    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.Click
        '
        add_to_reading_array(62)
        '
    End Sub

    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.Click
        '
        add_to_reading_array(63)
        '
    End Sub

    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.Click
        '
        add_to_reading_array(64)
        '
    End Sub

    Private Sub PictureBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox66.Click
        '
        add_to_reading_array(65)
        '
    End Sub

    Private Sub PictureBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox67.Click
        '
        add_to_reading_array(66)
        '
    End Sub

    Private Sub PictureBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox68.Click
        '
        add_to_reading_array(67)
        '
    End Sub

    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.Click
        '
        add_to_reading_array(68)
        '
    End Sub

    Private Sub PictureBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox70.Click
        '
        add_to_reading_array(69)
        '
    End Sub

    Private Sub PictureBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox71.Click
        '
        add_to_reading_array(70)
        '
    End Sub

    Private Sub PictureBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox72.Click
        '
        add_to_reading_array(71)
        '
    End Sub

    Private Sub PictureBox73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox73.Click
        '
        add_to_reading_array(72)
        '
    End Sub

    Private Sub PictureBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox74.Click
        '
        add_to_reading_array(73)
        '
    End Sub

    Private Sub PictureBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox75.Click
        '
        add_to_reading_array(74)
        '
    End Sub

    Private Sub PictureBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox76.Click
        '
        add_to_reading_array(75)
        '
    End Sub

    Private Sub PictureBox77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox77.Click
        '
        add_to_reading_array(76)
        '
    End Sub

    ''' <summary>
    ''' Last click handler: PictureBox78 gives 77, the top of the 0 to 77 range that both handler
    ''' sets use.
    ''' </summary>
    Private Sub PictureBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox78.Click
        '
        add_to_reading_array(77)
        '
    End Sub

    ''' <summary>
    ''' Prompts for a value and writes it under the {test} key of demo_user.tsg in data_path through
    ''' write_sg_inistring.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        Dim test_value As String = InputBox("Enter value")
        ' The path is joined with a forward slash, so a data_path of C:\App\data yields
        ' C:\App\data/demo_user.tsg, which Windows file calls accept as a separator.
        write_sg_inistring(data_path & "/" & "demo_user.tsg", "{test}", test_value)
        '
    End Sub


    ''' <summary>
    ''' The first shuffle starts no shuffle in this handler. It hides frm_reading and opens
    ''' frm_reading_options with a default title, a suggested file name and its input monitor timer
    ''' running. Later shuffles call shuffle_init straight away. This handler never changes
    ''' is_first_shuffle, so other code must set it to False before the else branch can run.
    ''' </summary>
    Private Sub btn_shuffle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_shuffle.Click
        '
        'Check to see if this is the first shuffle, or an update shuffle..
        If is_first_shuffle = True Then
            '
            'First shuffle begins.. 
            'Hide reading form (if shown)
            frm_reading.Hide()
            '
            'Pop up Reading options form
            frm_reading_options.Show()
            '
            'Set a title for the reading
            frm_reading_options.txt_reading_title.Text = "My Tarot-SG Reading"
            '
            'Set a filename prediction
            frm_reading_options.txt_reading_savefilename.Text = generate_default_filename()
            '
            'Enable the input monitor
            frm_reading_options.timer_input_monitor.Enabled = True
            '
        Else
            '
            'This is a mid-reading shuffle..
            '
            'Execute a shuffle
            shuffle_init()
            '
        End If
        '
    End Sub

    ''' <summary>
    ''' Shows a hint when the pointer enters the deck combo; like the other MouseEnter handlers
    ''' here, it only changes txt_user_msg.
    ''' </summary>
    Private Sub combo_select_deck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_select_deck.MouseEnter
        '
        txt_user_msg.Text = "Select a deck.."
        '
    End Sub

    ''' <summary>
    ''' While is_init_phase is True, the handler returns before saving or loading, so selection
    ''' changes in that phase have no effect here. Otherwise the deck name is saved under
    ''' settings/deck unless deck_enum_in_progress is set. load_and_populate_deck runs in both
    ''' cases, so filling the list still reloads the deck without overwriting the saved choice.
    ''' </summary>
    Private Sub combo_select_deck_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_select_deck.SelectedIndexChanged
        '
        'Drop out if in init phase
        If is_init_phase = True Then Exit Sub
        '
        'If user has changed the deck, save as the new current deck.
        If deck_enum_in_progress = False Then save_user_setting("settings", "deck", combo_select_deck.Text)
        '
        'Start a change deck routine
        load_and_populate_deck()
        '

    End Sub

    ''' <summary>
    ''' Sets the hint text only; this handler does no resizing.
    ''' </summary>
    Private Sub btn_80percent_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_80percent.MouseEnter
        '
        txt_user_msg.Text = "Application 80% of screen height.."
        '
    End Sub

    ''' <summary>
    ''' Hover hint for the interpretation list.
    ''' </summary>
    Private Sub combo_select_interpretation_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_select_interpretation.MouseEnter
        '
        txt_user_msg.Text = "Select a set of card interpretations.."
        '
    End Sub

    ''' <summary>
    ''' Follows the same guard pattern as the deck combo: it exits early during the init phase,
    ''' saves the interpretations setting only when interpretation_enum_in_progress is False, and
    ''' calls load_card_interpretations whenever the init guard passes.
    ''' </summary>
    Private Sub combo_select_interpretation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_select_interpretation.SelectedIndexChanged
        '
        'Drop out if in init phase
        If is_init_phase = True Then Exit Sub
        '
        'If user has changed the interpretation, save as the new current interpretation.
        If interpretation_enum_in_progress = False Then save_user_setting("settings", "interpretations", combo_select_interpretation.Text)
        '
        'Load the card interpretations
        load_card_interpretations()
        '
    End Sub

    ''' <summary>
    ''' Switches the form's control state through set_controls, passing ControlType.user_control.
    ''' </summary>
    Private Sub btn_select_cards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_select_cards.Click
        '
        'Set user control phase to environmental..
        set_controls(ControlType.user_control)
        '
    End Sub

    ''' <summary>
    ''' Opens frm_saved_readings with Show rather than ShowDialog, so the main form stays usable.
    ''' </summary>
    Private Sub btn_view_saved_readings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_view_saved_readings.Click
        '
        'View tarot-sg database
        frm_saved_readings.Show()
        '
    End Sub

    ''' <summary>
    ''' Relayout happens on Move only while the window is maximized. ResizeEnd is not raised when a
    ''' window is maximized, so this handler applies the maximized layout, and ordinary drags of a
    ''' normal window do not call resize_form on every Move step.
    ''' </summary>
    Private Sub frm_Main_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        '
        'Resize the main form
        If Me.WindowState = FormWindowState.Maximized Then
            '
            resize_form()
            '
        End If

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so closing the main form also closes every other open
    ''' form and stops every timer; no code after this point runs.
    ''' </summary>
    Private Sub frm_Main_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '
        End
        '
    End Sub

    ''' <summary>
    ''' ResizeEnd is raised once when the user finishes dragging a border or moving the window, so
    ''' the layout is recomputed once instead of at each intermediate size.
    ''' </summary>
    Private Sub frm_Main_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        '
        'Resize the main form
        resize_form()
        '
    End Sub

    ''' <summary>
    ''' Hover hint for the skin list.
    ''' </summary>
    Private Sub combo_select_skin_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_select_skin.MouseEnter
        '
        txt_user_msg.Text = "Select a skin.."
        '
    End Sub

    ''' <summary>
    ''' After the init guard, the skin name is saved unless skin_enum_in_progress is set, and the
    ''' selection plus .skin is loaded; for example, Night becomes Night.skin. With
    ''' enable_skin_auto_preview off, the handler stops there. Otherwise a hidden preview form is
    ''' shown with its preview timer started, and an already visible preview is left as it is.
    ''' </summary>
    Private Sub combo_select_skin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_select_skin.SelectedIndexChanged
        '
        'Drop out if in init phase
        If is_init_phase = True Then Exit Sub
        '
        'If user has changed the skin, save as the new current skin.
        If skin_enum_in_progress = False Then save_user_setting("settings", "skin", combo_select_skin.Text)
        '
        'Load the selected skin
        load_skin(combo_select_skin.Text & ".skin")
        '
        'Check if enableskinauto preview ok
        If enable_skin_auto_preview = False Then Exit Sub
        '
        'If the skin preview form is not shown..
        If frm_skin_preview.Visible = False Then
            '
            'Show skin preview form
            frm_skin_preview.Visible = True
            ' Focus is handed back afterwards because showing a form can activate it, which would
            ' take keyboard selection away from the skin combo.
            frm_skin_preview.timer_skin_preview.Enabled = True
            '
            'Force focus to return to main form..
            combo_select_skin.Focus()
            '
        End If
        '
    End Sub

    ''' <summary>
    ''' Hover hint for the spread list.
    ''' </summary>
    Private Sub combo_select_spread_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_select_spread.MouseEnter
        '
        txt_user_msg.Text = "Select a reading spread.."
        '
    End Sub

    ''' <summary>
    ''' Hover hint for the options button.
    ''' </summary>
    Private Sub btn_options_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_options.MouseEnter
        '
        txt_user_msg.Text = "Set program options.."
        '
    End Sub

    ''' <summary>
    ''' Follows the same guard pattern. The spread file is the selected text plus .tss, so Three
    ''' Card loads Three Card.tss. Focus then moves to frm_reading, and the call has no effect if
    ''' that form is not visible.
    ''' </summary>
    Private Sub combo_select_spread_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo_select_spread.SelectedIndexChanged
        '
        'If is_init_phase = True, drop out
        If is_init_phase = True Then Exit Sub
        '
        'Save the chosen spread as default to the settings file
        If spread_enum_in_progress = False Then save_user_setting("settings", "spread", combo_select_spread.Text)
        '
        'Load the spread
        load_spread(combo_select_spread.Text & ".tss")
        '
        'Shift focus back to reading form
        frm_reading.Focus()
        '
    End Sub

    ''' <summary>
    ''' Loads no spread; it only makes frm_reading visible with whatever spread was loaded before.
    ''' </summary>
    Private Sub btn_preview_spread_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_preview_spread.Click
        '
        'Show reading form
        frm_reading.Show()
    End Sub

    ''' <summary>
    ''' Sets the hint text for the full-height button.
    ''' </summary>
    Private Sub btn_max_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_max.MouseEnter
        '
        txt_user_msg.Text = "Application 100% of screen height.."
        '
    End Sub

    ''' <summary>
    ''' Sets the hint text for the spread preview button.
    ''' </summary>
    Private Sub btn_preview_spread_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_preview_spread.MouseEnter
        '
        txt_user_msg.Text = "Preview the selected spread.."
        '
    End Sub

    ''' <summary>
    ''' Sets the hint text for the saved readings button.
    ''' </summary>
    Private Sub btn_view_saved_readings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_view_saved_readings.MouseEnter
        '
        txt_user_msg.Text = "View the saved readings.."
        '
    End Sub

    ''' <summary>
    ''' Sets the hint text for the shuffle button.
    ''' </summary>
    Private Sub btn_shuffle_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_shuffle.MouseEnter
        '
        txt_user_msg.Text = "Shuffle the deck for a reading.."
        '
    End Sub
End Class
