''' <summary>
''' Suppresses every keystroke in the interpretation box, so typing cannot change its text.
''' </summary>
Public Class frm_short_card_details

    Private Sub txt_interpretation_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_interpretation.KeyDown

        e.SuppressKeyPress = True

    End Sub
End Class
