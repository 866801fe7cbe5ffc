Partial Class frm_spread_designer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_spread_designer))
        Me.btn_save_spread = New System.Windows.Forms.Button()
        Me.txt_spread_name = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_link1_text = New System.Windows.Forms.TextBox()
        Me.txt_link2_text = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txt_spread_description = New System.Windows.Forms.TextBox()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.scroll_descrW = New System.Windows.Forms.VScrollBar()
        Me.scroll_descrH = New System.Windows.Forms.VScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btn_ally_minus = New System.Windows.Forms.Button()
        Me.btn_allx_minus = New System.Windows.Forms.Button()
        Me.btn_ally_plus = New System.Windows.Forms.Button()
        Me.btn_allx_plus = New System.Windows.Forms.Button()
        Me.txt_y_global_modifier = New System.Windows.Forms.TextBox()
        Me.txt_X_global_modifier = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.scroll_card_height_percentage = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.combo_spread_num_cards = New System.Windows.Forms.ComboBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_descriptionT = New System.Windows.Forms.TextBox()
        Me.txt_descriptionL = New System.Windows.Forms.TextBox()
        Me.txt_nameT = New System.Windows.Forms.TextBox()
        Me.txt_nameL = New System.Windows.Forms.TextBox()
        Me.txt_card12T = New System.Windows.Forms.TextBox()
        Me.txt_card12L = New System.Windows.Forms.TextBox()
        Me.txt_card11T = New System.Windows.Forms.TextBox()
        Me.txt_card11L = New System.Windows.Forms.TextBox()
        Me.txt_card10T = New System.Windows.Forms.TextBox()
        Me.txt_card10L = New System.Windows.Forms.TextBox()
        Me.txt_card9T = New System.Windows.Forms.TextBox()
        Me.txt_card9L = New System.Windows.Forms.TextBox()
        Me.txt_card8T = New System.Windows.Forms.TextBox()
        Me.txt_card8L = New System.Windows.Forms.TextBox()
        Me.txt_card7T = New System.Windows.Forms.TextBox()
        Me.txt_card7L = New System.Windows.Forms.TextBox()
        Me.txt_card6T = New System.Windows.Forms.TextBox()
        Me.txt_card6L = New System.Windows.Forms.TextBox()
        Me.txt_card5T = New System.Windows.Forms.TextBox()
        Me.txt_card5L = New System.Windows.Forms.TextBox()
        Me.txt_card4T = New System.Windows.Forms.TextBox()
        Me.txt_card4L = New System.Windows.Forms.TextBox()
        Me.txt_card3T = New System.Windows.Forms.TextBox()
        Me.txt_card3L = New System.Windows.Forms.TextBox()
        Me.txt_card2T = New System.Windows.Forms.TextBox()
        Me.txt_card2L = New System.Windows.Forms.TextBox()
        Me.txt_card1T = New System.Windows.Forms.TextBox()
        Me.txt_card1L = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_mouse_y = New System.Windows.Forms.Label()
        Me.txt_mouse_x = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_showT = New System.Windows.Forms.Label()
        Me.txt_showL = New System.Windows.Forms.Label()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.btn_apply_changes = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_card12_position = New System.Windows.Forms.TextBox()
        Me.txt_card11_position = New System.Windows.Forms.TextBox()
        Me.txt_card10_position = New System.Windows.Forms.TextBox()
        Me.txt_card9_position = New System.Windows.Forms.TextBox()
        Me.txt_card7_position = New System.Windows.Forms.TextBox()
        Me.txt_card8_position = New System.Windows.Forms.TextBox()
        Me.txt_card6_position = New System.Windows.Forms.TextBox()
        Me.txt_card5_position = New System.Windows.Forms.TextBox()
        Me.txt_card4_position = New System.Windows.Forms.TextBox()
        Me.txt_card3_position = New System.Windows.Forms.TextBox()
        Me.txt_card1_position = New System.Windows.Forms.TextBox()
        Me.txt_card2_position = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_6 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_5 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_4 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_3 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_1 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_2 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_12 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_11 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_10 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_9 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_7 = New System.Windows.Forms.TextBox()
        Me.txt_position_meaning_8 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txt_link2_url = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt_link1_url = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.combo_select_skin = New System.Windows.Forms.ComboBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.scroll_v_shadow_percent = New System.Windows.Forms.VScrollBar()
        Me.scroll_h_shadow_percent = New System.Windows.Forms.HScrollBar()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_save_spread
        '
        Me.btn_save_spread.Location = New System.Drawing.Point(887, 254)
        Me.btn_save_spread.Name = "btn_save_spread"
        Me.btn_save_spread.Size = New System.Drawing.Size(141, 28)
        Me.btn_save_spread.TabIndex = 75
        Me.btn_save_spread.Text = "SAVE SPREAD"
        Me.btn_save_spread.UseVisualStyleBackColor = True
        '
        'txt_spread_name
        '
        Me.txt_spread_name.Location = New System.Drawing.Point(135, 22)
        Me.txt_spread_name.Name = "txt_spread_name"
        Me.txt_spread_name.Size = New System.Drawing.Size(464, 20)
        Me.txt_spread_name.TabIndex = 104
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 14)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Spread Title"
        '
        'txt_link1_text
        '
        Me.txt_link1_text.Location = New System.Drawing.Point(452, 39)
        Me.txt_link1_text.Name = "txt_link1_text"
        Me.txt_link1_text.Size = New System.Drawing.Size(326, 20)
        Me.txt_link1_text.TabIndex = 119
        '
        'txt_link2_text
        '
        Me.txt_link2_text.Location = New System.Drawing.Point(452, 129)
        Me.txt_link2_text.Name = "txt_link2_text"
        Me.txt_link2_text.Size = New System.Drawing.Size(326, 20)
        Me.txt_link2_text.TabIndex = 120
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(335, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 14)
        Me.Label12.TabIndex = 121
        Me.Label12.Text = "Link1 Text"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(335, 132)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 14)
        Me.Label19.TabIndex = 122
        Me.Label19.Text = "Link2 Text"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'txt_spread_description
        '
        Me.txt_spread_description.Location = New System.Drawing.Point(135, 48)
        Me.txt_spread_description.Multiline = True
        Me.txt_spread_description.Name = "txt_spread_description"
        Me.txt_spread_description.Size = New System.Drawing.Size(464, 137)
        Me.txt_spread_description.TabIndex = 137
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(1001, 0)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(20, 20)
        Me.btn_close.TabIndex = 168
        Me.btn_close.Text = "X"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.scroll_descrW)
        Me.TabPage3.Controls.Add(Me.scroll_descrH)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.txt_spread_description)
        Me.TabPage3.Controls.Add(Me.txt_spread_name)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1023, 218)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Title & Description"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(14, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 14)
        Me.Label26.TabIndex = 138
        Me.Label26.Text = "Spread Description"
        '
        'scroll_descrW
        '
        Me.scroll_descrW.Location = New System.Drawing.Point(954, 30)
        Me.scroll_descrW.Maximum = 200
        Me.scroll_descrW.Minimum = 10
        Me.scroll_descrW.Name = "scroll_descrW"
        Me.scroll_descrW.Size = New System.Drawing.Size(17, 167)
        Me.scroll_descrW.TabIndex = 107
        Me.scroll_descrW.Value = 20
        '
        'scroll_descrH
        '
        Me.scroll_descrH.Location = New System.Drawing.Point(923, 30)
        Me.scroll_descrH.Minimum = 10
        Me.scroll_descrH.Name = "scroll_descrH"
        Me.scroll_descrH.Size = New System.Drawing.Size(17, 167)
        Me.scroll_descrH.TabIndex = 106
        Me.scroll_descrH.Value = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(953, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 14)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "W"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(923, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 14)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "H"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(710, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(201, 14)
        Me.Label11.TabIndex = 110
        Me.Label11.Text = "Description box height and width "
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1023, 218)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Spread Positions"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.btn_ally_minus)
        Me.GroupBox1.Controls.Add(Me.btn_allx_minus)
        Me.GroupBox1.Controls.Add(Me.btn_ally_plus)
        Me.GroupBox1.Controls.Add(Me.btn_allx_plus)
        Me.GroupBox1.Controls.Add(Me.txt_y_global_modifier)
        Me.GroupBox1.Controls.Add(Me.txt_X_global_modifier)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.scroll_card_height_percentage)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.combo_spread_num_cards)
        Me.GroupBox1.Controls.Add(Me.RadioButton15)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_descriptionT)
        Me.GroupBox1.Controls.Add(Me.txt_descriptionL)
        Me.GroupBox1.Controls.Add(Me.txt_nameT)
        Me.GroupBox1.Controls.Add(Me.txt_nameL)
        Me.GroupBox1.Controls.Add(Me.txt_card12T)
        Me.GroupBox1.Controls.Add(Me.txt_card12L)
        Me.GroupBox1.Controls.Add(Me.txt_card11T)
        Me.GroupBox1.Controls.Add(Me.txt_card11L)
        Me.GroupBox1.Controls.Add(Me.txt_card10T)
        Me.GroupBox1.Controls.Add(Me.txt_card10L)
        Me.GroupBox1.Controls.Add(Me.txt_card9T)
        Me.GroupBox1.Controls.Add(Me.txt_card9L)
        Me.GroupBox1.Controls.Add(Me.txt_card8T)
        Me.GroupBox1.Controls.Add(Me.txt_card8L)
        Me.GroupBox1.Controls.Add(Me.txt_card7T)
        Me.GroupBox1.Controls.Add(Me.txt_card7L)
        Me.GroupBox1.Controls.Add(Me.txt_card6T)
        Me.GroupBox1.Controls.Add(Me.txt_card6L)
        Me.GroupBox1.Controls.Add(Me.txt_card5T)
        Me.GroupBox1.Controls.Add(Me.txt_card5L)
        Me.GroupBox1.Controls.Add(Me.txt_card4T)
        Me.GroupBox1.Controls.Add(Me.txt_card4L)
        Me.GroupBox1.Controls.Add(Me.txt_card3T)
        Me.GroupBox1.Controls.Add(Me.txt_card3L)
        Me.GroupBox1.Controls.Add(Me.txt_card2T)
        Me.GroupBox1.Controls.Add(Me.txt_card2L)
        Me.GroupBox1.Controls.Add(Me.txt_card1T)
        Me.GroupBox1.Controls.Add(Me.txt_card1L)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txt_mouse_y)
        Me.GroupBox1.Controls.Add(Me.txt_mouse_x)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txt_showT)
        Me.GroupBox1.Controls.Add(Me.txt_showL)
        Me.GroupBox1.Controls.Add(Me.RadioButton13)
        Me.GroupBox1.Controls.Add(Me.RadioButton14)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton9)
        Me.GroupBox1.Controls.Add(Me.RadioButton10)
        Me.GroupBox1.Controls.Add(Me.RadioButton11)
        Me.GroupBox1.Controls.Add(Me.RadioButton12)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1011, 202)
        Me.GroupBox1.TabIndex = 136
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Object To Position"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(848, 73)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 14)
        Me.Label34.TabIndex = 219
        Me.Label34.Text = "ALL Y"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(684, 73)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 14)
        Me.Label33.TabIndex = 218
        Me.Label33.Text = "ALL X"
        '
        'btn_ally_minus
        '
        Me.btn_ally_minus.Location = New System.Drawing.Point(895, 69)
        Me.btn_ally_minus.Name = "btn_ally_minus"
        Me.btn_ally_minus.Size = New System.Drawing.Size(32, 23)
        Me.btn_ally_minus.TabIndex = 217
        Me.btn_ally_minus.Text = "-"
        Me.btn_ally_minus.UseVisualStyleBackColor = True
        '
        'btn_allx_minus
        '
        Me.btn_allx_minus.Location = New System.Drawing.Point(732, 69)
        Me.btn_allx_minus.Name = "btn_allx_minus"
        Me.btn_allx_minus.Size = New System.Drawing.Size(32, 23)
        Me.btn_allx_minus.TabIndex = 216
        Me.btn_allx_minus.Text = "-"
        Me.btn_allx_minus.UseVisualStyleBackColor = True
        '
        'btn_ally_plus
        '
        Me.btn_ally_plus.Location = New System.Drawing.Point(964, 69)
        Me.btn_ally_plus.Name = "btn_ally_plus"
        Me.btn_ally_plus.Size = New System.Drawing.Size(32, 23)
        Me.btn_ally_plus.TabIndex = 215
        Me.btn_ally_plus.Text = "+"
        Me.btn_ally_plus.UseVisualStyleBackColor = True
        '
        'btn_allx_plus
        '
        Me.btn_allx_plus.Location = New System.Drawing.Point(801, 69)
        Me.btn_allx_plus.Name = "btn_allx_plus"
        Me.btn_allx_plus.Size = New System.Drawing.Size(32, 23)
        Me.btn_allx_plus.TabIndex = 214
        Me.btn_allx_plus.Text = "+"
        Me.btn_allx_plus.UseVisualStyleBackColor = True
        '
        'txt_y_global_modifier
        '
        Me.txt_y_global_modifier.Location = New System.Drawing.Point(927, 70)
        Me.txt_y_global_modifier.Name = "txt_y_global_modifier"
        Me.txt_y_global_modifier.Size = New System.Drawing.Size(37, 20)
        Me.txt_y_global_modifier.TabIndex = 213
        Me.txt_y_global_modifier.Text = "5"
        Me.txt_y_global_modifier.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_X_global_modifier
        '
        Me.txt_X_global_modifier.Location = New System.Drawing.Point(764, 70)
        Me.txt_X_global_modifier.Name = "txt_X_global_modifier"
        Me.txt_X_global_modifier.Size = New System.Drawing.Size(37, 20)
        Me.txt_X_global_modifier.TabIndex = 212
        Me.txt_X_global_modifier.Text = "5"
        Me.txt_X_global_modifier.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(637, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 14)
        Me.Label30.TabIndex = 211
        Me.Label30.Text = "Card Size"
        '
        'scroll_card_height_percentage
        '
        Me.scroll_card_height_percentage.Location = New System.Drawing.Point(704, 12)
        Me.scroll_card_height_percentage.Maximum = 60
        Me.scroll_card_height_percentage.Minimum = 20
        Me.scroll_card_height_percentage.Name = "scroll_card_height_percentage"
        Me.scroll_card_height_percentage.Size = New System.Drawing.Size(288, 19)
        Me.scroll_card_height_percentage.TabIndex = 210
        Me.scroll_card_height_percentage.Value = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(401, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 14)
        Me.Label5.TabIndex = 209
        Me.Label5.Text = "# cards in this spread"
        '
        'combo_spread_num_cards
        '
        Me.combo_spread_num_cards.FormattingEnabled = True
        Me.combo_spread_num_cards.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.combo_spread_num_cards.Location = New System.Drawing.Point(537, 73)
        Me.combo_spread_num_cards.Name = "combo_spread_num_cards"
        Me.combo_spread_num_cards.Size = New System.Drawing.Size(48, 22)
        Me.combo_spread_num_cards.TabIndex = 208
        Me.combo_spread_num_cards.Text = "5"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Location = New System.Drawing.Point(224, 76)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton15.TabIndex = 207
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Nothing"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(23, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 14)
        Me.Label27.TabIndex = 205
        Me.Label27.Text = "Top"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(23, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 14)
        Me.Label28.TabIndex = 204
        Me.Label28.Text = "Left"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 14)
        Me.Label7.TabIndex = 203
        Me.Label7.Text = "Top"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 14)
        Me.Label1.TabIndex = 202
        Me.Label1.Text = "Left"
        '
        'txt_descriptionT
        '
        Me.txt_descriptionT.Location = New System.Drawing.Point(151, 76)
        Me.txt_descriptionT.Name = "txt_descriptionT"
        Me.txt_descriptionT.Size = New System.Drawing.Size(45, 20)
        Me.txt_descriptionT.TabIndex = 201
        Me.txt_descriptionT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_descriptionL
        '
        Me.txt_descriptionL.Location = New System.Drawing.Point(151, 50)
        Me.txt_descriptionL.Name = "txt_descriptionL"
        Me.txt_descriptionL.Size = New System.Drawing.Size(45, 20)
        Me.txt_descriptionL.TabIndex = 200
        Me.txt_descriptionL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_nameT
        '
        Me.txt_nameT.Location = New System.Drawing.Point(74, 76)
        Me.txt_nameT.Name = "txt_nameT"
        Me.txt_nameT.Size = New System.Drawing.Size(45, 20)
        Me.txt_nameT.TabIndex = 199
        Me.txt_nameT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_nameL
        '
        Me.txt_nameL.Location = New System.Drawing.Point(74, 50)
        Me.txt_nameL.Name = "txt_nameL"
        Me.txt_nameL.Size = New System.Drawing.Size(45, 20)
        Me.txt_nameL.TabIndex = 198
        Me.txt_nameL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card12T
        '
        Me.txt_card12T.Location = New System.Drawing.Point(921, 169)
        Me.txt_card12T.Name = "txt_card12T"
        Me.txt_card12T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card12T.TabIndex = 197
        Me.txt_card12T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card12L
        '
        Me.txt_card12L.Location = New System.Drawing.Point(921, 143)
        Me.txt_card12L.Name = "txt_card12L"
        Me.txt_card12L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card12L.TabIndex = 196
        Me.txt_card12L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card11T
        '
        Me.txt_card11T.Location = New System.Drawing.Point(844, 169)
        Me.txt_card11T.Name = "txt_card11T"
        Me.txt_card11T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card11T.TabIndex = 195
        Me.txt_card11T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card11L
        '
        Me.txt_card11L.Location = New System.Drawing.Point(844, 143)
        Me.txt_card11L.Name = "txt_card11L"
        Me.txt_card11L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card11L.TabIndex = 194
        Me.txt_card11L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card10T
        '
        Me.txt_card10T.Location = New System.Drawing.Point(767, 169)
        Me.txt_card10T.Name = "txt_card10T"
        Me.txt_card10T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card10T.TabIndex = 193
        Me.txt_card10T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card10L
        '
        Me.txt_card10L.Location = New System.Drawing.Point(767, 143)
        Me.txt_card10L.Name = "txt_card10L"
        Me.txt_card10L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card10L.TabIndex = 192
        Me.txt_card10L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card9T
        '
        Me.txt_card9T.Location = New System.Drawing.Point(690, 169)
        Me.txt_card9T.Name = "txt_card9T"
        Me.txt_card9T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card9T.TabIndex = 191
        Me.txt_card9T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card9L
        '
        Me.txt_card9L.Location = New System.Drawing.Point(690, 143)
        Me.txt_card9L.Name = "txt_card9L"
        Me.txt_card9L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card9L.TabIndex = 190
        Me.txt_card9L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card8T
        '
        Me.txt_card8T.Location = New System.Drawing.Point(613, 169)
        Me.txt_card8T.Name = "txt_card8T"
        Me.txt_card8T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card8T.TabIndex = 189
        Me.txt_card8T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card8L
        '
        Me.txt_card8L.Location = New System.Drawing.Point(613, 143)
        Me.txt_card8L.Name = "txt_card8L"
        Me.txt_card8L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card8L.TabIndex = 188
        Me.txt_card8L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card7T
        '
        Me.txt_card7T.Location = New System.Drawing.Point(536, 169)
        Me.txt_card7T.Name = "txt_card7T"
        Me.txt_card7T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card7T.TabIndex = 187
        Me.txt_card7T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card7L
        '
        Me.txt_card7L.Location = New System.Drawing.Point(536, 143)
        Me.txt_card7L.Name = "txt_card7L"
        Me.txt_card7L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card7L.TabIndex = 186
        Me.txt_card7L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card6T
        '
        Me.txt_card6T.Location = New System.Drawing.Point(459, 169)
        Me.txt_card6T.Name = "txt_card6T"
        Me.txt_card6T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card6T.TabIndex = 185
        Me.txt_card6T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card6L
        '
        Me.txt_card6L.Location = New System.Drawing.Point(459, 143)
        Me.txt_card6L.Name = "txt_card6L"
        Me.txt_card6L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card6L.TabIndex = 184
        Me.txt_card6L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card5T
        '
        Me.txt_card5T.Location = New System.Drawing.Point(382, 169)
        Me.txt_card5T.Name = "txt_card5T"
        Me.txt_card5T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card5T.TabIndex = 183
        Me.txt_card5T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card5L
        '
        Me.txt_card5L.Location = New System.Drawing.Point(382, 143)
        Me.txt_card5L.Name = "txt_card5L"
        Me.txt_card5L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card5L.TabIndex = 182
        Me.txt_card5L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card4T
        '
        Me.txt_card4T.Location = New System.Drawing.Point(305, 169)
        Me.txt_card4T.Name = "txt_card4T"
        Me.txt_card4T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card4T.TabIndex = 181
        Me.txt_card4T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card4L
        '
        Me.txt_card4L.Location = New System.Drawing.Point(305, 143)
        Me.txt_card4L.Name = "txt_card4L"
        Me.txt_card4L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card4L.TabIndex = 180
        Me.txt_card4L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card3T
        '
        Me.txt_card3T.Location = New System.Drawing.Point(228, 169)
        Me.txt_card3T.Name = "txt_card3T"
        Me.txt_card3T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card3T.TabIndex = 179
        Me.txt_card3T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card3L
        '
        Me.txt_card3L.Location = New System.Drawing.Point(228, 143)
        Me.txt_card3L.Name = "txt_card3L"
        Me.txt_card3L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card3L.TabIndex = 178
        Me.txt_card3L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card2T
        '
        Me.txt_card2T.Location = New System.Drawing.Point(151, 169)
        Me.txt_card2T.Name = "txt_card2T"
        Me.txt_card2T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card2T.TabIndex = 177
        Me.txt_card2T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card2L
        '
        Me.txt_card2L.Location = New System.Drawing.Point(150, 143)
        Me.txt_card2L.Name = "txt_card2L"
        Me.txt_card2L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card2L.TabIndex = 176
        Me.txt_card2L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card1T
        '
        Me.txt_card1T.Location = New System.Drawing.Point(74, 169)
        Me.txt_card1T.Name = "txt_card1T"
        Me.txt_card1T.Size = New System.Drawing.Size(45, 20)
        Me.txt_card1T.TabIndex = 175
        Me.txt_card1T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_card1L
        '
        Me.txt_card1L.Location = New System.Drawing.Point(74, 143)
        Me.txt_card1L.Name = "txt_card1L"
        Me.txt_card1L.Size = New System.Drawing.Size(45, 20)
        Me.txt_card1L.TabIndex = 174
        Me.txt_card1L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(456, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 14)
        Me.Label10.TabIndex = 173
        Me.Label10.Text = "Mouse Y"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(316, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 14)
        Me.Label9.TabIndex = 172
        Me.Label9.Text = "Mouse X"
        '
        'txt_mouse_y
        '
        Me.txt_mouse_y.BackColor = System.Drawing.SystemColors.Control
        Me.txt_mouse_y.Location = New System.Drawing.Point(520, 14)
        Me.txt_mouse_y.Name = "txt_mouse_y"
        Me.txt_mouse_y.Size = New System.Drawing.Size(40, 17)
        Me.txt_mouse_y.TabIndex = 171
        Me.txt_mouse_y.Text = "0"
        Me.txt_mouse_y.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_mouse_x
        '
        Me.txt_mouse_x.BackColor = System.Drawing.SystemColors.Control
        Me.txt_mouse_x.Location = New System.Drawing.Point(380, 14)
        Me.txt_mouse_x.Name = "txt_mouse_x"
        Me.txt_mouse_x.Size = New System.Drawing.Size(40, 17)
        Me.txt_mouse_x.TabIndex = 170
        Me.txt_mouse_x.Text = "0"
        Me.txt_mouse_x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(301, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 14)
        Me.Label25.TabIndex = 169
        Me.Label25.Text = "Spread X %"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(441, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 14)
        Me.Label24.TabIndex = 168
        Me.Label24.Text = "Spread Y %"
        '
        'txt_showT
        '
        Me.txt_showT.BackColor = System.Drawing.SystemColors.Control
        Me.txt_showT.Location = New System.Drawing.Point(520, 36)
        Me.txt_showT.Name = "txt_showT"
        Me.txt_showT.Size = New System.Drawing.Size(40, 17)
        Me.txt_showT.TabIndex = 167
        Me.txt_showT.Text = "100"
        Me.txt_showT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_showL
        '
        Me.txt_showL.BackColor = System.Drawing.SystemColors.Control
        Me.txt_showL.Location = New System.Drawing.Point(380, 36)
        Me.txt_showL.Name = "txt_showL"
        Me.txt_showL.Size = New System.Drawing.Size(40, 17)
        Me.txt_showL.TabIndex = 166
        Me.txt_showL.Text = "100"
        Me.txt_showL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(74, 25)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton13.TabIndex = 13
        Me.RadioButton13.Text = "Name"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(154, 26)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(116, 16)
        Me.RadioButton14.TabIndex = 12
        Me.RadioButton14.Text = "Description"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(528, 119)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton7.TabIndex = 11
        Me.RadioButton7.Text = "Card 7"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(604, 119)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton8.TabIndex = 10
        Me.RadioButton8.Text = "Card 8"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(680, 119)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton9.TabIndex = 9
        Me.RadioButton9.Text = "Card 9"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(756, 119)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton10.TabIndex = 8
        Me.RadioButton10.Text = "Card 10"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(839, 119)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton11.TabIndex = 7
        Me.RadioButton11.Text = "Card 11"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(921, 119)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton12.TabIndex = 6
        Me.RadioButton12.Text = "Card 12"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(452, 119)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "Card 6"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(376, 119)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "Card 5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(300, 119)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Card 4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(224, 119)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Card 3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(148, 119)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Card 2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(73, 119)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Card 1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'btn_apply_changes
        '
        Me.btn_apply_changes.Location = New System.Drawing.Point(750, 254)
        Me.btn_apply_changes.Name = "btn_apply_changes"
        Me.btn_apply_changes.Size = New System.Drawing.Size(131, 28)
        Me.btn_apply_changes.TabIndex = 206
        Me.btn_apply_changes.Text = "APPLY CHANGES"
        Me.btn_apply_changes.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txt_card12_position)
        Me.TabPage1.Controls.Add(Me.txt_card11_position)
        Me.TabPage1.Controls.Add(Me.txt_card10_position)
        Me.TabPage1.Controls.Add(Me.txt_card9_position)
        Me.TabPage1.Controls.Add(Me.txt_card7_position)
        Me.TabPage1.Controls.Add(Me.txt_card8_position)
        Me.TabPage1.Controls.Add(Me.txt_card6_position)
        Me.TabPage1.Controls.Add(Me.txt_card5_position)
        Me.TabPage1.Controls.Add(Me.txt_card4_position)
        Me.TabPage1.Controls.Add(Me.txt_card3_position)
        Me.TabPage1.Controls.Add(Me.txt_card1_position)
        Me.TabPage1.Controls.Add(Me.txt_card2_position)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_6)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_5)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_4)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_3)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_1)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_2)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_12)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_11)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_10)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_9)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_7)
        Me.TabPage1.Controls.Add(Me.txt_position_meaning_8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1023, 218)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Card Text"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(845, 113)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 14)
        Me.Label17.TabIndex = 208
        Me.Label17.Text = "Card 12"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(679, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 14)
        Me.Label18.TabIndex = 207
        Me.Label18.Text = "Card 11"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(511, 112)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 14)
        Me.Label20.TabIndex = 206
        Me.Label20.Text = "Card 10"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(343, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 14)
        Me.Label21.TabIndex = 205
        Me.Label21.Text = "Card 9"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(175, 112)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 14)
        Me.Label22.TabIndex = 204
        Me.Label22.Text = "Card 8"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 14)
        Me.Label23.TabIndex = 203
        Me.Label23.Text = "Card 7"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(845, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 14)
        Me.Label16.TabIndex = 202
        Me.Label16.Text = "Card 6"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(679, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 14)
        Me.Label15.TabIndex = 201
        Me.Label15.Text = "Card 5"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(511, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 14)
        Me.Label13.TabIndex = 200
        Me.Label13.Text = "Card 4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(343, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 14)
        Me.Label8.TabIndex = 199
        Me.Label8.Text = "Card 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(175, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 14)
        Me.Label6.TabIndex = 198
        Me.Label6.Text = "Card 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 14)
        Me.Label4.TabIndex = 197
        Me.Label4.Text = "Card 1"
        '
        'txt_card12_position
        '
        Me.txt_card12_position.Location = New System.Drawing.Point(848, 130)
        Me.txt_card12_position.Multiline = True
        Me.txt_card12_position.Name = "txt_card12_position"
        Me.txt_card12_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card12_position.TabIndex = 196
        '
        'txt_card11_position
        '
        Me.txt_card11_position.Location = New System.Drawing.Point(680, 130)
        Me.txt_card11_position.Multiline = True
        Me.txt_card11_position.Name = "txt_card11_position"
        Me.txt_card11_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card11_position.TabIndex = 195
        '
        'txt_card10_position
        '
        Me.txt_card10_position.Location = New System.Drawing.Point(512, 130)
        Me.txt_card10_position.Multiline = True
        Me.txt_card10_position.Name = "txt_card10_position"
        Me.txt_card10_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card10_position.TabIndex = 194
        '
        'txt_card9_position
        '
        Me.txt_card9_position.Location = New System.Drawing.Point(344, 130)
        Me.txt_card9_position.Multiline = True
        Me.txt_card9_position.Name = "txt_card9_position"
        Me.txt_card9_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card9_position.TabIndex = 193
        '
        'txt_card7_position
        '
        Me.txt_card7_position.Location = New System.Drawing.Point(8, 130)
        Me.txt_card7_position.Multiline = True
        Me.txt_card7_position.Name = "txt_card7_position"
        Me.txt_card7_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card7_position.TabIndex = 191
        '
        'txt_card8_position
        '
        Me.txt_card8_position.Location = New System.Drawing.Point(176, 130)
        Me.txt_card8_position.Multiline = True
        Me.txt_card8_position.Name = "txt_card8_position"
        Me.txt_card8_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card8_position.TabIndex = 192
        '
        'txt_card6_position
        '
        Me.txt_card6_position.Location = New System.Drawing.Point(848, 29)
        Me.txt_card6_position.Multiline = True
        Me.txt_card6_position.Name = "txt_card6_position"
        Me.txt_card6_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card6_position.TabIndex = 190
        '
        'txt_card5_position
        '
        Me.txt_card5_position.Location = New System.Drawing.Point(680, 29)
        Me.txt_card5_position.Multiline = True
        Me.txt_card5_position.Name = "txt_card5_position"
        Me.txt_card5_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card5_position.TabIndex = 189
        '
        'txt_card4_position
        '
        Me.txt_card4_position.Location = New System.Drawing.Point(512, 29)
        Me.txt_card4_position.Multiline = True
        Me.txt_card4_position.Name = "txt_card4_position"
        Me.txt_card4_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card4_position.TabIndex = 188
        '
        'txt_card3_position
        '
        Me.txt_card3_position.Location = New System.Drawing.Point(344, 29)
        Me.txt_card3_position.Multiline = True
        Me.txt_card3_position.Name = "txt_card3_position"
        Me.txt_card3_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card3_position.TabIndex = 187
        '
        'txt_card1_position
        '
        Me.txt_card1_position.Location = New System.Drawing.Point(8, 29)
        Me.txt_card1_position.Multiline = True
        Me.txt_card1_position.Name = "txt_card1_position"
        Me.txt_card1_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card1_position.TabIndex = 185
        '
        'txt_card2_position
        '
        Me.txt_card2_position.Location = New System.Drawing.Point(176, 29)
        Me.txt_card2_position.Multiline = True
        Me.txt_card2_position.Name = "txt_card2_position"
        Me.txt_card2_position.Size = New System.Drawing.Size(160, 20)
        Me.txt_card2_position.TabIndex = 186
        '
        'txt_position_meaning_6
        '
        Me.txt_position_meaning_6.Location = New System.Drawing.Point(848, 51)
        Me.txt_position_meaning_6.Multiline = True
        Me.txt_position_meaning_6.Name = "txt_position_meaning_6"
        Me.txt_position_meaning_6.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_6.TabIndex = 184
        '
        'txt_position_meaning_5
        '
        Me.txt_position_meaning_5.Location = New System.Drawing.Point(680, 51)
        Me.txt_position_meaning_5.Multiline = True
        Me.txt_position_meaning_5.Name = "txt_position_meaning_5"
        Me.txt_position_meaning_5.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_5.TabIndex = 183
        '
        'txt_position_meaning_4
        '
        Me.txt_position_meaning_4.Location = New System.Drawing.Point(512, 51)
        Me.txt_position_meaning_4.Multiline = True
        Me.txt_position_meaning_4.Name = "txt_position_meaning_4"
        Me.txt_position_meaning_4.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_4.TabIndex = 182
        '
        'txt_position_meaning_3
        '
        Me.txt_position_meaning_3.Location = New System.Drawing.Point(344, 51)
        Me.txt_position_meaning_3.Multiline = True
        Me.txt_position_meaning_3.Name = "txt_position_meaning_3"
        Me.txt_position_meaning_3.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_3.TabIndex = 181
        '
        'txt_position_meaning_1
        '
        Me.txt_position_meaning_1.Location = New System.Drawing.Point(8, 51)
        Me.txt_position_meaning_1.Multiline = True
        Me.txt_position_meaning_1.Name = "txt_position_meaning_1"
        Me.txt_position_meaning_1.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_1.TabIndex = 179
        '
        'txt_position_meaning_2
        '
        Me.txt_position_meaning_2.Location = New System.Drawing.Point(176, 51)
        Me.txt_position_meaning_2.Multiline = True
        Me.txt_position_meaning_2.Name = "txt_position_meaning_2"
        Me.txt_position_meaning_2.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_2.TabIndex = 180
        '
        'txt_position_meaning_12
        '
        Me.txt_position_meaning_12.Location = New System.Drawing.Point(848, 152)
        Me.txt_position_meaning_12.Multiline = True
        Me.txt_position_meaning_12.Name = "txt_position_meaning_12"
        Me.txt_position_meaning_12.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_12.TabIndex = 178
        '
        'txt_position_meaning_11
        '
        Me.txt_position_meaning_11.Location = New System.Drawing.Point(680, 152)
        Me.txt_position_meaning_11.Multiline = True
        Me.txt_position_meaning_11.Name = "txt_position_meaning_11"
        Me.txt_position_meaning_11.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_11.TabIndex = 174
        '
        'txt_position_meaning_10
        '
        Me.txt_position_meaning_10.Location = New System.Drawing.Point(512, 152)
        Me.txt_position_meaning_10.Multiline = True
        Me.txt_position_meaning_10.Name = "txt_position_meaning_10"
        Me.txt_position_meaning_10.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_10.TabIndex = 169
        '
        'txt_position_meaning_9
        '
        Me.txt_position_meaning_9.Location = New System.Drawing.Point(344, 152)
        Me.txt_position_meaning_9.Multiline = True
        Me.txt_position_meaning_9.Name = "txt_position_meaning_9"
        Me.txt_position_meaning_9.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_9.TabIndex = 168
        '
        'txt_position_meaning_7
        '
        Me.txt_position_meaning_7.Location = New System.Drawing.Point(8, 152)
        Me.txt_position_meaning_7.Multiline = True
        Me.txt_position_meaning_7.Name = "txt_position_meaning_7"
        Me.txt_position_meaning_7.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_7.TabIndex = 166
        '
        'txt_position_meaning_8
        '
        Me.txt_position_meaning_8.Location = New System.Drawing.Point(176, 152)
        Me.txt_position_meaning_8.Multiline = True
        Me.txt_position_meaning_8.Name = "txt_position_meaning_8"
        Me.txt_position_meaning_8.Size = New System.Drawing.Size(160, 54)
        Me.txt_position_meaning_8.TabIndex = 167
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(-3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1031, 245)
        Me.TabControl1.TabIndex = 169
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txt_link2_url)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.txt_link1_url)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.txt_link2_text)
        Me.TabPage4.Controls.Add(Me.txt_link1_text)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1023, 218)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Links"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txt_link2_url
        '
        Me.txt_link2_url.Location = New System.Drawing.Point(452, 155)
        Me.txt_link2_url.Name = "txt_link2_url"
        Me.txt_link2_url.Size = New System.Drawing.Size(326, 20)
        Me.txt_link2_url.TabIndex = 125
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(335, 158)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(68, 14)
        Me.Label36.TabIndex = 126
        Me.Label36.Text = "Link2 URL"
        '
        'txt_link1_url
        '
        Me.txt_link1_url.Location = New System.Drawing.Point(452, 65)
        Me.txt_link1_url.Name = "txt_link1_url"
        Me.txt_link1_url.Size = New System.Drawing.Size(326, 20)
        Me.txt_link1_url.TabIndex = 123
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(335, 68)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(67, 14)
        Me.Label35.TabIndex = 124
        Me.Label35.Text = "Link1 URL"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.combo_select_skin)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1023, 218)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Skin"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'combo_select_skin
        '
        Me.combo_select_skin.FormattingEnabled = True
        Me.combo_select_skin.Items.AddRange(New Object() {"none"})
        Me.combo_select_skin.Location = New System.Drawing.Point(333, 74)
        Me.combo_select_skin.Name = "combo_select_skin"
        Me.combo_select_skin.Size = New System.Drawing.Size(337, 22)
        Me.combo_select_skin.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label32)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.scroll_v_shadow_percent)
        Me.TabPage6.Controls.Add(Me.scroll_h_shadow_percent)
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1023, 218)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Shadows"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(347, 133)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 14)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "V Shadow"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(490, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 14)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "H Shadow"
        '
        'scroll_v_shadow_percent
        '
        Me.scroll_v_shadow_percent.Location = New System.Drawing.Point(314, 13)
        Me.scroll_v_shadow_percent.Maximum = 25
        Me.scroll_v_shadow_percent.Name = "scroll_v_shadow_percent"
        Me.scroll_v_shadow_percent.Size = New System.Drawing.Size(20, 193)
        Me.scroll_v_shadow_percent.TabIndex = 1
        Me.scroll_v_shadow_percent.Value = 3
        '
        'scroll_h_shadow_percent
        '
        Me.scroll_h_shadow_percent.Location = New System.Drawing.Point(350, 13)
        Me.scroll_h_shadow_percent.Maximum = 25
        Me.scroll_h_shadow_percent.Name = "scroll_h_shadow_percent"
        Me.scroll_h_shadow_percent.Size = New System.Drawing.Size(388, 21)
        Me.scroll_h_shadow_percent.TabIndex = 0
        Me.scroll_h_shadow_percent.Value = 3
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 261)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(572, 14)
        Me.Label29.TabIndex = 205
        Me.Label29.Text = "To set positions, click the mouse on the reading, or change the numbers in the LEF" & _
    "T and TOP boxes"
        '
        'frm_spread_designer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.btn_apply_changes)
        Me.Controls.Add(Me.btn_save_spread)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_spread_designer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SPREAD DESIGNER"
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
