''' <summary>
''' These tests cover the trial licence. The install date is kept both in the registry and as an
''' embedded copy, and validate_installation_license_status turns it into a status that the options
''' and main windows show. A first start begins a 30-day trial, while a date 40 days old expires it:
''' this disables shuffling and deck choice and opens the licence code window. A special code typed
''' there opens the debug window, which shows and changes both stored dates. The options window
''' shows the trial data, keeps the skin preview choice, and hands control back to the main window
''' when closed.
''' </summary>
Public Class LicenceTests

    Private Function registry_date() As String
        ' Returns Nothing when the Installed value does not exist, which the debug test reads back
        ' as an empty field.
        Return LORLATOR.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\TSG", "Installed", Nothing)
    End Function

    Private Sub set_install_date(ByVal install_date As String)
        ' Both stores are written so that they agree before the status is checked again.
        LORLATOR.My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\TSG", "Installed", install_date)
        embedd_installed_date(install_date)
    End Sub

    <Fact>
    Public Sub First_start_begins_the_trial_and_an_old_install_date_locks_the_program()
        OnUi(Sub()
                 FreshStart()
                 Dim today As String = Format(Now, "MM/dd/yyyy")
                 Assert.Equal(today, registry_date())
                 Assert.Equal(today, recover_embedded_installed_date())
                 Assert.Equal(sg_trial_version, license_status)
                 Assert.Equal("TRIAL VERSION", Forms.frm_options.txt_show_version.Text)
                 ' On the day of installation all 30 trial days remain.
                 Assert.Equal("30", Forms.frm_options.txt_trial_days_remain.Text)
                 Try
                     ' Forty days back lies past the 30-day trial, so validation must report it
                     ' expired.
                     set_install_date(Format(Now.AddDays(-40), "MM/dd/yyyy"))
                     validate_installation_license_status()
                     Assert.Equal(sg_trial_expired, license_status)
                     Assert.Equal("TRIAL EXPIRED", Forms.frm_options.txt_show_version.Text)
                     Assert.False(Forms.frm_Main.btn_shuffle.Enabled)
                     Assert.False(Forms.frm_Main.combo_select_deck.Enabled)
                     Assert.True(Forms.frm_enter_license_code.Visible)
                     ' a short code and an eleven-character code that fails the check
                     For Each code As String In {"12345", "ABCDEFGHIJK"}
                         EnterLicenceCode(code)
                         ' Each captured dialog joins its two texts with a bar. Exactly one
                         ' appears per rejected code, and the status stays expired.
                         Assert.Equal({"Code Failed|INVALID CODE"}, dialogs)
                         Assert.Equal("** invalid code **", Forms.frm_enter_license_code.txt_license_code.Text)
                         Assert.Equal(sg_trial_expired, license_status)
                         dialogs.Clear()
                     Next
                 Finally
                     ' Restoring today's date and validating again returns the program to trial
                     ' mode for later tests.
                     set_install_date(today)
                     validate_installation_license_status()
                     Forms.frm_enter_license_code.Hide()
                     set_controls(0)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Debug_window_sets_deletes_and_shows_the_stored_dates()
        WithProgram(Sub()
                        Dim today As String = Format(Now, "MM/dd/yyyy")
                        ' This code, typed where a licence code goes, opens the debug window
                        ' instead of being checked as a licence.
                        EnterLicenceCode("sg_debug_sg")
                        Dim debug_window As frm_debug = Forms.frm_debug
                        Assert.True(debug_window.Visible)
                        Assert.Equal(today, debug_window.txt_registry_date.Text)
                        Assert.Equal(today, debug_window.txt_graphics_date.Text)
                        Try
                            debug_window.txt_set_date_to.Text = "01/02/2026"
                            ' After these three buttons both date fields show the typed date.
                            ' After Button2 and another Button7, the registry field is empty.
                            debug_window.Button1.PerformClick()
                            debug_window.Button3.PerformClick()
                            debug_window.Button7.PerformClick()
                            Assert.Equal("01/02/2026", debug_window.txt_registry_date.Text)
                            Assert.Equal("01/02/2026", debug_window.txt_graphics_date.Text)
                            debug_window.Button2.PerformClick()
                            debug_window.Button7.PerformClick()
                            Assert.Equal("", debug_window.txt_registry_date.Text)
                        Finally
                            ' Both stores are set back to today, whatever the buttons above
                            ' removed or changed.
                            set_install_date(today)
                            debug_window.Hide()
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub Options_show_the_trial_keep_the_preview_choice_and_give_the_main_window_back()
        WithProgram(Sub()
                        Forms.frm_Main.btn_options.PerformClick()
                        Dim options As frm_options = Forms.frm_options
                        Assert.True(options.Visible)
                        ' While the options window is open the main window's shuffle button is
                        ' disabled. Closing it enables the button again and leaves reading mode
                        ' off.
                        Assert.False(Forms.frm_Main.btn_shuffle.Enabled)
                        Assert.Equal("TRIAL VERSION", options.txt_show_version.Text)
                        Assert.Equal(registry_date(), options.txt_first_install_date.Text)
                        Assert.Equal("30", options.txt_trial_days_remain.Text)
                        Dim was_on As Boolean = options.check_enable_skin_auto_preview.Checked
                        Try
                            options.check_enable_skin_auto_preview.Checked = Not was_on
                            ' load_skin_preview_option reads the stored choice back into both the
                            ' checkbox and enable_skin_auto_preview, so the toggled value shows
                            ' that changing the box stored it.
                            load_skin_preview_option()
                            Assert.Equal(Not was_on, options.check_enable_skin_auto_preview.Checked)
                            Assert.Equal(Not was_on, enable_skin_auto_preview)
                        Finally
                            options.check_enable_skin_auto_preview.Checked = was_on
                        End Try
                        options.btn_close.PerformClick()
                        Assert.False(options.Visible)
                        Assert.True(Forms.frm_Main.btn_shuffle.Enabled)
                        Assert.Equal(sg_reading_mode_off, sg_reading_mode)
                    End Sub)
    End Sub

End Class
