' Nudges every card in the spread designer's layout up or down. Two click handlers walk the same
' twelve top-position text boxes, txt_card1T to txt_card12T, and rewrite each one 5 lower or 5
' higher. The boxes are the only shared state and are read and written as text, so the numbers go
' through implicit String-to-Integer conversion both ways. A box holding 0 is left alone by both
' handlers, which is what limits the move to the cards in use.
Partial Public Class frm_spread_designer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Subtracts 5 from each non-zero top. A card at 5 lands on exactly 0 and from then on both
    ''' handlers skip it, while a negative top such as -5 keeps going, to -10.
    ''' </summary>
    Private Sub btn_ally_minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ally_minus.Click
        '******************************************************************
        'Decrements all visible cards y by 5 pixels
        '******************************************************************
        With Me
            Dim f_val As Integer
            ' Text that is not numeric makes this conversion throw, so the handler stops with the
            ' boxes before it already shifted.
            f_val = .txt_card1T.Text
            If f_val <> 0 Then .txt_card1T.Text = f_val - 5

            f_val = .txt_card2T.Text
            If f_val <> 0 Then .txt_card2T.Text = f_val - 5

            f_val = .txt_card3T.Text
            If f_val <> 0 Then .txt_card3T.Text = f_val - 5

            f_val = .txt_card4T.Text
            If f_val <> 0 Then .txt_card4T.Text = f_val - 5

            f_val = .txt_card5T.Text
            If f_val <> 0 Then .txt_card5T.Text = f_val - 5

            f_val = .txt_card6T.Text
            If f_val <> 0 Then .txt_card6T.Text = f_val - 5

            f_val = .txt_card7T.Text
            If f_val <> 0 Then .txt_card7T.Text = f_val - 5

            f_val = .txt_card8T.Text
            If f_val <> 0 Then .txt_card8T.Text = f_val - 5

            f_val = .txt_card9T.Text
            If f_val <> 0 Then .txt_card9T.Text = f_val - 5

            f_val = .txt_card10T.Text
            If f_val <> 0 Then .txt_card10T.Text = f_val - 5

            f_val = .txt_card11T.Text
            If f_val <> 0 Then .txt_card11T.Text = f_val - 5

            f_val = .txt_card12T.Text
            If f_val <> 0 Then .txt_card12T.Text = f_val - 5
        End With
    End Sub

    ''' <summary>
    ''' Mirror of the minus handler: adds 5 to each non-zero top, so 40 becomes 45 and a box at 0
    ''' stays 0.
    ''' </summary>
    Private Sub btn_ally_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ally_plus.Click
        '******************************************************************
        'Increments all visible cards y by 5 pixels
        '******************************************************************
        With Me
            Dim f_val As Integer
            f_val = .txt_card1T.Text
            If f_val <> 0 Then .txt_card1T.Text = f_val + 5

            f_val = .txt_card2T.Text
            If f_val <> 0 Then .txt_card2T.Text = f_val + 5

            f_val = .txt_card3T.Text
            If f_val <> 0 Then .txt_card3T.Text = f_val + 5

            f_val = .txt_card4T.Text
            If f_val <> 0 Then .txt_card4T.Text = f_val + 5

            f_val = .txt_card5T.Text
            If f_val <> 0 Then .txt_card5T.Text = f_val + 5

            f_val = .txt_card6T.Text
            If f_val <> 0 Then .txt_card6T.Text = f_val + 5

            f_val = .txt_card7T.Text
            If f_val <> 0 Then .txt_card7T.Text = f_val + 5

            f_val = .txt_card8T.Text
            If f_val <> 0 Then .txt_card8T.Text = f_val + 5

            f_val = .txt_card9T.Text
            If f_val <> 0 Then .txt_card9T.Text = f_val + 5

            f_val = .txt_card10T.Text
            If f_val <> 0 Then .txt_card10T.Text = f_val + 5

            f_val = .txt_card11T.Text
            If f_val <> 0 Then .txt_card11T.Text = f_val + 5

            f_val = .txt_card12T.Text
            If f_val <> 0 Then .txt_card12T.Text = f_val + 5
        End With
    End Sub
End Class
