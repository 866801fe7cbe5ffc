Module mdl_shuffle_visual

    Public is_first_shuffle As Boolean = True
    Public use_reversed As Boolean = False

    Public shuffle_visual_array(78) As Boolean
    Public RndObj As Integer                    'index for random object
    Public RndPic As Integer                    'index for specific visual
    Public foreground_proc_busy As Boolean      'semaphore for busy 
    Public background_proc_busy As Boolean
    Public is_shuffle_active As Boolean


    Sub shuffle_init()
        set_controls(sg_reading_mode_shuffling)
        foreground_proc_busy = False
        background_proc_busy = False
        shuffle_cards()
        For i = 1 To 78
            shuffle_visual_array(i) = False
        Next
        frm_Main.timer_shuffle_supervisory.Enabled = True
        frm_Main.timer_shuffle_backgrounds.Enabled = False
        frm_Main.timer_shuffle_foregrounds.Enabled = True   'the forground kicks in the background
        frm_Main.timer_shuffle_phase_delay.Enabled = True
    End Sub


    ''' <summary>
    ''' Makes selected_object frm_Main's PictureBox obj_num (1 to 78).
    ''' </summary>
    Sub select_object(ByVal obj_num As Integer)
        selected_object = frm_Main.Controls("PictureBox" & obj_num)
    End Sub

    Sub shuffle_sup_timer_proc()
        '-----------each card flies in and when it arrives it is marked as done------
        '-----------array controls this-----------------------------------------------------
        '-----------when all cards are present the shuffle terminates ----------------------
        Dim i As Integer
        Dim total_done As Integer
        For i = 1 To 78
            If shuffle_visual_array(i) = True Then total_done += 1
        Next
        If total_done = 78 Then
            frm_Main.timer_shuffle_backgrounds.Enabled = False
            frm_Main.timer_shuffle_foregrounds.Enabled = False
            frm_Main.timer_shuffle_supervisory.Enabled = False
            set_controls(sg_reading_mode_deciding)
        End If
    End Sub

    Sub pic_timer_shuffle_proc()
        Dim RndObjGen       As Random                   'instance of random number generator object
        Dim previous_image As Image
        If foreground_proc_busy = True Then Exit Sub
        Try
            '----------------------------------------------------------------------------
            'only one process can run at a time----------
            '--------------------------------------------
            foreground_proc_busy = True

            RndObjGen = New Random()

            RndObj = RndObjGen.Next(1, 79)
            If shuffle_visual_array(RndObj) = True Then
                'card has already been shuffled, so don't go on
                GoTo end_this_pass
            Else
                RndPic = RndObjGen.Next(1, 79)
            End If

            Call select_object(RndObj)
            previous_image = selected_object.Image
            selected_object.Image = Image.FromFile(deck_path & pack_array(RndPic - 1).sg_imagefile)
            If previous_image IsNot Nothing Then previous_image.Dispose()
            Application.DoEvents()
        Catch ex As Exception
            frm_Main.timer_shuffle_foregrounds.Enabled = False
            MsgBox(ex.Message)
        Finally
            foreground_proc_busy = False
        End Try
end_this_pass:
        Exit Sub
    End Sub

    Sub background_timer_shuffle_proc()
        Dim RndObjGen       As Random                   'instance of random number generator object
        Dim loop_count As Integer = 0
        Dim previous_image As Image
        If background_proc_busy = True Then Exit Sub
        Try
            '--------------------------------------------
            'only one process can run at a time----------
            '--------------------------------------------
            loop_count = 0
            background_proc_busy = True
            RndObjGen = New Random()

again:      RndObj = RndObjGen.Next(1, 79)
            If shuffle_visual_array(RndObj) = True Then
                loop_count += 1
                If loop_count < 100 Then
                    GoTo again
                End If
            End If
            Call select_object(RndObj)
            shuffle_visual_array(RndObj) = True
            previous_image = selected_object.Image
            selected_object.Image = Image.FromFile(deck_path & "card_back.jpg")
            If previous_image IsNot Nothing Then previous_image.Dispose()
            Application.DoEvents()

        Catch ex As Exception
            frm_Main.timer_shuffle_backgrounds.Enabled = False
            MsgBox(ex.Message)
        Finally
            background_proc_busy = False
        End Try

    End Sub
End Module
