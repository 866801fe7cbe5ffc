''' <summary>
''' Collects a reading title and an HTML save file name, then starts the shuffle. A timer tick keeps
''' applying the limits: the title is cut to 50 characters, and the file name goes through
''' make_valid_filename, is cut to 40 characters and gets a ".html" suffix, with counts shown in two
''' labels. Start stays disabled while the title is empty or the file name is under 6 characters.
''' Start copies both values to shared variables, stops the timer, hides the form and calls
''' shuffle_init.
''' </summary>
Public Class frm_reading_options
    Public ctr_reading_title As Integer = 0
    Public tmp_reading_title As String = ""

    Public ctr_reading_fName As Integer = 0
    Public tmp_reading_fName As String = ""

    ''' <summary>
    ''' Re-entry guard for the tick handler: it is set at the start of a tick and cleared at the
    ''' end, so an overlapping tick exits at once.
    ''' </summary>
    Public flag_proc_reading_options_busy As Boolean = False



    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.Hide()
    End Sub

    Private Sub timer_input_monitor_Tick(sender As Object, e As EventArgs) Handles timer_input_monitor.Tick
        If flag_proc_reading_options_busy = True Then
            Exit Sub
        Else
            flag_proc_reading_options_busy = True
        End If

        ' The count is taken before trimming, so a 53-character title shows "53 of 50" on this
        ' tick and "50 of 50" on the next.
        ctr_reading_title = Len(txt_reading_title.Text)
        If ctr_reading_title > 50 Then
            tmp_reading_title = txt_reading_title.Text.Substring(0, 50)
            txt_reading_title.Text = tmp_reading_title
        End If

        lbl_char_count_title.Text = ctr_reading_title & " of 50 characters used.."

        tmp_reading_fName = make_valid_filename(txt_reading_savefilename.Text)
        ' Counted without ".html", so the count never includes the extension and a full name keeps it.
        ctr_reading_fName = Len(tmp_reading_fName)
        If tmp_reading_fName.EndsWith(".html") Then ctr_reading_fName = ctr_reading_fName - 5
        ' Example: "abc.html" counts 3 and is kept as is, while a 45-character name without an
        ' extension is cut to 40 characters.
        If ctr_reading_fName > 40 Then
            txt_reading_savefilename.Text = tmp_reading_fName.Substring(0, 40)
        Else
            txt_reading_savefilename.Text = tmp_reading_fName
        End If


        ' Names of 5 characters or fewer get no suffix, and the check below then keeps Start
        ' disabled.
        If Len(txt_reading_savefilename.Text) > 5 Then
            If txt_reading_savefilename.Text.Substring(Len(txt_reading_savefilename.Text) - 5, 5) <> ".html" Then
                tmp_reading_fName = txt_reading_savefilename.Text & ".html"
                txt_reading_savefilename.Text = tmp_reading_fName
            End If
        End If

        lbl_char_count_filename.Text = ctr_reading_fName & " of 40 characters used.."

        btn_start.Enabled = True

        If Len(txt_reading_title.Text) = 0 Then btn_start.Enabled = False
        ' Six is the shortest name that has at least one character before ".html".
        If Len(txt_reading_savefilename.Text) < 6 Then btn_start.Enabled = False

        flag_proc_reading_options_busy = False
    End Sub

    Private Sub btn_start_Click(sender As Object, e As EventArgs) Handles btn_start.Click
        reading_title = txt_reading_title.Text
        HTML_save_filename = txt_reading_savefilename.Text

        ' Stopping the timer first keeps ticks from rewriting the hidden form's fields.
        timer_input_monitor.Enabled = False

        Me.Hide()

        shuffle_init()
        is_first_shuffle = False
    End Sub

    Private Sub btn_use_default_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_use_default.Click
        txt_reading_savefilename.Text = generate_default_filename()
    End Sub

    Private Sub frm_reading_options_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub check_use_reversed_CheckedChanged(sender As Object, e As EventArgs) Handles check_use_reversed.CheckedChanged
        If check_use_reversed.Checked = True Then
            save_user_setting("settings", "use_reversed", "true")
            use_reversed = True
        Else
            save_user_setting("settings", "use_reversed", "false")
            use_reversed = False
        End If
    End Sub

    Private Sub txt_reading_title_TextChanged(sender As Object, e As EventArgs) Handles txt_reading_title.TextChanged

    End Sub
End Class
