Option Strict On
Option Explicit On

''' <summary>
''' Decides at start-up whether the program runs as a trial, an expired trial or a licensed copy,
''' and shows the result on frm_options. validate_installation_license_status drives everything. It
''' loads six stored strings and, on a fresh install, replaces them with random ones and saves them.
''' It then reconciles the install date in the registry with its embedded copy and counts the trial
''' days left. Last, it checks the license code, which is stored twice: once scattered through the
''' six strings and once as the copy recovered by recover_embedded_license_code.
''' </summary>
Module mdl_security

    ''' <summary>
    ''' Set only when both stored copies of the code pass is_valid_license_code; otherwise it keeps
    ''' whatever it held before.
    ''' </summary>
    Public license_code As String
    Public install_date_from_registry As String
    Public install_date_from_graphic_embedd As String


    ''' <summary>
    ''' license_status holds one of these three values after validate_installation_license_status
    ''' returns by any path.
    ''' </summary>
    Public Const sg_trial_version As Integer = 1
    Public Const sg_trial_expired As Integer = 2
    Public Const sg_licensed_version As Integer = 3
    Public license_status As Integer

    Dim IsValid_license_from_data As Boolean = False
    Dim IsValid_license_graphic_embedd As Boolean = False
    Dim license_data_from_file As String = ""
    Dim license_data_from_graphics As String = ""
    Dim license_data_match As Boolean = False

    Public trial_days_left As Integer = 0
    Public Const sg_trial_period As Integer = 30

    ''' <summary>
    ''' Seeded from the current millisecond, so the seed is one of only 1000 values, 0 to 999.
    ''' </summary>
    Public security_random As New Random(Now.Millisecond)
    ''' <summary>
    ''' Six 22-character strings saved as data1 to data6; the license code's eleven characters sit
    ''' at fixed positions inside them, up to index 21 of security_data5.
    ''' </summary>
    Public security_data1 As String = ""
    Public security_data2 As String = ""
    Public security_data3 As String = ""
    Public security_data4 As String = ""
    Public security_data5 As String = ""
    Public security_data6 As String = ""


    ''' <summary>
    ''' Each expired path disables controls with set_controls(8), opens frm_enter_license_code and
    ''' returns at once, skipping the trial-day count and the license checks further down.
    ''' </summary>
    Sub validate_installation_license_status()
        read_security_data()
        Dim is_fresh As Boolean = is_fresh_install()
        If is_fresh = True Then
            generate_random_security_data()
            write_security_data()
            '---at this point the installation has saved 6 unique random strings in the file-
            '---we want to record that this is the first time the program was used
            '---remember the key for the registry location is based on the program's initials-
            '---reasoning: Minor modifications could be made to allow other programs to use the same system
            install_date_from_registry = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\TSG", "Installed", Nothing))
            ' is_fresh is reused here to mean the registry already holds a valid date; if so that
            ' date is kept and only re-embedded, so fresh string data does not restart the trial.
            is_fresh = is_valid_date(install_date_from_registry)
            If is_fresh = False Then
                My.Computer.Registry.CurrentUser.CreateSubKey("TSG")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TSG", "Installed", Format(Now, "MM/dd/yyyy"))
                install_date_from_registry = Format(Now, "MM/dd/yyyy")
                embedd_installed_date(install_date_from_registry)
                Application.DoEvents()
                frm_options.txt_first_install_date.Text = install_date_from_registry
            Else
                embedd_installed_date(install_date_from_registry)
                frm_options.txt_first_install_date.Text = install_date_from_registry
            End If
        Else
            '---at this point we need to determine if the program has been installed
            '---initially this was done most likely by simply checking if the code in the data files were the same values as the 
            '---registry entry.
            '---the experence with the original TSG program is that hackers can easily modify these values
            '---to make them the same. this corrupts the logic needed to detect the changes to the dates
            '---this version will switch to a more advanced detection method to try to detect tamper
            install_date_from_registry = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\TSG", "Installed", Nothing))
            ' Both stored dates are read first; if either fails is_valid_date the trial is treated
            ' as expired rather than restarted.
            install_date_from_graphic_embedd = recover_embedded_installed_date()
            is_fresh = is_valid_date(install_date_from_registry)
            If is_fresh = False Then
                license_status = sg_trial_expired
                With frm_options
                    .txt_show_version.Text = "TRIAL EXPIRED"
                    .txt_show_version.BackColor = Color.Red
                    .txt_show_version.ForeColor = Color.White
                End With

                set_controls(8)

                frm_enter_license_code.Show()
                Exit Sub

            End If
            is_fresh = is_valid_date(install_date_from_graphic_embedd)
            If is_fresh = False Then
                license_status = sg_trial_expired
                With frm_options
                    .txt_show_version.Text = "TRIAL EXPIRED"
                    .txt_show_version.BackColor = Color.Red
                    .txt_show_version.ForeColor = Color.White
                End With

                set_controls(8)

                frm_enter_license_code.Show()
                Exit Sub
            End If
            '---at this point the data is valid make sure they are the same
            '---this is the real test for tamper has the user changed the dates on the file or the registry?
            Dim diff As Integer = 0
            ' Taking sg_date_subtract as days from its first date to its second, as the trial
            ' count below does, a positive diff means the registry date is later, so it is rewound
            ' to the embedded one; a negative diff re-embeds the registry date. Both copies then
            ' hold the earlier date, and zero changes nothing.
            diff = sg_date_subtract(install_date_from_graphic_embedd, install_date_from_registry)
            If diff > 0 Then
                install_date_from_registry = install_date_from_graphic_embedd
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TSG", "Installed", install_date_from_graphic_embedd)
            End If
            If diff < 0 Then
                embedd_installed_date(install_date_from_registry)
            End If
            frm_options.txt_first_install_date.Text = install_date_from_registry
        End If
        ' If sg_date_subtract reports 10 days between the install date and today, 30 - 10 = 20
        ' days remain; at 30 days or more the result is zero or negative and the expired branch
        ' below is taken.
        trial_days_left = sg_trial_period - sg_date_subtract(install_date_from_registry, Format(Now, "MM/dd/yyyy"))
        frm_options.txt_trial_days_remain.Text = CStr(trial_days_left)
        Application.DoEvents()

        '*********** start to get license information ********
        license_data_from_file = read_license_code_from_data_file()
        license_data_from_graphics = recover_embedded_license_code()
        '********************************************
        IsValid_license_from_data = is_valid_license_code(license_data_from_file)
        IsValid_license_graphic_embedd = is_valid_license_code(license_data_from_graphics)

        ' Licensed status needs both copies to pass the checksum; the two copies are not compared
        ' with each other, and license_code takes the file copy.
        If IsValid_license_from_data = True And IsValid_license_graphic_embedd = True Then
            license_code = license_data_from_file
            license_status = sg_licensed_version
            With frm_options
                .txt_show_version.Text = "LICENSED VERSION"
                .txt_show_version.BackColor = Color.LightGreen
                .txt_trial_days_remain.Text = ""
            End With
        Else
            ' Without a valid license the trial-day count decides: zero or fewer days left means
            ' expired, anything else stays a trial.
            If trial_days_left <= 0 Then
                license_status = sg_trial_expired
                With frm_options
                    .txt_show_version.Text = "TRIAL EXPIRED"
                    .txt_show_version.BackColor = Color.Red
                    .txt_show_version.ForeColor = Color.White
                End With

                set_controls(8)
                frm_enter_license_code.Show()
                Exit Sub
            Else
                license_status = sg_trial_version
                With frm_options
                    .txt_show_version.Text = "TRIAL VERSION"
                    .txt_show_version.BackColor = Color.Orange
                End With

            End If

        End If

    End Sub

    ''' <summary>
    ''' Scatters the first eleven characters across the strings, then saves. Mid is 1-based, so
    ''' position 17 here is index 16 in read_license_code_from_data_file; both members must keep the
    ''' same character-to-position mapping. A code under eleven characters makes Substring throw
    ''' before anything is saved.
    ''' </summary>
    Sub write_license_code_to_file(strLicenseCode As String)
        Mid(security_data2, 17, 1) = strLicenseCode.Substring(0, 1)
        Mid(security_data6, 9, 1) = strLicenseCode.Substring(1, 1)
        Mid(security_data1, 12, 1) = strLicenseCode.Substring(2, 1)
        Mid(security_data3, 6, 1) = strLicenseCode.Substring(3, 1)
        Mid(security_data4, 7, 1) = strLicenseCode.Substring(4, 1)

        Mid(security_data5, 22, 1) = strLicenseCode.Substring(5, 1)

        Mid(security_data2, 14, 1) = strLicenseCode.Substring(6, 1)
        Mid(security_data6, 1, 1) = strLicenseCode.Substring(7, 1)
        Mid(security_data1, 19, 1) = strLicenseCode.Substring(8, 1)
        Mid(security_data3, 12, 1) = strLicenseCode.Substring(9, 1)
        Mid(security_data4, 9, 1) = strLicenseCode.Substring(10, 1)
        write_security_data()
    End Sub

    Function read_license_code_from_data_file() As String
        Dim strResult As String = ""
        '----------------first five characters of the code---------------------
        strResult = security_data2.Substring(16, 1)
        strResult &= security_data6.Substring(8, 1)
        strResult &= security_data1.Substring(11, 1)
        strResult &= security_data3.Substring(5, 1)
        strResult &= security_data4.Substring(6, 1)


        '---------check character---------------
        strResult &= security_data5.Substring(21, 1)

        '--------last five characters of the code---------------------
        strResult &= security_data2.Substring(13, 1)
        strResult &= security_data6.Substring(0, 1)
        strResult &= security_data1.Substring(18, 1)
        strResult &= security_data3.Substring(11, 1)
        strResult &= security_data4.Substring(8, 1)
        read_license_code_from_data_file = strResult
    End Function

    ''' <summary>
    ''' The character codes at positions 0 to 4, minus the code of the check character at position
    ''' 5, must equal the sum of the codes at positions 6 to 10. If the first five total 300 and the
    ''' check code is 50, the last five must total 250. Characters after the eleventh are ignored.
    ''' </summary>
    Function is_valid_license_code(StrSrc As String) As Boolean
        Dim i As Integer = 0
        Dim add_chars As Integer = 0
        Dim check_chars As Integer = 0
        Dim check_digit As Integer = 0
        Dim code_status As Boolean = False
        add_chars = 0
        For i = 0 To 4
            add_chars += Asc(StrSrc.Substring(i, 1))
        Next

        check_chars = 0
        For i = 6 To 10
            check_chars += Asc(StrSrc.Substring(i, 1))
        Next

        check_digit = Asc(StrSrc.Substring(5, 1))
        If check_chars = add_chars - check_digit Then
            code_status = True
        Else
            code_status = False
        End If

        is_valid_license_code = code_status
    End Function


    Function get_elapsed_days(thisDateStr As String) As Integer
        Dim thisDiff As TimeSpan
        thisDiff = Now.Subtract(CDate(thisDateStr))
        get_elapsed_days = thisDiff.Days()
    End Function


    ''' <summary>
    ''' Only the first three stored strings are checked; the install counts as fresh only when all
    ''' three equal the placeholder compared here.
    ''' </summary>
    Function is_fresh_install() As Boolean
        Dim thiscal As Boolean = False
        If security_data1 = "0000000000000000000000" And _
        security_data2 = "0000000000000000000000" And _
        security_data3 = "0000000000000000000000" Then
            thiscal = True
        Else
            thiscal = False
        End If
        is_fresh_install = thiscal
    End Function


    Sub generate_random_security_data()
        security_data1 = generate_random_string()
        security_data2 = generate_random_string()
        security_data3 = generate_random_string()
        security_data4 = generate_random_string()
        security_data5 = generate_random_string()
        security_data6 = generate_random_string()
    End Sub

    ''' <summary>
    ''' Random.Next excludes its upper bound, so each of the 22 characters has a code from 48 to
    ''' 125; 22 characters covers the highest license position used.
    ''' </summary>
    Function generate_random_string() As String
        Dim rtnString As String = ""
        Dim temp As Integer = 0
        Dim x As Integer = 0
        For x = 1 To 22
            temp = security_random.Next(48, 126)
            rtnString &= Chr(temp)
        Next
        generate_random_string = rtnString
    End Function
    ''' <summary>
    ''' Loads the six strings through get_user_setting, passing "error" as the default argument.
    ''' </summary>
    Sub read_security_data()
        security_data1 = get_user_setting("installation", "data1", "error")
        security_data2 = get_user_setting("installation", "data2", "error")
        security_data3 = get_user_setting("installation", "data3", "error")
        security_data4 = get_user_setting("installation", "data4", "error")
        security_data5 = get_user_setting("installation", "data5", "error")
        security_data6 = get_user_setting("installation", "data6", "error")

    End Sub

    ''' <summary>
    ''' Writes all six strings to program.tsg under data_path, so any in-memory change, including a
    ''' scattered license code, reaches disk only through this call.
    ''' </summary>
    Sub write_security_data()
        Dim thisKeySeg As IniFile
        thisKeySeg = New IniFile(data_path & "/program.tsg")
        thisKeySeg.WriteString("installation", "data1", security_data1)
        thisKeySeg.WriteString("installation", "data2", security_data2)
        thisKeySeg.WriteString("installation", "data3", security_data3)
        thisKeySeg.WriteString("installation", "data4", security_data4)
        thisKeySeg.WriteString("installation", "data5", security_data5)
        thisKeySeg.WriteString("installation", "data6", security_data6)

        thisKeySeg = Nothing
    End Sub
End Module
