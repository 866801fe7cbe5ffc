Public Class frm_options

    ''' <summary>
    ''' Saves the choice that load_skin_preview_option reads at the next start.
    ''' </summary>
    Private Sub check_enable_skin_auto_preview_CheckedChanged(sender As Object, e As EventArgs) Handles check_enable_skin_auto_preview.CheckedChanged
        If check_enable_skin_auto_preview.Checked = True Then
            save_user_setting("settings", "skin_auto_preview", "true")
            enable_skin_auto_preview = True
        Else
            save_user_setting("settings", "skin_auto_preview", "false")
            enable_skin_auto_preview = False
        End If
    End Sub

    ''' <summary>
    ''' Opening this window locked the main window, so closing it gives the main window back.
    ''' </summary>
    Private Sub btn_close_Click(sender As System.Object, e As System.EventArgs) Handles btn_close.Click
        Me.Hide()
        set_controls(sg_reading_mode_off)
    End Sub

End Class
