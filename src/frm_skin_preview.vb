''' <summary>
''' On the first timer tick, hides the form and stops the timer.
''' </summary>
Public Class frm_skin_preview

    Private Sub timer_skin_preview_Tick(sender As System.Object, e As System.EventArgs) Handles timer_skin_preview.Tick
        Me.Hide()
        timer_skin_preview.Enabled = False
    End Sub

End Class
