''' <summary>
''' Drives the spread designer and spread files through the program's own forms, on the UI thread
''' that WithProgram provides. The first test enters a licence code while a spread is chosen, which
''' opens the designer beside the reading window. It then edits card places and the card count,
''' checks that each change reaches the reading window, and saves, closes and restarts with init to
''' see the saved spread offered and laid out again. The second test loads a spread file and saves
''' it under another name, expecting identical text.
''' </summary>
Public Class SpreadTests

    <Fact>
    Public Sub The_designer_moves_the_reading_window_items_and_saves_a_spread_the_next_start_lists()
        WithProgram(Sub()
                        Forms.frm_Main.combo_select_spread.Text = "Three Card Spread"
                        ' A spread must already be chosen before this code is submitted, because
                        ' the asserts that follow expect both the designer and the reading window
                        ' to be shown in design mode.
                        EnterLicenceCode("sg_enable_spread_designer_sg")
                        Dim designer As frm_spread_designer = Forms.frm_spread_designer
                        Dim reading As frm_reading = Forms.frm_reading
                        Assert.True(designer.Visible)
                        Assert.True(reading.Visible)
                        Assert.Equal(sg_reading_mode_spread_design, sg_reading_mode)
                        Try
                            designer.txt_card1L.Text = "50"
                            designer.txt_card1_position.Text = "Then"
                            designer.combo_spread_num_cards.Text = "4"
                            designer.btn_apply_changes.PerformClick()
                            ' Places are percents of the panel width, so 50 percent becomes 50
                            ' times spread_width_one_percent, converted by CInt.
                            Assert.Equal(CInt(50 * spread_width_one_percent), reading.PictureBox1.Left)
                            Assert.Equal("Then", reading.txt_Pos1.Text)
                            Assert.Equal(4, ShownCards())

                            ' One press moves card 1 from 50 to 55, a step of five percent, and
                            ' the reading window follows once apply is pressed.
                            designer.btn_allx_plus.PerformClick()
                            Assert.Equal("55", designer.txt_card1L.Text)
                            designer.btn_apply_changes.PerformClick()
                            Assert.Equal(CInt(55 * spread_width_one_percent), reading.PictureBox1.Left)

                            ' With this option set, a click on the panel places card 2 at the
                            ' typed coordinates instead of the mouse's.
                            designer.RadioButton2.Checked = True
                            designer.txt_mouse_x.Text = "300"
                            designer.txt_mouse_y.Text = "200"
                            ' No real click happens, so Raise calls the panel's protected OnClick.
                            Raise(reading.obj_panel, "OnClick")
                            Assert.Equal(New Point(300, 200), reading.PictureBox2.Location)
                            ' The pixel place is turned back into a percent: 300 divided by one
                            ' percent, rounded by CInt.
                            Assert.Equal(CStr(CInt(300 / spread_width_one_percent)), designer.txt_card2L.Text)

                            ' The save prompt asks for a name, and dialog_closer answers it with
                            ' input_answer.
                            input_answer = "Designed"
                            designer.btn_save_spread.PerformClick()
                            ' Saving shows the name input box and then a confirm box, in that
                            ' order. Both are cleared because OnUi fails a test that leaves any
                            ' dialog unchecked.
                            Assert.Equal({"Save spread|Designed", "Saving spread|Do you want to save Designed.tss ?"}, dialogs)
                            dialogs.Clear()
                        Finally
                            ' Closing sits in Finally so that a failed assert does not leave
                            ' design mode on for later tests.
                            designer.btn_close.PerformClick()
                        End Try
                        Assert.False(designer.Visible)
                        Assert.Equal(sg_reading_mode_off, sg_reading_mode)

                        ' the next start lists the saved spread, and choosing it lays the reading window out
                        init()
                        Forms.frm_Main.Show()
                        Try
                            Assert.Contains("Designed", Forms.frm_Main.combo_select_spread.Items.Cast(Of String)())
                            Forms.frm_Main.combo_select_spread.Text = "Designed"
                            ' Previewing the listed spread reads it back from the saved file.
                            Forms.frm_Main.btn_preview_spread.PerformClick()
                            Assert.Equal(4, ShownCards())
                            Assert.Equal("Then", reading.txt_Pos1.Text)
                            Assert.Equal(CInt(55 * spread_width_one_percent), reading.PictureBox1.Left)
                            ' the file keeps whole percents of the panel, so the place set comes back to within half of one
                            Assert.True(Math.Abs(reading.PictureBox2.Left - 300) <= spread_width_one_percent / 2, CStr(reading.PictureBox2.Left))
                            reading.btn_close.PerformClick()
                        Finally
                            ' The program stays started across tests, so the default spread is put
                            ' back.
                            Forms.frm_Main.combo_select_spread.Text = "Three Card Spread"
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub Saving_a_loaded_spread_writes_back_the_same_file()
        WithProgram(Sub()
                        load_spread("Celtic Cross.tss")
                        save_spread("Celtic copy.tss")
                        Assert.Equal(IO.File.ReadAllText(spreads_path & "/Celtic Cross.tss"), IO.File.ReadAllText(spreads_path & "/Celtic copy.tss"))
                        ' The copy is deleted so it is not listed by later starts.
                        IO.File.Delete(spreads_path & "/Celtic copy.tss")
                    End Sub)
    End Sub

End Class
