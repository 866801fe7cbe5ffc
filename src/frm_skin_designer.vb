''' <summary>
''' Acts as a skin colour editor. Each of the six scroll bars (red, green and blue for text and for
''' shadow) routes its Scroll event to update_globals. update_globals copies every bar's value into
''' the shared skin_text_color and skin_shadow_color, then applies them. Save writes the current
''' skin to current_skin_fn. Close restores controls with sg_reading_mode_off and hides the form.
''' </summary>
Public Class frm_skin_designer
    Private Sub scroll_textR_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_textR.Scroll
        update_globals()
    End Sub
    Private Sub scroll_textG_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_textG.Scroll
       update_globals()
    End Sub
    Private Sub scroll_textB_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_textB.Scroll
        update_globals()
    End Sub
    Private Sub scroll_shadowR_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_shadowR.Scroll
       update_globals()
    End Sub
    Private Sub scroll_shadowG_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_shadowG.Scroll
        update_globals()
    End Sub
    Private Sub scroll_shadowB_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_shadowB.Scroll
        update_globals()
    End Sub
    ''' <summary>
    ''' Every call reads all six bars, whichever one moved, so both colours are rewritten and
    ''' reapplied on each scroll. It is public, so code outside the form can call it too.
    ''' </summary>
    Public Sub update_globals()

        skin_text_color.r = scroll_textR.Value
        skin_text_color.g = scroll_textG.Value
        skin_text_color.b = scroll_textB.Value

        skin_shadow_color.r = scroll_shadowR.Value
        skin_shadow_color.g = scroll_shadowG.Value
        skin_shadow_color.b = scroll_shadowB.Value

        set_shadow_color()
        set_text_color()

    End Sub
    Private Sub btn_save_skin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_skin.Click
        save_skin(current_skin_fn)
    End Sub
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        mdl_controls.set_controls(sg_reading_mode_off)
        ' Hide keeps the form instance, so the bar positions are still there when it is shown
        ' again.
        Me.Hide()
    End Sub
End Class
