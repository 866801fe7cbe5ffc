''' <summary>
''' Defers folder installation to a timer tick after loading, opens the main form when the user
''' agrees, and ends the application when closed.
''' </summary>
Public Class frm_splash

    Private Sub timer_install_Tick(sender As System.Object, e As System.EventArgs) Handles timer_install.Tick
        ' Disabled before installing so the install runs at most once per load.
        timer_install.Enabled = False
        mdl_install.install_folders()
    End Sub

    ''' <summary>
    ''' End stops the whole process, so closing the splash exits the application.
    ''' </summary>
    Private Sub frm_splash_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

    Private Sub frm_splash_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        timer_install.Enabled = True
    End Sub

    Private Sub btn_agreed_Click(sender As System.Object, e As System.EventArgs) Handles btn_agreed.Click
        My.Forms.frm_Main.Show()
        Me.Dispose()
    End Sub

    Private Sub lbl_version_Click(sender As System.Object, e As System.EventArgs) Handles lbl_version.Click

    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

End Class
