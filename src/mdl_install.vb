''' <summary>
''' Copies the program's bundled folders from the startup directory into a shared folder under
''' C:/users/public, writing each step to the splash form's message list. It then runs the main init
''' and shows the agree button. Application.DoEvents follows each list update so the splash form can
''' repaint while the copies run on the UI thread. install_active is set True before init() runs and
''' is not cleared here.
''' </summary>
Module mdl_install
    ''' <summary>
    ''' Shown on the splash label as "Version " followed by this text.
    ''' </summary>
    Public Const release_version As String = "2014 - 1.11"
    'Controls all installation procedures

    Public install_active As Boolean = False 'OFF  TRUE == installer actively running so do not conduct inits.

    Public files_copied As Integer = 0

    Public Sub install_folders()
        frm_splash.list_msg.Items.Clear()
        frm_splash.lbl_version.Text = "Version " & release_version
        ' Lets the splash form paint the cleared list and version label before the blocking folder
        ' work starts.
        Application.DoEvents()
        ' Set before the copies and before init() at the end, and still True when this sub
        ' returns.
        install_active = True
        frm_splash.list_msg.Items.Add("Checking folders...") : frm_splash.list_msg.Items.Add(" ") : Application.DoEvents()

        ' The creating message appears only when the folder was missing; an existing folder is
        ' kept as it is.
        If System.IO.Directory.Exists("C:/users/public/Tarot-DORVILIN") = False Then
            System.IO.Directory.CreateDirectory("C:/users/public/Tarot-DORVILIN")
            frm_splash.list_msg.Items.Add("creating...c:\users\public\Tarot-DORVILIN") : frm_splash.list_msg.Items.Add(" ") : Application.DoEvents()
        End If
        ' Each folder's name is listed before its copy, so if a copy throws, the last listed name
        ' shows which one failed. The nine folders all follow this pattern.
        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\data")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/data", "C:/users/public/Tarot-DORVILIN/data", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\images")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/images", "C:/users/public/Tarot-DORVILIN/images", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\decks")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/decks", "C:/users/public/Tarot-DORVILIN/decks", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\interpretations")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/interpretations", "C:/users/public/Tarot-DORVILIN/interpretations", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\skins")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/skins", "C:/users/public/Tarot-DORVILIN/skins", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\spreads")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/spreads", "C:/users/public/Tarot-DORVILIN/spreads", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\saved_readings")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/saved_readings", "C:/users/public/Tarot-DORVILIN/saved_readings", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\user")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/user", "C:/users/public/Tarot-DORVILIN/user", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add("  \Tarot-DORVILIN\archive")
        Application.DoEvents()
        CopyDirectory(Application.StartupPath & "/archive", "C:/users/public/Tarot-DORVILIN/archive", False)
        Application.DoEvents()

        frm_splash.list_msg.Items.Add(" ")
        Application.DoEvents()
        frm_splash.list_msg.Items.Add("   Process complete...") : frm_splash.list_msg.Items.Add(" ")
        Application.DoEvents()

        frm_splash.txt_dir_msg.Text = ""
        ' Runs only after all nine copies finish, so the copied folders are in place; an exception
        ' in any copy ends the sub before this call and before the button is shown.
        init() ' main init
        frm_splash.btn_agreed.Visible = True
    End Sub

End Module
