''' <summary>
''' Lists saved readings and opens a chosen one, or the whole folder, in Explorer. It also keeps the
''' window position in user settings: moves write it and resizes restore it.
''' </summary>
Public Class frm_saved_readings

    Private Sub list_saved_readings_DoubleClick(sender As System.Object, e As System.EventArgs) Handles list_saved_readings.DoubleClick

        ' The selected item's text is used as a bare file name, so the file opened is
        ' saved_readings_path/<text>.html.
        Process.Start("explorer.exe", saved_readings_path & "/" & list_saved_readings.Text & ".html")

    End Sub

    Private Sub frm_saved_readings_Move(sender As Object, e As System.EventArgs) Handles Me.Move
        ' While form_init_position is True, moves are ignored and the stored coordinates stay
        ' unchanged.
        If form_init_position = True Then

        Else

            save_user_setting("saved readings", "x", Me.Left)
            save_user_setting("saved readings", "y", Me.Top)

        End If
    End Sub

    Private Sub frm_saved_readings_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize

        ' Each resize puts the window back at the stored coordinates, or at 0 when none are saved.
        ' Setting Top and Left raises Move again.
        Me.Top = get_user_setting("saved readings", "y", "0")

        Me.Left = get_user_setting("saved readings", "x", "0")

    End Sub

    Private Sub btn_close_Click(sender As System.Object, e As System.EventArgs) Handles btn_close.Click
        ' Hiding keeps the form instance alive for reuse.
        Me.Hide()

    End Sub

    Private Sub btn_open_folder_Click(sender As System.Object, e As System.EventArgs) Handles btn_open_folder.Click

        System.Diagnostics.Process.Start("explorer.exe", saved_readings_path & "/")

    End Sub

    Private Sub btn_refresh_Click(sender As System.Object, e As System.EventArgs) Handles btn_refresh.Click

        enumerate_saved_readings()

    End Sub

    Private Sub frm_saved_readings_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
