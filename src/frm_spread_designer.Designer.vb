<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_spread_designer
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_save_spread As System.Windows.Forms.Button
    Friend WithEvents txt_spread_name As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_link1_text As System.Windows.Forms.TextBox
    Friend WithEvents txt_link2_text As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txt_spread_description As System.Windows.Forms.TextBox
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_mouse_y As System.Windows.Forms.Label
    Friend WithEvents txt_mouse_x As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txt_showT As System.Windows.Forms.Label
    Friend WithEvents txt_showL As System.Windows.Forms.Label
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_card12_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card11_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card10_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card9_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card7_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card8_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card6_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card5_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card4_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card3_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card1_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_card2_position As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_position_meaning_8 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents scroll_descrW As System.Windows.Forms.VScrollBar
    Friend WithEvents scroll_descrH As System.Windows.Forms.VScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents txt_card12T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card12L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card11T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card11L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card10T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card10L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card9T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card9L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card8T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card8L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card7T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card7L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card6T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card6L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card5T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card5L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card4T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card4L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card3T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card3L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card2T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card2L As System.Windows.Forms.TextBox
    Friend WithEvents txt_card1T As System.Windows.Forms.TextBox
    Friend WithEvents txt_card1L As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_descriptionT As System.Windows.Forms.TextBox
    Friend WithEvents txt_descriptionL As System.Windows.Forms.TextBox
    Friend WithEvents txt_nameT As System.Windows.Forms.TextBox
    Friend WithEvents txt_nameL As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btn_apply_changes As System.Windows.Forms.Button
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents combo_spread_num_cards As System.Windows.Forms.ComboBox
    Friend WithEvents combo_select_skin As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents scroll_card_height_percentage As System.Windows.Forms.HScrollBar
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents scroll_v_shadow_percent As System.Windows.Forms.VScrollBar
    Friend WithEvents scroll_h_shadow_percent As System.Windows.Forms.HScrollBar
    Friend WithEvents btn_ally_minus As System.Windows.Forms.Button
    Friend WithEvents btn_allx_minus As System.Windows.Forms.Button
    Friend WithEvents btn_ally_plus As System.Windows.Forms.Button
    Friend WithEvents btn_allx_plus As System.Windows.Forms.Button
    Friend WithEvents txt_y_global_modifier As System.Windows.Forms.TextBox
    Friend WithEvents txt_X_global_modifier As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txt_link2_url As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txt_link1_url As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
End Class
