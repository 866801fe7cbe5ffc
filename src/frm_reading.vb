''' <summary>
''' Shows twelve card picture boxes whose behaviour depends on the shared sg_reading_mode. Hovering
''' over card n tints txt_posn yellow and reveals txt_pos_meaningn. In the printing mode, hovering
''' also shows frm_short_card_details with the upright or reversed interpretation of the card whose
''' pack index is reading_array(n), and a double-click passes that index to show_card_details. In
''' the spread design mode, obj_panel_MouseMove writes the pointer offsets into frm_spread_designer
''' and obj_panel_Click reads them back to move the control named by
''' spread_designer_selected_control, so the pointer must have moved over the panel before a click
''' places anything useful. Saving hides both forms, runs make_HTML and then resets through
''' set_controls, while closing asks for confirmation only in the printing mode.
''' </summary>
Public Class frm_reading
    ''' <summary>
    ''' Each of the twelve MouseEnter handlers follows this pattern with its own fixed number n. It
    ''' highlights txt_posn and shows txt_pos_meaningn, and only in the printing mode does it go on
    ''' to read reading_array(n) and fill frm_short_card_details.
    ''' </summary>
    Private Sub PictureBox1_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' highlight position and show interpretation for position

        txt_Pos1.BackColor = Color.Yellow
        txt_pos_meaning1.Visible = True

        ' The highlight and meaning label above appear in every mode; the short details below
        ' appear only in the printing mode.
        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        ' Show runs before the text is set, so the short details form is displayed first, through
        ' its default instance, and then receives the interpretation. No MouseLeave handler hides
        ' it, so it stays up with the last hovered card's text until saving or closing hides it.
        frm_short_card_details.Show()

        ' reading_array(1) holds the pack index of the card at position 1, and that pack_array
        ' entry decides both the orientation and the interpretation slot. For example, if
        ' reading_array(1) is 17 and pack_array(17) has sg_reversed True and
        ' sg_interpretation_index 5, the text becomes interpretation_array_reversed(5); with
        ' sg_reversed False it would be interpretation_array_upright(5). Both arrays are read with
        ' the same index, so they must line up entry for entry.
        If pack_array(reading_array(1)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(1)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(1)).sg_interpretation_index)
        End If
    End Sub

    ''' <summary>
    ''' Every MouseLeave handler undoes only the visual part of its MouseEnter. The label goes back
    ''' to LightGray and the meaning label is hidden in every mode, but frm_short_card_details is
    ''' left as it is.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseLeave
        ' unhighlight position

        txt_Pos1.BackColor = Color.LightGray
        txt_pos_meaning1.Visible = False

    End Sub

    ''' <summary>
    ''' Same as position 1, but it uses the txt_pos2 and txt_pos_meaning2 controls and slot 2 of
    ''' reading_array.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos2.BackColor = Color.Yellow
        txt_pos_meaning2.Visible = True

        ' In any mode other than printing, the handler stops here, so the highlight still gives
        ' feedback but pack_array is never read.
        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        ' The orientation test and the shared interpretation index work exactly as for position 1,
        ' applied to the card in slot 2.
        If pack_array(reading_array(2)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(2)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(2)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        ' unhighlight position 

        txt_pos2.BackColor = Color.LightGray
        txt_pos_meaning2.Visible = False

    End Sub

    ''' <summary>
    ''' Position 3 version of the hover handler; only the control names and the reading_array slot
    ''' differ.
    ''' </summary>
    Private Sub PictureBox3_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox3.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos3.BackColor = Color.Yellow
        txt_pos_meaning3.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        ' Whichever branch runs replaces the whole text of txt_interpretation, so moving between
        ' cards simply overwrites the previous card's interpretation.
        If pack_array(reading_array(3)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(3)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(3)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox3_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox3.MouseLeave
        ' unhighlight position 

        txt_pos3.BackColor = Color.LightGray
        txt_pos_meaning3.Visible = False

    End Sub

    ''' <summary>
    ''' Position 4 hover handler, built the same way as the others.
    ''' </summary>
    Private Sub PictureBox4_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox4.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos4.BackColor = Color.Yellow
        txt_pos_meaning4.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        ' Calling Show on a form that is already visible leaves it open, so repeated hovers reuse
        ' the same short details window.
        frm_short_card_details.Show()

        If pack_array(reading_array(4)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(4)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(4)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox4.MouseLeave
        ' unhighlight position 

        txt_pos4.BackColor = Color.LightGray
        txt_pos_meaning4.Visible = False

    End Sub

    ''' <summary>
    ''' Position 5 hover handler; txt_pos5 and txt_pos_meaning5 are the label pair it highlights.
    ''' </summary>
    Private Sub PictureBox5_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox5.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos5.BackColor = Color.Yellow
        txt_pos_meaning5.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(5)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(5)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(5)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox5_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox5.MouseLeave
        ' unhighlight position 

        txt_pos5.BackColor = Color.LightGray
        txt_pos_meaning5.Visible = False

    End Sub

    ''' <summary>
    ''' Position 6 hover handler.
    ''' </summary>
    Private Sub PictureBox6_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox6.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos6.BackColor = Color.Yellow
        txt_pos_meaning6.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(6)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(6)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(6)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox6_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox6.MouseLeave
        ' unhighlight position 

        txt_pos6.BackColor = Color.LightGray
        txt_pos_meaning6.Visible = False

    End Sub

    ''' <summary>
    ''' Position 7 hover handler.
    ''' </summary>
    Private Sub PictureBox7_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox7.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos7.BackColor = Color.Yellow
        txt_pos_meaning7.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(7)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(7)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(7)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox7_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox7.MouseLeave
        ' unhighlight position 

        txt_pos7.BackColor = Color.LightGray
        txt_pos_meaning7.Visible = False

    End Sub

    ''' <summary>
    ''' Position 8 hover handler.
    ''' </summary>
    Private Sub PictureBox8_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox8.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos8.BackColor = Color.Yellow
        txt_pos_meaning8.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(8)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(8)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(8)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox8_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox8.MouseLeave
        ' unhighlight position 

        txt_pos8.BackColor = Color.LightGray
        txt_pos_meaning8.Visible = False

    End Sub

    ''' <summary>
    ''' Position 9 hover handler.
    ''' </summary>
    Private Sub PictureBox9_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox9.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos9.BackColor = Color.Yellow
        txt_pos_meaning9.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(9)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(9)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(9)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox9_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox9.MouseLeave
        ' unhighlight position 

        txt_pos9.BackColor = Color.LightGray
        txt_pos_meaning9.Visible = False

    End Sub

    ''' <summary>
    ''' Position 10 hover handler.
    ''' </summary>
    Private Sub PictureBox10_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox10.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos10.BackColor = Color.Yellow
        txt_pos_meaning10.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(10)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(10)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(10)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox10_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox10.MouseLeave
        ' unhighlight position 

        txt_pos10.BackColor = Color.LightGray
        txt_pos_meaning10.Visible = False

    End Sub

    ''' <summary>
    ''' Position 11 hover handler.
    ''' </summary>
    Private Sub PictureBox11_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox11.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos11.BackColor = Color.Yellow
        txt_pos_meaning11.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(11)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(11)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(11)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox11_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox11.MouseLeave
        ' unhighlight position 

        txt_pos11.BackColor = Color.LightGray
        txt_pos_meaning11.Visible = False

    End Sub

    ''' <summary>
    ''' Position 12 hover handler; twelve is the highest position any handler reads from
    ''' reading_array.
    ''' </summary>
    Private Sub PictureBox12_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox12.MouseEnter
        ' highlight position and show interpretation for position

        txt_pos12.BackColor = Color.Yellow
        txt_pos_meaning12.Visible = True

        If sg_reading_mode <> sg_reading_mode_printing Then
            Return
        End If

        frm_short_card_details.Show()

        If pack_array(reading_array(12)).sg_reversed Then
            frm_short_card_details.txt_interpretation.Text = interpretation_array_reversed(pack_array(reading_array(12)).sg_interpretation_index)
        Else
            frm_short_card_details.txt_interpretation.Text = interpretation_array_upright(pack_array(reading_array(12)).sg_interpretation_index)
        End If

    End Sub

    Private Sub PictureBox12_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox12.MouseLeave
        ' unhighlight position 

        txt_pos12.BackColor = Color.LightGray
        ' As in each MouseLeave, hiding the meaning label here is paired with showing it in the
        ' matching MouseEnter.
        txt_pos_meaning12.Visible = False

    End Sub

    Private Sub frm_reading_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        ' This runs when the form is disposed, not when it is hidden. btn_close and saving only hide
        ' the form, so this does not run for them.
        set_controls(sg_reading_mode_off)
    End Sub

    Private Sub PictureBox1_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox1.DoubleClick
        ' Double-click opens details only in the printing mode, passing the pack index of the card at
        ' position 1.
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        ' The argument is the pack index stored for position 1, not the position number itself, so
        ' show_card_details receives the card that was dealt to this position.
        show_card_details(reading_array(1))

    End Sub

    ''' <summary>
    ''' Same guard and call as position 1, reading slot 2 of reading_array.
    ''' </summary>
    Private Sub PictureBox2_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox2.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(2))

    End Sub

    Private Sub PictureBox3_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox3.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(3))

    End Sub

    ''' <summary>
    ''' The double-click handlers for positions 4 through 12 repeat the same two steps, each reading
    ''' its own reading_array slot.
    ''' </summary>
    Private Sub PictureBox4_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox4.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(4))
    End Sub

    Private Sub PictureBox5_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox5.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(5))
    End Sub

    Private Sub PictureBox6_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox6.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(6))
    End Sub

    Private Sub PictureBox7_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox7.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(7))
    End Sub

    Private Sub PictureBox8_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox8.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(8))
    End Sub

    Private Sub PictureBox9_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox9.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(9))
    End Sub

    Private Sub PictureBox10_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox10.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(10))
    End Sub

    Private Sub PictureBox11_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox11.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(11))
    End Sub

    Private Sub PictureBox12_DoubleClick(sender As Object, e As System.EventArgs) Handles PictureBox12.DoubleClick
        If sg_reading_mode <> sg_reading_mode_printing Then Return

        show_card_details(reading_array(12))
    End Sub

    ''' <summary>
    ''' MsgBox is modal, so the forms are hidden and make_HTML runs only after the user closes the
    ''' message. The file name shown is read from HTML_save_filename before make_HTML is called.
    ''' </summary>
    Private Sub btn_save_reading_Click(sender As System.Object, e As System.EventArgs) Handles btn_save_reading.Click
        MsgBox("Your reading has been saved as " & HTML_save_filename, MsgBoxStyle.Information, "Reading saved..")

        Me.Hide()
        frm_short_card_details.Hide()

        ' Both forms are already hidden when the page is built; the reset follows it.
        make_HTML()

        ' This handler does not call frm_Main.Show itself, unlike the confirmed close path in
        ' btn_close_Click.
        set_controls(sg_reset_reading)

    End Sub

    Private Sub combo_select_spread_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub frm_reading_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' In the spread design mode, a click moves whichever control is selected in
    ''' frm_spread_designer to the coordinates tracked by obj_panel_MouseMove.
    ''' </summary>
    Private Sub obj_panel_Click(sender As System.Object, e As System.EventArgs) Handles obj_panel.Click

        ' Clicks outside the spread design mode return at once, so the two position calls at the
        ' end run only during design.
        If sg_reading_mode <> sg_reading_mode_spread_design Then Return

        Dim controlname As String

        ' The Case labels below are compared as strings against this value. Any name that matches
        ' none of them, including an empty one, moves nothing, but the two calls after End Select
        ' still run.
        controlname = spread_designer_selected_control

        Select Case controlname

            Case "Card 1"

                ' Hiding the control before it is moved means it is never drawn at the halfway
                ' point where Left has changed but Top has not. The text boxes hold numbers
                ' written by obj_panel_MouseMove, and VB converts them implicitly on assignment,
                ' so text that is not a number would raise an error here.
                PictureBox1.Visible = False
                PictureBox1.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox1.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox1.Visible = True

            ' Cards 2 to 12 are moved the same way, each with its own picture box.
            Case "Card 2"
                PictureBox2.Visible = False
                PictureBox2.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox2.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox2.Visible = True

            Case "Card 3"
                PictureBox3.Visible = False
                PictureBox3.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox3.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox3.Visible = True

            Case "Card 4"
                PictureBox4.Visible = False
                PictureBox4.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox4.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox4.Visible = True

            Case "Card 5"
                PictureBox5.Visible = False
                PictureBox5.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox5.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox5.Visible = True

            Case "Card 6"
                PictureBox6.Visible = False
                PictureBox6.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox6.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox6.Visible = True

            Case "Card 7"
                PictureBox7.Visible = False
                PictureBox7.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox7.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox7.Visible = True

            Case "Card 8"
                PictureBox8.Visible = False
                PictureBox8.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox8.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox8.Visible = True

            Case "Card 9"
                PictureBox9.Visible = False
                PictureBox9.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox9.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox9.Visible = True

            Case "Card 10"
                PictureBox10.Visible = False
                PictureBox10.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox10.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox10.Visible = True

            Case "Card 11"
                PictureBox11.Visible = False
                PictureBox11.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox11.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox11.Visible = True

            Case "Card 12"
                PictureBox12.Visible = False
                PictureBox12.Left = frm_spread_designer.txt_mouse_x.Text
                PictureBox12.Top = frm_spread_designer.txt_mouse_y.Text
                PictureBox12.Visible = True

            ' The spread name and description text boxes can be placed the same way as the cards.
            Case "Spread Name"
                txt_spread_name.Visible = False
                txt_spread_name.Left = frm_spread_designer.txt_mouse_x.Text
                txt_spread_name.Top = frm_spread_designer.txt_mouse_y.Text
                txt_spread_name.Visible = True

            Case "Spread Description"
                txt_spread_description.Visible = False
                txt_spread_description.Left = frm_spread_designer.txt_mouse_x.Text
                txt_spread_description.Top = frm_spread_designer.txt_mouse_y.Text
                txt_spread_description.Visible = True


        End Select

        ' These run after every design-mode click, whether or not a control moved. The text and
        ' shadow positions are set before spread_designer_get_positions is called.
        set_spread_text_and_shadow_positions()
        spread_designer_get_positions()

    End Sub

    Private Sub obj_panel_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles obj_panel.MouseClick

    End Sub

    Private Sub obj_panel_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles obj_panel.MouseMove
        ' Tracking runs only in the spread design mode. obj_panel_Click reads these values back, so
        ' a click places the chosen control's top-left corner at the last tracked point.
        If sg_reading_mode <> sg_reading_mode_spread_design Then Return

        With frm_spread_designer

            ' Both values are the screen pointer position minus the form's Left and Top, so they
            ' are measured from the form's outer top-left corner. For example, a pointer at screen
            ' X 600 with the form at Left 150 gives 450.
            .txt_mouse_x.Text = Control.MousePosition.X - Me.Left
            .txt_mouse_y.Text = Control.MousePosition.Y - Me.Top

            ' The same offsets are divided by the one-percent sizes and rounded up to give a
            ' percentage of the spread. For example, an offset of 450 with
            ' spread_width_one_percent equal to 8 gives 56.25, shown as 57, while an offset of 448
            ' gives exactly 56.
            .txt_showL.Text = Math.Ceiling((Control.MousePosition.X - Me.Left) / spread_width_one_percent)
            .txt_showT.Text = Math.Ceiling((Control.MousePosition.Y - Me.Top) / spread_height_one_percent)
        End With
    End Sub

    Private Sub btn_close_Click(sender As System.Object, e As System.EventArgs) Handles btn_close.Click
        Dim Msg As String
        Dim response As Integer

        ' Only the printing mode asks for confirmation before the reading is discarded.
        If sg_reading_mode = sg_reading_mode_printing Then
            Msg = "Are you sure you want to close this reading without saving it ?" & vbCrLf & vbCrLf
            Msg = Msg & "To save or print the reading select CANCEL and then use the" & vbCrLf
            Msg = Msg & "SAVE / VIEW / PRINT button"
            Msg = Msg + vbCrLf + vbCrLf
            Msg = Msg & "To exit without saving press OK"

            ' The second button is the default, so Enter picks Cancel, which leaves the reading
            ' open.
            response = MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2, "Exit without saving?")
            ' Cancel returns before anything changes, so the reading, this form and the short
            ' details stay as they were.
            If response = MsgBoxResult.Cancel Then Exit Sub

            ' On OK, reset the reading, bring back frm_Main, then hide this form and the short card
            ' details.
            set_controls(sg_reset_reading)
            ' frm_Main is shown before this form hides, so another window is already visible when
            ' frm_reading disappears.
            frm_Main.Show()
            Me.Hide()
            frm_short_card_details.Hide()
        Else
            ' Outside the printing mode the form is only hidden. There is no prompt, no set_controls
            ' call, and frm_Main is not shown.
            Me.Hide()
        End If
    End Sub


    ''' <summary>
    ''' Opens the first link by passing the URL text from frm_spread_designer to explorer.exe as its
    ''' argument. The URL is read from the designer form in every mode.
    ''' </summary>
    Private Sub lbl_link_1_Click(sender As System.Object, e As System.EventArgs) Handles lbl_link_1.Click
        Try

            ' Text shorter than four characters, including an empty box, counts as no link, and
            ' the click does nothing.
            If Len(frm_spread_designer.txt_link1_url.Text) < 4 Then Exit Sub

            ' Any exception from reading the text box or starting the process is caught and
            ' dropped, so a failed launch shows no message.
            System.Diagnostics.Process.Start("explorer.exe", frm_spread_designer.txt_link1_url.Text)

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Works like the first link, but reads txt_link2_url instead.
    ''' </summary>
    Private Sub lbl_link_2_Click(sender As System.Object, e As System.EventArgs) Handles lbl_link_2.Click
        Try
            If Len(frm_spread_designer.txt_link2_url.Text) < 4 Then Exit Sub
            System.Diagnostics.Process.Start("explorer.exe", frm_spread_designer.txt_link2_url.Text)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Hovering either link label switches the whole form's cursor to a hand.
    ''' </summary>
    Private Sub lbl_link_2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lbl_link_2.MouseEnter
        Me.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Restoring Default on leave means the hand cursor shows only while the pointer is over a link
    ''' label.
    ''' </summary>
    Private Sub lbl_link_2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lbl_link_2.MouseLeave
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub lbl_link_1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lbl_link_1.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The matching reset for the first link label.
    ''' </summary>
    Private Sub lbl_link_1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lbl_link_1.MouseLeave
        Me.Cursor = Cursors.Default

    End Sub
End Class
