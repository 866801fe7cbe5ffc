Public Class SpreadTests

    <Fact>
    Public Sub The_designer_moves_the_reading_window_items_and_saves_a_spread_the_list_loads()
        WithProgram(Sub()
                        Forms.frm_Main.combo_select_spread.Text = "Three Card Spread"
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
                            designer.Button3.PerformClick()
                            Assert.Equal(CInt(50 * spread_width_one_percent), reading.PictureBox1.Left)
                            Assert.Equal("Then", reading.txt_Pos1.Text)
                            Assert.Equal(4, ShownCards())

                            designer.btn_allx_plus.PerformClick()
                            Assert.Equal("55", designer.txt_card1L.Text)
                            designer.Button3.PerformClick()
                            Assert.Equal(CInt(55 * spread_width_one_percent), reading.PictureBox1.Left)

                            designer.RadioButton3.Checked = True
                            designer.RadioButton2.Checked = True
                            designer.txt_mouse_x.Text = "300"
                            designer.txt_mouse_y.Text = "200"
                            Raise(reading.obj_panel, "OnClick")
                            Assert.Equal(New Point(300, 200), reading.PictureBox2.Location)
                            Assert.Equal(CStr(CInt(300 / spread_width_one_percent)), designer.txt_card2L.Text)

                            save_spread("Designed.tss")
                            enumerate_spreads()
                            Assert.Contains("Designed", Forms.frm_Main.combo_select_spread.Items.Cast(Of String)())
                            Forms.frm_Main.combo_select_spread.Text = "Three Card Spread"
                            Assert.Equal(3, ShownCards())
                            Forms.frm_Main.combo_select_spread.Text = "Designed"
                            Assert.Equal(4, ShownCards())
                            Assert.Equal("55", designer.txt_card1L.Text)
                            Assert.Equal("Then", reading.txt_Pos1.Text)
                            Assert.Equal(CInt(designer.txt_card2L.Text * spread_width_one_percent), reading.PictureBox2.Left)
                        Finally
                            designer.Button1.PerformClick()
                            Forms.frm_Main.combo_select_spread.Text = "Three Card Spread"
                        End Try
                        Assert.False(designer.Visible)
                        Assert.Equal(sg_reading_mode_off, sg_reading_mode)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Saving_a_loaded_spread_writes_back_the_same_file()
        WithProgram(Sub()
                        load_spread("Celtic Cross.tss")
                        save_spread("Celtic copy.tss")
                        Assert.Equal(IO.File.ReadAllText(spreads_path & "/Celtic Cross.tss"), IO.File.ReadAllText(spreads_path & "/Celtic copy.tss"))
                        IO.File.Delete(spreads_path & "/Celtic copy.tss")
                    End Sub)
    End Sub

    <Fact>
    Public Sub Only_the_spread_s_positions_are_shown()
        WithProgram(Sub()
                        Forms.frm_Main.btn_preview_spread.PerformClick()
                        spread_num_cards = 4
                        set_spread_card_visibility()
                        For n As Integer = 1 To 12
                            Assert.Equal(n <= 4, Forms.frm_reading.obj_panel.Controls("PictureBox" & n).Visible)
                            Assert.Equal(n <= 4, Forms.frm_reading.obj_panel.Controls("txt_pos" & n).Visible)
                            Assert.Equal(n <= 4, Forms.frm_reading.obj_panel.Controls("RectangleShape" & n).Visible)
                        Next
                        load_spread(Forms.frm_Main.combo_select_spread.Text & ".tss")
                        Forms.frm_reading.Button4.PerformClick()
                    End Sub)
    End Sub

End Class
