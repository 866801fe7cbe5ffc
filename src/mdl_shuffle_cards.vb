''' <summary>
''' Deals card numbers 0 to 77 into random slots of shuffle_slot_array. shuffle_cards clears every
''' slot and reversal flag, then places each card in turn into a slot from get_next_empty_slot. When
''' use_reversed is set, it marks that card reversed in pack_array for draws 402 to 505, about 10
''' percent.
''' </summary>
Module mdl_shuffle_cards
    Structure shuffled_slot_elements
        Dim position_filled As Boolean
        Dim card_number As Integer
    End Structure
    Public shuffle_slot_array(77) As shuffled_slot_elements

    Sub shuffle_cards()
        Dim i As Integer
        Dim thisRnd As New Random(Now.Millisecond)
        Dim tempval As Integer
        Dim empty_slot As Integer
        For i = 0 To 77
            shuffle_slot_array(i).position_filled = False
        Next

        For i = 0 To 77
            pack_array(i).sg_reversed = False
        Next

        For i = 0 To 77
            empty_slot = get_next_empty_slot()
            shuffle_slot_array(empty_slot).card_number = i
            shuffle_slot_array(empty_slot).position_filled = True
            If use_reversed = True Then
                'use reversed
                tempval = thisRnd.Next(0, 1000)
                If tempval < 506 And tempval > 401 Then
                    pack_array(i).sg_reversed = True
                End If
            End If
        Next
        thisRnd = Nothing
    End Sub

    ''' <summary>
    ''' Redraws until it hits an unfilled slot; this ends because shuffle_cards makes 78 calls for
    ''' 78 slots, so one is always free.
    ''' </summary>
    Function get_next_empty_slot() As Integer
        Dim thisRnd As New Random(Now.Millisecond)
        Dim tempVal As Integer
again:  tempVal = thisRnd.Next(0, 78)
        If shuffle_slot_array(tempVal).position_filled = True Then
            GoTo again
        End If
        get_next_empty_slot = tempVal
    End Function

End Module
