<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_carddetails
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_carddetails))
        Me.card_zoombox = New System.Windows.Forms.PictureBox()
        Me.txt_card_name_label = New System.Windows.Forms.Label()
        Me.btn_cups1 = New System.Windows.Forms.Button()
        Me.btn_cups2 = New System.Windows.Forms.Button()
        Me.btn_cups3 = New System.Windows.Forms.Button()
        Me.btn_cups4 = New System.Windows.Forms.Button()
        Me.btn_cups5 = New System.Windows.Forms.Button()
        Me.btn_cups6 = New System.Windows.Forms.Button()
        Me.btn_cups7 = New System.Windows.Forms.Button()
        Me.btn_cups8 = New System.Windows.Forms.Button()
        Me.btn_cups9 = New System.Windows.Forms.Button()
        Me.btn_cups10 = New System.Windows.Forms.Button()
        Me.btn_cups11 = New System.Windows.Forms.Button()
        Me.btn_cups12 = New System.Windows.Forms.Button()
        Me.btn_cups13 = New System.Windows.Forms.Button()
        Me.btn_cups14 = New System.Windows.Forms.Button()
        Me.btn_card10 = New System.Windows.Forms.Button()
        Me.btn_card9 = New System.Windows.Forms.Button()
        Me.btn_card8 = New System.Windows.Forms.Button()
        Me.btn_card7 = New System.Windows.Forms.Button()
        Me.btn_card6 = New System.Windows.Forms.Button()
        Me.btn_card5 = New System.Windows.Forms.Button()
        Me.btn_card4 = New System.Windows.Forms.Button()
        Me.btn_card3 = New System.Windows.Forms.Button()
        Me.btn_card2 = New System.Windows.Forms.Button()
        Me.btn_card1 = New System.Windows.Forms.Button()
        Me.btn_card20 = New System.Windows.Forms.Button()
        Me.btn_card19 = New System.Windows.Forms.Button()
        Me.btn_card18 = New System.Windows.Forms.Button()
        Me.btn_card17 = New System.Windows.Forms.Button()
        Me.btn_card16 = New System.Windows.Forms.Button()
        Me.btn_card15 = New System.Windows.Forms.Button()
        Me.btn_card14 = New System.Windows.Forms.Button()
        Me.btn_card13 = New System.Windows.Forms.Button()
        Me.btn_card12 = New System.Windows.Forms.Button()
        Me.btn_card11 = New System.Windows.Forms.Button()
        Me.btn_card21 = New System.Windows.Forms.Button()
        Me.btn_card22 = New System.Windows.Forms.Button()
        Me.btn_wands14 = New System.Windows.Forms.Button()
        Me.btn_wands13 = New System.Windows.Forms.Button()
        Me.btn_wands12 = New System.Windows.Forms.Button()
        Me.btn_wands11 = New System.Windows.Forms.Button()
        Me.btn_wands10 = New System.Windows.Forms.Button()
        Me.btn_wands9 = New System.Windows.Forms.Button()
        Me.btn_wands8 = New System.Windows.Forms.Button()
        Me.btn_wands7 = New System.Windows.Forms.Button()
        Me.btn_wands6 = New System.Windows.Forms.Button()
        Me.btn_wands5 = New System.Windows.Forms.Button()
        Me.btn_wands4 = New System.Windows.Forms.Button()
        Me.btn_wands3 = New System.Windows.Forms.Button()
        Me.btn_wands2 = New System.Windows.Forms.Button()
        Me.btn_wands1 = New System.Windows.Forms.Button()
        Me.btn_pents14 = New System.Windows.Forms.Button()
        Me.btn_pents13 = New System.Windows.Forms.Button()
        Me.btn_pents12 = New System.Windows.Forms.Button()
        Me.btn_pents11 = New System.Windows.Forms.Button()
        Me.btn_pents10 = New System.Windows.Forms.Button()
        Me.btn_pents9 = New System.Windows.Forms.Button()
        Me.btn_pents8 = New System.Windows.Forms.Button()
        Me.btn_pents7 = New System.Windows.Forms.Button()
        Me.btn_pents6 = New System.Windows.Forms.Button()
        Me.btn_pents5 = New System.Windows.Forms.Button()
        Me.btn_pents4 = New System.Windows.Forms.Button()
        Me.btn_pents3 = New System.Windows.Forms.Button()
        Me.btn_pents2 = New System.Windows.Forms.Button()
        Me.btn_pents1 = New System.Windows.Forms.Button()
        Me.btn_swords14 = New System.Windows.Forms.Button()
        Me.btn_swords13 = New System.Windows.Forms.Button()
        Me.btn_swords12 = New System.Windows.Forms.Button()
        Me.btn_swords11 = New System.Windows.Forms.Button()
        Me.btn_swords10 = New System.Windows.Forms.Button()
        Me.btn_swords9 = New System.Windows.Forms.Button()
        Me.btn_swords8 = New System.Windows.Forms.Button()
        Me.btn_swords7 = New System.Windows.Forms.Button()
        Me.btn_swords6 = New System.Windows.Forms.Button()
        Me.btn_swords5 = New System.Windows.Forms.Button()
        Me.btn_swords4 = New System.Windows.Forms.Button()
        Me.btn_swords3 = New System.Windows.Forms.Button()
        Me.btn_swords2 = New System.Windows.Forms.Button()
        Me.btn_swords1 = New System.Windows.Forms.Button()
        Me.PictureBox_element = New System.Windows.Forms.PictureBox()
        Me.PictureBox_planet = New System.Windows.Forms.PictureBox()
        Me.PictureBox_sign = New System.Windows.Forms.PictureBox()
        Me.lbl_element = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_planets = New System.Windows.Forms.Label()
        Me.txt_astro_sign = New System.Windows.Forms.Label()
        Me.txt_numerology = New System.Windows.Forms.Label()
        Me.lbl_astrology_sign = New System.Windows.Forms.Label()
        Me.lbl_numerology = New System.Windows.Forms.Label()
        Me.txt_element = New System.Windows.Forms.Label()
        Me.txt_interpretation = New System.Windows.Forms.TextBox()
        Me.txt_user_note = New System.Windows.Forms.TextBox()
        Me.txt_cardnum = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn_finished = New System.Windows.Forms.Button()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.timer_supervisory = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_astrology_planet = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.card_zoombox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_element, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_planet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_sign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'card_zoombox
        '
        Me.card_zoombox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.card_zoombox.Location = New System.Drawing.Point(393, 47)
        Me.card_zoombox.Name = "card_zoombox"
        Me.card_zoombox.Size = New System.Drawing.Size(247, 404)
        Me.card_zoombox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.card_zoombox.TabIndex = 1
        Me.card_zoombox.TabStop = False
        '
        'txt_card_name_label
        '
        Me.txt_card_name_label.BackColor = System.Drawing.Color.AntiqueWhite
        Me.txt_card_name_label.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_card_name_label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_card_name_label.Location = New System.Drawing.Point(15, 9)
        Me.txt_card_name_label.Name = "txt_card_name_label"
        Me.txt_card_name_label.Size = New System.Drawing.Size(644, 31)
        Me.txt_card_name_label.TabIndex = 9
        Me.txt_card_name_label.Text = "Label1"
        Me.txt_card_name_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_cups1
        '
        Me.btn_cups1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups1.Location = New System.Drawing.Point(587, 618)
        Me.btn_cups1.Name = "btn_cups1"
        Me.btn_cups1.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups1.TabIndex = 11
        Me.btn_cups1.Text = "A"
        Me.btn_cups1.UseVisualStyleBackColor = False
        '
        'btn_cups2
        '
        Me.btn_cups2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups2.Location = New System.Drawing.Point(617, 618)
        Me.btn_cups2.Name = "btn_cups2"
        Me.btn_cups2.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups2.TabIndex = 12
        Me.btn_cups2.Text = "2"
        Me.btn_cups2.UseVisualStyleBackColor = False
        '
        'btn_cups3
        '
        Me.btn_cups3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups3.Location = New System.Drawing.Point(647, 618)
        Me.btn_cups3.Name = "btn_cups3"
        Me.btn_cups3.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups3.TabIndex = 13
        Me.btn_cups3.Text = "3"
        Me.btn_cups3.UseVisualStyleBackColor = False
        '
        'btn_cups4
        '
        Me.btn_cups4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups4.Location = New System.Drawing.Point(677, 618)
        Me.btn_cups4.Name = "btn_cups4"
        Me.btn_cups4.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups4.TabIndex = 14
        Me.btn_cups4.Text = "4"
        Me.btn_cups4.UseVisualStyleBackColor = False
        '
        'btn_cups5
        '
        Me.btn_cups5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups5.Location = New System.Drawing.Point(707, 618)
        Me.btn_cups5.Name = "btn_cups5"
        Me.btn_cups5.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups5.TabIndex = 15
        Me.btn_cups5.Text = "5"
        Me.btn_cups5.UseVisualStyleBackColor = False
        '
        'btn_cups6
        '
        Me.btn_cups6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups6.Location = New System.Drawing.Point(737, 618)
        Me.btn_cups6.Name = "btn_cups6"
        Me.btn_cups6.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups6.TabIndex = 16
        Me.btn_cups6.Text = "6"
        Me.btn_cups6.UseVisualStyleBackColor = False
        '
        'btn_cups7
        '
        Me.btn_cups7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups7.Location = New System.Drawing.Point(767, 618)
        Me.btn_cups7.Name = "btn_cups7"
        Me.btn_cups7.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups7.TabIndex = 17
        Me.btn_cups7.Text = "7"
        Me.btn_cups7.UseVisualStyleBackColor = False
        '
        'btn_cups8
        '
        Me.btn_cups8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups8.Location = New System.Drawing.Point(797, 618)
        Me.btn_cups8.Name = "btn_cups8"
        Me.btn_cups8.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups8.TabIndex = 18
        Me.btn_cups8.Text = "8"
        Me.btn_cups8.UseVisualStyleBackColor = False
        '
        'btn_cups9
        '
        Me.btn_cups9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups9.Location = New System.Drawing.Point(827, 618)
        Me.btn_cups9.Name = "btn_cups9"
        Me.btn_cups9.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups9.TabIndex = 19
        Me.btn_cups9.Text = "9"
        Me.btn_cups9.UseVisualStyleBackColor = False
        '
        'btn_cups10
        '
        Me.btn_cups10.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups10.Location = New System.Drawing.Point(857, 618)
        Me.btn_cups10.Name = "btn_cups10"
        Me.btn_cups10.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups10.TabIndex = 20
        Me.btn_cups10.Text = "10"
        Me.btn_cups10.UseVisualStyleBackColor = False
        '
        'btn_cups11
        '
        Me.btn_cups11.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups11.Location = New System.Drawing.Point(887, 618)
        Me.btn_cups11.Name = "btn_cups11"
        Me.btn_cups11.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups11.TabIndex = 21
        Me.btn_cups11.Text = "p"
        Me.btn_cups11.UseVisualStyleBackColor = False
        '
        'btn_cups12
        '
        Me.btn_cups12.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups12.Location = New System.Drawing.Point(917, 618)
        Me.btn_cups12.Name = "btn_cups12"
        Me.btn_cups12.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups12.TabIndex = 22
        Me.btn_cups12.Text = "k"
        Me.btn_cups12.UseVisualStyleBackColor = False
        '
        'btn_cups13
        '
        Me.btn_cups13.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups13.Location = New System.Drawing.Point(947, 618)
        Me.btn_cups13.Name = "btn_cups13"
        Me.btn_cups13.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups13.TabIndex = 23
        Me.btn_cups13.Text = "Q"
        Me.btn_cups13.UseVisualStyleBackColor = False
        '
        'btn_cups14
        '
        Me.btn_cups14.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.btn_cups14.Location = New System.Drawing.Point(977, 618)
        Me.btn_cups14.Name = "btn_cups14"
        Me.btn_cups14.Size = New System.Drawing.Size(30, 30)
        Me.btn_cups14.TabIndex = 24
        Me.btn_cups14.Text = "K"
        Me.btn_cups14.UseVisualStyleBackColor = False
        '
        'btn_card10
        '
        Me.btn_card10.BackColor = System.Drawing.Color.Thistle
        Me.btn_card10.Location = New System.Drawing.Point(139, 671)
        Me.btn_card10.Name = "btn_card10"
        Me.btn_card10.Size = New System.Drawing.Size(124, 22)
        Me.btn_card10.TabIndex = 76
        Me.btn_card10.Text = "10"
        Me.btn_card10.UseVisualStyleBackColor = False
        '
        'btn_card9
        '
        Me.btn_card9.BackColor = System.Drawing.Color.Plum
        Me.btn_card9.Location = New System.Drawing.Point(139, 649)
        Me.btn_card9.Name = "btn_card9"
        Me.btn_card9.Size = New System.Drawing.Size(124, 22)
        Me.btn_card9.TabIndex = 75
        Me.btn_card9.Text = "9"
        Me.btn_card9.UseVisualStyleBackColor = False
        '
        'btn_card8
        '
        Me.btn_card8.BackColor = System.Drawing.Color.Thistle
        Me.btn_card8.Location = New System.Drawing.Point(139, 627)
        Me.btn_card8.Name = "btn_card8"
        Me.btn_card8.Size = New System.Drawing.Size(124, 22)
        Me.btn_card8.TabIndex = 74
        Me.btn_card8.Text = "8"
        Me.btn_card8.UseVisualStyleBackColor = False
        '
        'btn_card7
        '
        Me.btn_card7.BackColor = System.Drawing.Color.Plum
        Me.btn_card7.Location = New System.Drawing.Point(139, 605)
        Me.btn_card7.Name = "btn_card7"
        Me.btn_card7.Size = New System.Drawing.Size(124, 22)
        Me.btn_card7.TabIndex = 73
        Me.btn_card7.Text = "7"
        Me.btn_card7.UseVisualStyleBackColor = False
        '
        'btn_card6
        '
        Me.btn_card6.BackColor = System.Drawing.Color.Plum
        Me.btn_card6.Location = New System.Drawing.Point(15, 715)
        Me.btn_card6.Name = "btn_card6"
        Me.btn_card6.Size = New System.Drawing.Size(124, 22)
        Me.btn_card6.TabIndex = 72
        Me.btn_card6.Text = "6"
        Me.btn_card6.UseVisualStyleBackColor = False
        '
        'btn_card5
        '
        Me.btn_card5.BackColor = System.Drawing.Color.Thistle
        Me.btn_card5.Location = New System.Drawing.Point(15, 693)
        Me.btn_card5.Name = "btn_card5"
        Me.btn_card5.Size = New System.Drawing.Size(124, 22)
        Me.btn_card5.TabIndex = 71
        Me.btn_card5.Text = "5"
        Me.btn_card5.UseVisualStyleBackColor = False
        '
        'btn_card4
        '
        Me.btn_card4.BackColor = System.Drawing.Color.Plum
        Me.btn_card4.Location = New System.Drawing.Point(15, 671)
        Me.btn_card4.Name = "btn_card4"
        Me.btn_card4.Size = New System.Drawing.Size(124, 22)
        Me.btn_card4.TabIndex = 70
        Me.btn_card4.Text = "4"
        Me.btn_card4.UseVisualStyleBackColor = False
        '
        'btn_card3
        '
        Me.btn_card3.BackColor = System.Drawing.Color.Thistle
        Me.btn_card3.Location = New System.Drawing.Point(15, 649)
        Me.btn_card3.Name = "btn_card3"
        Me.btn_card3.Size = New System.Drawing.Size(124, 22)
        Me.btn_card3.TabIndex = 69
        Me.btn_card3.Text = "3"
        Me.btn_card3.UseVisualStyleBackColor = False
        '
        'btn_card2
        '
        Me.btn_card2.BackColor = System.Drawing.Color.Plum
        Me.btn_card2.Location = New System.Drawing.Point(15, 627)
        Me.btn_card2.Name = "btn_card2"
        Me.btn_card2.Size = New System.Drawing.Size(124, 22)
        Me.btn_card2.TabIndex = 68
        Me.btn_card2.Text = "2"
        Me.btn_card2.UseVisualStyleBackColor = False
        '
        'btn_card1
        '
        Me.btn_card1.BackColor = System.Drawing.Color.Thistle
        Me.btn_card1.Location = New System.Drawing.Point(15, 605)
        Me.btn_card1.Name = "btn_card1"
        Me.btn_card1.Size = New System.Drawing.Size(124, 22)
        Me.btn_card1.TabIndex = 67
        Me.btn_card1.Text = "1"
        Me.btn_card1.UseVisualStyleBackColor = False
        '
        'btn_card20
        '
        Me.btn_card20.BackColor = System.Drawing.Color.Thistle
        Me.btn_card20.Location = New System.Drawing.Point(387, 627)
        Me.btn_card20.Name = "btn_card20"
        Me.btn_card20.Size = New System.Drawing.Size(124, 22)
        Me.btn_card20.TabIndex = 86
        Me.btn_card20.Text = "20"
        Me.btn_card20.UseVisualStyleBackColor = False
        '
        'btn_card19
        '
        Me.btn_card19.BackColor = System.Drawing.Color.Plum
        Me.btn_card19.Location = New System.Drawing.Point(387, 605)
        Me.btn_card19.Name = "btn_card19"
        Me.btn_card19.Size = New System.Drawing.Size(124, 22)
        Me.btn_card19.TabIndex = 85
        Me.btn_card19.Text = "19"
        Me.btn_card19.UseVisualStyleBackColor = False
        '
        'btn_card18
        '
        Me.btn_card18.BackColor = System.Drawing.Color.Plum
        Me.btn_card18.Location = New System.Drawing.Point(263, 715)
        Me.btn_card18.Name = "btn_card18"
        Me.btn_card18.Size = New System.Drawing.Size(124, 22)
        Me.btn_card18.TabIndex = 84
        Me.btn_card18.Text = "18"
        Me.btn_card18.UseVisualStyleBackColor = False
        '
        'btn_card17
        '
        Me.btn_card17.BackColor = System.Drawing.Color.Thistle
        Me.btn_card17.Location = New System.Drawing.Point(263, 693)
        Me.btn_card17.Name = "btn_card17"
        Me.btn_card17.Size = New System.Drawing.Size(124, 22)
        Me.btn_card17.TabIndex = 83
        Me.btn_card17.Text = "17"
        Me.btn_card17.UseVisualStyleBackColor = False
        '
        'btn_card16
        '
        Me.btn_card16.BackColor = System.Drawing.Color.Plum
        Me.btn_card16.Location = New System.Drawing.Point(263, 671)
        Me.btn_card16.Name = "btn_card16"
        Me.btn_card16.Size = New System.Drawing.Size(124, 22)
        Me.btn_card16.TabIndex = 82
        Me.btn_card16.Text = "16"
        Me.btn_card16.UseVisualStyleBackColor = False
        '
        'btn_card15
        '
        Me.btn_card15.BackColor = System.Drawing.Color.Thistle
        Me.btn_card15.Location = New System.Drawing.Point(263, 649)
        Me.btn_card15.Name = "btn_card15"
        Me.btn_card15.Size = New System.Drawing.Size(124, 22)
        Me.btn_card15.TabIndex = 81
        Me.btn_card15.Text = "15"
        Me.btn_card15.UseVisualStyleBackColor = False
        '
        'btn_card14
        '
        Me.btn_card14.BackColor = System.Drawing.Color.Plum
        Me.btn_card14.Location = New System.Drawing.Point(263, 627)
        Me.btn_card14.Name = "btn_card14"
        Me.btn_card14.Size = New System.Drawing.Size(124, 22)
        Me.btn_card14.TabIndex = 80
        Me.btn_card14.Text = "14"
        Me.btn_card14.UseVisualStyleBackColor = False
        '
        'btn_card13
        '
        Me.btn_card13.BackColor = System.Drawing.Color.Thistle
        Me.btn_card13.Location = New System.Drawing.Point(263, 605)
        Me.btn_card13.Name = "btn_card13"
        Me.btn_card13.Size = New System.Drawing.Size(124, 22)
        Me.btn_card13.TabIndex = 79
        Me.btn_card13.Text = "13"
        Me.btn_card13.UseVisualStyleBackColor = False
        '
        'btn_card12
        '
        Me.btn_card12.BackColor = System.Drawing.Color.Thistle
        Me.btn_card12.Location = New System.Drawing.Point(139, 715)
        Me.btn_card12.Name = "btn_card12"
        Me.btn_card12.Size = New System.Drawing.Size(124, 22)
        Me.btn_card12.TabIndex = 78
        Me.btn_card12.Text = "12"
        Me.btn_card12.UseVisualStyleBackColor = False
        '
        'btn_card11
        '
        Me.btn_card11.BackColor = System.Drawing.Color.Plum
        Me.btn_card11.Location = New System.Drawing.Point(139, 693)
        Me.btn_card11.Name = "btn_card11"
        Me.btn_card11.Size = New System.Drawing.Size(124, 22)
        Me.btn_card11.TabIndex = 77
        Me.btn_card11.Text = "11"
        Me.btn_card11.UseVisualStyleBackColor = False
        '
        'btn_card21
        '
        Me.btn_card21.BackColor = System.Drawing.Color.Plum
        Me.btn_card21.Location = New System.Drawing.Point(387, 649)
        Me.btn_card21.Name = "btn_card21"
        Me.btn_card21.Size = New System.Drawing.Size(124, 22)
        Me.btn_card21.TabIndex = 87
        Me.btn_card21.Text = "21"
        Me.btn_card21.UseVisualStyleBackColor = False
        '
        'btn_card22
        '
        Me.btn_card22.BackColor = System.Drawing.Color.Thistle
        Me.btn_card22.Location = New System.Drawing.Point(387, 671)
        Me.btn_card22.Name = "btn_card22"
        Me.btn_card22.Size = New System.Drawing.Size(124, 22)
        Me.btn_card22.TabIndex = 88
        Me.btn_card22.Text = "22"
        Me.btn_card22.UseVisualStyleBackColor = False
        '
        'btn_wands14
        '
        Me.btn_wands14.BackColor = System.Drawing.Color.Pink
        Me.btn_wands14.Location = New System.Drawing.Point(977, 648)
        Me.btn_wands14.Name = "btn_wands14"
        Me.btn_wands14.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands14.TabIndex = 103
        Me.btn_wands14.Text = "K"
        Me.btn_wands14.UseVisualStyleBackColor = False
        '
        'btn_wands13
        '
        Me.btn_wands13.BackColor = System.Drawing.Color.Pink
        Me.btn_wands13.Location = New System.Drawing.Point(947, 648)
        Me.btn_wands13.Name = "btn_wands13"
        Me.btn_wands13.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands13.TabIndex = 102
        Me.btn_wands13.Text = "Q"
        Me.btn_wands13.UseVisualStyleBackColor = False
        '
        'btn_wands12
        '
        Me.btn_wands12.BackColor = System.Drawing.Color.Pink
        Me.btn_wands12.Location = New System.Drawing.Point(917, 648)
        Me.btn_wands12.Name = "btn_wands12"
        Me.btn_wands12.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands12.TabIndex = 101
        Me.btn_wands12.Text = "k"
        Me.btn_wands12.UseVisualStyleBackColor = False
        '
        'btn_wands11
        '
        Me.btn_wands11.BackColor = System.Drawing.Color.Pink
        Me.btn_wands11.Location = New System.Drawing.Point(887, 648)
        Me.btn_wands11.Name = "btn_wands11"
        Me.btn_wands11.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands11.TabIndex = 100
        Me.btn_wands11.Text = "p"
        Me.btn_wands11.UseVisualStyleBackColor = False
        '
        'btn_wands10
        '
        Me.btn_wands10.BackColor = System.Drawing.Color.Pink
        Me.btn_wands10.Location = New System.Drawing.Point(857, 648)
        Me.btn_wands10.Name = "btn_wands10"
        Me.btn_wands10.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands10.TabIndex = 99
        Me.btn_wands10.Text = "10"
        Me.btn_wands10.UseVisualStyleBackColor = False
        '
        'btn_wands9
        '
        Me.btn_wands9.BackColor = System.Drawing.Color.Pink
        Me.btn_wands9.Location = New System.Drawing.Point(827, 648)
        Me.btn_wands9.Name = "btn_wands9"
        Me.btn_wands9.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands9.TabIndex = 98
        Me.btn_wands9.Text = "9"
        Me.btn_wands9.UseVisualStyleBackColor = False
        '
        'btn_wands8
        '
        Me.btn_wands8.BackColor = System.Drawing.Color.Pink
        Me.btn_wands8.Location = New System.Drawing.Point(797, 648)
        Me.btn_wands8.Name = "btn_wands8"
        Me.btn_wands8.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands8.TabIndex = 97
        Me.btn_wands8.Text = "8"
        Me.btn_wands8.UseVisualStyleBackColor = False
        '
        'btn_wands7
        '
        Me.btn_wands7.BackColor = System.Drawing.Color.Pink
        Me.btn_wands7.Location = New System.Drawing.Point(767, 648)
        Me.btn_wands7.Name = "btn_wands7"
        Me.btn_wands7.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands7.TabIndex = 96
        Me.btn_wands7.Text = "7"
        Me.btn_wands7.UseVisualStyleBackColor = False
        '
        'btn_wands6
        '
        Me.btn_wands6.BackColor = System.Drawing.Color.Pink
        Me.btn_wands6.Location = New System.Drawing.Point(737, 648)
        Me.btn_wands6.Name = "btn_wands6"
        Me.btn_wands6.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands6.TabIndex = 95
        Me.btn_wands6.Text = "6"
        Me.btn_wands6.UseVisualStyleBackColor = False
        '
        'btn_wands5
        '
        Me.btn_wands5.BackColor = System.Drawing.Color.Pink
        Me.btn_wands5.Location = New System.Drawing.Point(707, 648)
        Me.btn_wands5.Name = "btn_wands5"
        Me.btn_wands5.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands5.TabIndex = 94
        Me.btn_wands5.Text = "5"
        Me.btn_wands5.UseVisualStyleBackColor = False
        '
        'btn_wands4
        '
        Me.btn_wands4.BackColor = System.Drawing.Color.Pink
        Me.btn_wands4.Location = New System.Drawing.Point(677, 648)
        Me.btn_wands4.Name = "btn_wands4"
        Me.btn_wands4.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands4.TabIndex = 93
        Me.btn_wands4.Text = "4"
        Me.btn_wands4.UseVisualStyleBackColor = False
        '
        'btn_wands3
        '
        Me.btn_wands3.BackColor = System.Drawing.Color.Pink
        Me.btn_wands3.Location = New System.Drawing.Point(647, 648)
        Me.btn_wands3.Name = "btn_wands3"
        Me.btn_wands3.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands3.TabIndex = 92
        Me.btn_wands3.Text = "3"
        Me.btn_wands3.UseVisualStyleBackColor = False
        '
        'btn_wands2
        '
        Me.btn_wands2.BackColor = System.Drawing.Color.Pink
        Me.btn_wands2.Location = New System.Drawing.Point(617, 648)
        Me.btn_wands2.Name = "btn_wands2"
        Me.btn_wands2.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands2.TabIndex = 91
        Me.btn_wands2.Text = "2"
        Me.btn_wands2.UseVisualStyleBackColor = False
        '
        'btn_wands1
        '
        Me.btn_wands1.BackColor = System.Drawing.Color.Pink
        Me.btn_wands1.Location = New System.Drawing.Point(587, 648)
        Me.btn_wands1.Name = "btn_wands1"
        Me.btn_wands1.Size = New System.Drawing.Size(30, 30)
        Me.btn_wands1.TabIndex = 90
        Me.btn_wands1.Text = "A"
        Me.btn_wands1.UseVisualStyleBackColor = False
        '
        'btn_pents14
        '
        Me.btn_pents14.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents14.Location = New System.Drawing.Point(977, 678)
        Me.btn_pents14.Name = "btn_pents14"
        Me.btn_pents14.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents14.TabIndex = 117
        Me.btn_pents14.Text = "K"
        Me.btn_pents14.UseVisualStyleBackColor = False
        '
        'btn_pents13
        '
        Me.btn_pents13.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents13.Location = New System.Drawing.Point(947, 678)
        Me.btn_pents13.Name = "btn_pents13"
        Me.btn_pents13.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents13.TabIndex = 116
        Me.btn_pents13.Text = "Q"
        Me.btn_pents13.UseVisualStyleBackColor = False
        '
        'btn_pents12
        '
        Me.btn_pents12.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents12.Location = New System.Drawing.Point(917, 678)
        Me.btn_pents12.Name = "btn_pents12"
        Me.btn_pents12.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents12.TabIndex = 115
        Me.btn_pents12.Text = "k"
        Me.btn_pents12.UseVisualStyleBackColor = False
        '
        'btn_pents11
        '
        Me.btn_pents11.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents11.Location = New System.Drawing.Point(887, 678)
        Me.btn_pents11.Name = "btn_pents11"
        Me.btn_pents11.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents11.TabIndex = 114
        Me.btn_pents11.Text = "p"
        Me.btn_pents11.UseVisualStyleBackColor = False
        '
        'btn_pents10
        '
        Me.btn_pents10.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents10.Location = New System.Drawing.Point(857, 678)
        Me.btn_pents10.Name = "btn_pents10"
        Me.btn_pents10.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents10.TabIndex = 113
        Me.btn_pents10.Text = "10"
        Me.btn_pents10.UseVisualStyleBackColor = False
        '
        'btn_pents9
        '
        Me.btn_pents9.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents9.Location = New System.Drawing.Point(827, 678)
        Me.btn_pents9.Name = "btn_pents9"
        Me.btn_pents9.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents9.TabIndex = 112
        Me.btn_pents9.Text = "9"
        Me.btn_pents9.UseVisualStyleBackColor = False
        '
        'btn_pents8
        '
        Me.btn_pents8.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents8.Location = New System.Drawing.Point(797, 678)
        Me.btn_pents8.Name = "btn_pents8"
        Me.btn_pents8.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents8.TabIndex = 111
        Me.btn_pents8.Text = "8"
        Me.btn_pents8.UseVisualStyleBackColor = False
        '
        'btn_pents7
        '
        Me.btn_pents7.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents7.Location = New System.Drawing.Point(767, 678)
        Me.btn_pents7.Name = "btn_pents7"
        Me.btn_pents7.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents7.TabIndex = 110
        Me.btn_pents7.Text = "7"
        Me.btn_pents7.UseVisualStyleBackColor = False
        '
        'btn_pents6
        '
        Me.btn_pents6.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents6.Location = New System.Drawing.Point(737, 678)
        Me.btn_pents6.Name = "btn_pents6"
        Me.btn_pents6.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents6.TabIndex = 109
        Me.btn_pents6.Text = "6"
        Me.btn_pents6.UseVisualStyleBackColor = False
        '
        'btn_pents5
        '
        Me.btn_pents5.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents5.Location = New System.Drawing.Point(707, 678)
        Me.btn_pents5.Name = "btn_pents5"
        Me.btn_pents5.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents5.TabIndex = 108
        Me.btn_pents5.Text = "5"
        Me.btn_pents5.UseVisualStyleBackColor = False
        '
        'btn_pents4
        '
        Me.btn_pents4.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents4.Location = New System.Drawing.Point(677, 678)
        Me.btn_pents4.Name = "btn_pents4"
        Me.btn_pents4.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents4.TabIndex = 107
        Me.btn_pents4.Text = "4"
        Me.btn_pents4.UseVisualStyleBackColor = False
        '
        'btn_pents3
        '
        Me.btn_pents3.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents3.Location = New System.Drawing.Point(647, 678)
        Me.btn_pents3.Name = "btn_pents3"
        Me.btn_pents3.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents3.TabIndex = 106
        Me.btn_pents3.Text = "3"
        Me.btn_pents3.UseVisualStyleBackColor = False
        '
        'btn_pents2
        '
        Me.btn_pents2.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents2.Location = New System.Drawing.Point(617, 678)
        Me.btn_pents2.Name = "btn_pents2"
        Me.btn_pents2.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents2.TabIndex = 105
        Me.btn_pents2.Text = "2"
        Me.btn_pents2.UseVisualStyleBackColor = False
        '
        'btn_pents1
        '
        Me.btn_pents1.BackColor = System.Drawing.Color.Aquamarine
        Me.btn_pents1.Location = New System.Drawing.Point(587, 678)
        Me.btn_pents1.Name = "btn_pents1"
        Me.btn_pents1.Size = New System.Drawing.Size(30, 30)
        Me.btn_pents1.TabIndex = 104
        Me.btn_pents1.Text = "A"
        Me.btn_pents1.UseVisualStyleBackColor = False
        '
        'btn_swords14
        '
        Me.btn_swords14.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords14.Location = New System.Drawing.Point(977, 708)
        Me.btn_swords14.Name = "btn_swords14"
        Me.btn_swords14.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords14.TabIndex = 131
        Me.btn_swords14.Text = "K"
        Me.btn_swords14.UseVisualStyleBackColor = False
        '
        'btn_swords13
        '
        Me.btn_swords13.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords13.Location = New System.Drawing.Point(947, 708)
        Me.btn_swords13.Name = "btn_swords13"
        Me.btn_swords13.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords13.TabIndex = 130
        Me.btn_swords13.Text = "Q"
        Me.btn_swords13.UseVisualStyleBackColor = False
        '
        'btn_swords12
        '
        Me.btn_swords12.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords12.Location = New System.Drawing.Point(917, 708)
        Me.btn_swords12.Name = "btn_swords12"
        Me.btn_swords12.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords12.TabIndex = 129
        Me.btn_swords12.Text = "k"
        Me.btn_swords12.UseVisualStyleBackColor = False
        '
        'btn_swords11
        '
        Me.btn_swords11.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords11.Location = New System.Drawing.Point(887, 708)
        Me.btn_swords11.Name = "btn_swords11"
        Me.btn_swords11.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords11.TabIndex = 128
        Me.btn_swords11.Text = "p"
        Me.btn_swords11.UseVisualStyleBackColor = False
        '
        'btn_swords10
        '
        Me.btn_swords10.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords10.Location = New System.Drawing.Point(857, 708)
        Me.btn_swords10.Name = "btn_swords10"
        Me.btn_swords10.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords10.TabIndex = 127
        Me.btn_swords10.Text = "10"
        Me.btn_swords10.UseVisualStyleBackColor = False
        '
        'btn_swords9
        '
        Me.btn_swords9.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords9.Location = New System.Drawing.Point(827, 708)
        Me.btn_swords9.Name = "btn_swords9"
        Me.btn_swords9.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords9.TabIndex = 126
        Me.btn_swords9.Text = "9"
        Me.btn_swords9.UseVisualStyleBackColor = False
        '
        'btn_swords8
        '
        Me.btn_swords8.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords8.Location = New System.Drawing.Point(797, 708)
        Me.btn_swords8.Name = "btn_swords8"
        Me.btn_swords8.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords8.TabIndex = 125
        Me.btn_swords8.Text = "8"
        Me.btn_swords8.UseVisualStyleBackColor = False
        '
        'btn_swords7
        '
        Me.btn_swords7.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords7.Location = New System.Drawing.Point(767, 708)
        Me.btn_swords7.Name = "btn_swords7"
        Me.btn_swords7.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords7.TabIndex = 124
        Me.btn_swords7.Text = "7"
        Me.btn_swords7.UseVisualStyleBackColor = False
        '
        'btn_swords6
        '
        Me.btn_swords6.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords6.Location = New System.Drawing.Point(737, 708)
        Me.btn_swords6.Name = "btn_swords6"
        Me.btn_swords6.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords6.TabIndex = 123
        Me.btn_swords6.Text = "6"
        Me.btn_swords6.UseVisualStyleBackColor = False
        '
        'btn_swords5
        '
        Me.btn_swords5.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords5.Location = New System.Drawing.Point(707, 708)
        Me.btn_swords5.Name = "btn_swords5"
        Me.btn_swords5.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords5.TabIndex = 122
        Me.btn_swords5.Text = "5"
        Me.btn_swords5.UseVisualStyleBackColor = False
        '
        'btn_swords4
        '
        Me.btn_swords4.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords4.Location = New System.Drawing.Point(677, 708)
        Me.btn_swords4.Name = "btn_swords4"
        Me.btn_swords4.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords4.TabIndex = 121
        Me.btn_swords4.Text = "4"
        Me.btn_swords4.UseVisualStyleBackColor = False
        '
        'btn_swords3
        '
        Me.btn_swords3.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords3.Location = New System.Drawing.Point(647, 708)
        Me.btn_swords3.Name = "btn_swords3"
        Me.btn_swords3.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords3.TabIndex = 120
        Me.btn_swords3.Text = "3"
        Me.btn_swords3.UseVisualStyleBackColor = False
        '
        'btn_swords2
        '
        Me.btn_swords2.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords2.Location = New System.Drawing.Point(617, 708)
        Me.btn_swords2.Name = "btn_swords2"
        Me.btn_swords2.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords2.TabIndex = 119
        Me.btn_swords2.Text = "2"
        Me.btn_swords2.UseVisualStyleBackColor = False
        '
        'btn_swords1
        '
        Me.btn_swords1.BackColor = System.Drawing.Color.PowderBlue
        Me.btn_swords1.Location = New System.Drawing.Point(587, 708)
        Me.btn_swords1.Name = "btn_swords1"
        Me.btn_swords1.Size = New System.Drawing.Size(30, 30)
        Me.btn_swords1.TabIndex = 118
        Me.btn_swords1.Text = "A"
        Me.btn_swords1.UseVisualStyleBackColor = False
        '
        'PictureBox_element
        '
        Me.PictureBox_element.Location = New System.Drawing.Point(15, 76)
        Me.PictureBox_element.Name = "PictureBox_element"
        Me.PictureBox_element.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_element.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_element.TabIndex = 137
        Me.PictureBox_element.TabStop = False
        '
        'PictureBox_planet
        '
        Me.PictureBox_planet.Location = New System.Drawing.Point(15, 352)
        Me.PictureBox_planet.Name = "PictureBox_planet"
        Me.PictureBox_planet.Size = New System.Drawing.Size(100, 74)
        Me.PictureBox_planet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_planet.TabIndex = 139
        Me.PictureBox_planet.TabStop = False
        '
        'PictureBox_sign
        '
        Me.PictureBox_sign.Location = New System.Drawing.Point(15, 213)
        Me.PictureBox_sign.Name = "PictureBox_sign"
        Me.PictureBox_sign.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox_sign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_sign.TabIndex = 145
        Me.PictureBox_sign.TabStop = False
        '
        'lbl_element
        '
        Me.lbl_element.BackColor = System.Drawing.Color.Wheat
        Me.lbl_element.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_element.Location = New System.Drawing.Point(15, 56)
        Me.lbl_element.Name = "lbl_element"
        Me.lbl_element.Size = New System.Drawing.Size(353, 20)
        Me.lbl_element.TabIndex = 146
        Me.lbl_element.Text = " Element"
        Me.lbl_element.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label1.Location = New System.Drawing.Point(535, 620)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 30)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Cups"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Pink
        Me.Label2.Location = New System.Drawing.Point(535, 648)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 30)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = "Wands"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Aquamarine
        Me.Label3.Location = New System.Drawing.Point(535, 678)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 30)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "Pents"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.PowderBlue
        Me.Label4.Location = New System.Drawing.Point(535, 708)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 30)
        Me.Label4.TabIndex = 150
        Me.Label4.Text = "Swords"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_planets
        '
        Me.txt_planets.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_planets.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_planets.Location = New System.Drawing.Point(117, 352)
        Me.txt_planets.Name = "txt_planets"
        Me.txt_planets.Size = New System.Drawing.Size(251, 74)
        Me.txt_planets.TabIndex = 157
        Me.txt_planets.Text = "txt_planets"
        '
        'txt_astro_sign
        '
        Me.txt_astro_sign.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_astro_sign.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_astro_sign.Location = New System.Drawing.Point(117, 213)
        Me.txt_astro_sign.Name = "txt_astro_sign"
        Me.txt_astro_sign.Size = New System.Drawing.Size(251, 100)
        Me.txt_astro_sign.TabIndex = 158
        Me.txt_astro_sign.Text = "txt_astro_sign"
        '
        'txt_numerology
        '
        Me.txt_numerology.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_numerology.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_numerology.Location = New System.Drawing.Point(15, 464)
        Me.txt_numerology.Name = "txt_numerology"
        Me.txt_numerology.Size = New System.Drawing.Size(353, 107)
        Me.txt_numerology.TabIndex = 159
        Me.txt_numerology.Text = "txt_numerology"
        '
        'lbl_astrology_sign
        '
        Me.lbl_astrology_sign.BackColor = System.Drawing.Color.Wheat
        Me.lbl_astrology_sign.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_astrology_sign.Location = New System.Drawing.Point(15, 193)
        Me.lbl_astrology_sign.Name = "lbl_astrology_sign"
        Me.lbl_astrology_sign.Size = New System.Drawing.Size(353, 20)
        Me.lbl_astrology_sign.TabIndex = 160
        Me.lbl_astrology_sign.Text = " Astrology Sign"
        Me.lbl_astrology_sign.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_numerology
        '
        Me.lbl_numerology.BackColor = System.Drawing.Color.Wheat
        Me.lbl_numerology.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_numerology.Location = New System.Drawing.Point(15, 444)
        Me.lbl_numerology.Name = "lbl_numerology"
        Me.lbl_numerology.Size = New System.Drawing.Size(353, 20)
        Me.lbl_numerology.TabIndex = 162
        Me.lbl_numerology.Text = " Numerology / Aspects"
        Me.lbl_numerology.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_element
        '
        Me.txt_element.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_element.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_element.Location = New System.Drawing.Point(117, 76)
        Me.txt_element.Name = "txt_element"
        Me.txt_element.Size = New System.Drawing.Size(251, 100)
        Me.txt_element.TabIndex = 164
        Me.txt_element.Text = "txt_element"
        '
        'txt_interpretation
        '
        Me.txt_interpretation.BackColor = System.Drawing.Color.Cornsilk
        Me.txt_interpretation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_interpretation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_interpretation.Location = New System.Drawing.Point(665, 29)
        Me.txt_interpretation.Multiline = True
        Me.txt_interpretation.Name = "txt_interpretation"
        Me.txt_interpretation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_interpretation.Size = New System.Drawing.Size(339, 429)
        Me.txt_interpretation.TabIndex = 165
        Me.txt_interpretation.Text = "txt_interpretation"
        '
        'txt_user_note
        '
        Me.txt_user_note.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_user_note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_user_note.Location = New System.Drawing.Point(389, 484)
        Me.txt_user_note.Multiline = True
        Me.txt_user_note.Name = "txt_user_note"
        Me.txt_user_note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_user_note.Size = New System.Drawing.Size(615, 107)
        Me.txt_user_note.TabIndex = 166
        Me.txt_user_note.Text = "txt_user_note"
        '
        'txt_cardnum
        '
        Me.txt_cardnum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_cardnum.ForeColor = System.Drawing.Color.Black
        Me.txt_cardnum.Location = New System.Drawing.Point(178, 313)
        Me.txt_cardnum.Name = "txt_cardnum"
        Me.txt_cardnum.Size = New System.Drawing.Size(85, 14)
        Me.txt_cardnum.TabIndex = 168
        Me.txt_cardnum.Text = "txt_cardnum"
        Me.txt_cardnum.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Wheat
        Me.Label5.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(388, 464)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(616, 20)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = " Enter your notes on this card  ..."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Wheat
        Me.Label8.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(665, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(339, 20)
        Me.Label8.TabIndex = 170
        Me.Label8.Text = " Interpretation.."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_finished
        '
        Me.btn_finished.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btn_finished.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_finished.ForeColor = System.Drawing.Color.White
        Me.btn_finished.Location = New System.Drawing.Point(393, 699)
        Me.btn_finished.Name = "btn_finished"
        Me.btn_finished.Size = New System.Drawing.Size(118, 38)
        Me.btn_finished.TabIndex = 171
        Me.btn_finished.Text = "FINISHED"
        Me.btn_finished.UseVisualStyleBackColor = False
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(991, 4)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(20, 20)
        Me.btn_close.TabIndex = 172
        Me.btn_close.Text = "X"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'timer_supervisory
        '
        Me.timer_supervisory.Enabled = True
        Me.timer_supervisory.Interval = 250
        '
        'lbl_astrology_planet
        '
        Me.lbl_astrology_planet.BackColor = System.Drawing.Color.Wheat
        Me.lbl_astrology_planet.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_astrology_planet.Location = New System.Drawing.Point(15, 332)
        Me.lbl_astrology_planet.Name = "lbl_astrology_planet"
        Me.lbl_astrology_planet.Size = New System.Drawing.Size(353, 20)
        Me.lbl_astrology_planet.TabIndex = 173
        Me.lbl_astrology_planet.Text = " Astrology Planet"
        Me.lbl_astrology_planet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(387, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(260, 417)
        Me.Label6.TabIndex = 174
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Wheat
        Me.Label7.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 584)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(353, 20)
        Me.Label7.TabIndex = 175
        Me.Label7.Text = " Major Arcana"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Wheat
        Me.Label9.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(587, 597)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(420, 20)
        Me.Label9.TabIndex = 176
        Me.Label9.Text = " Minor Arcana"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_carddetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1018, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_astrology_planet)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_finished)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_user_note)
        Me.Controls.Add(Me.txt_interpretation)
        Me.Controls.Add(Me.txt_element)
        Me.Controls.Add(Me.lbl_numerology)
        Me.Controls.Add(Me.lbl_astrology_sign)
        Me.Controls.Add(Me.txt_numerology)
        Me.Controls.Add(Me.txt_astro_sign)
        Me.Controls.Add(Me.txt_planets)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_element)
        Me.Controls.Add(Me.PictureBox_sign)
        Me.Controls.Add(Me.PictureBox_planet)
        Me.Controls.Add(Me.PictureBox_element)
        Me.Controls.Add(Me.btn_swords14)
        Me.Controls.Add(Me.btn_swords13)
        Me.Controls.Add(Me.btn_swords12)
        Me.Controls.Add(Me.btn_swords11)
        Me.Controls.Add(Me.btn_swords10)
        Me.Controls.Add(Me.btn_swords9)
        Me.Controls.Add(Me.btn_swords8)
        Me.Controls.Add(Me.btn_swords7)
        Me.Controls.Add(Me.btn_swords6)
        Me.Controls.Add(Me.btn_swords5)
        Me.Controls.Add(Me.btn_swords4)
        Me.Controls.Add(Me.btn_swords3)
        Me.Controls.Add(Me.btn_swords2)
        Me.Controls.Add(Me.btn_swords1)
        Me.Controls.Add(Me.btn_pents14)
        Me.Controls.Add(Me.btn_pents13)
        Me.Controls.Add(Me.btn_pents12)
        Me.Controls.Add(Me.btn_pents11)
        Me.Controls.Add(Me.btn_pents10)
        Me.Controls.Add(Me.btn_pents9)
        Me.Controls.Add(Me.btn_pents8)
        Me.Controls.Add(Me.btn_pents7)
        Me.Controls.Add(Me.btn_pents6)
        Me.Controls.Add(Me.btn_pents5)
        Me.Controls.Add(Me.btn_pents4)
        Me.Controls.Add(Me.btn_pents3)
        Me.Controls.Add(Me.btn_pents2)
        Me.Controls.Add(Me.btn_pents1)
        Me.Controls.Add(Me.btn_wands14)
        Me.Controls.Add(Me.btn_wands13)
        Me.Controls.Add(Me.btn_wands12)
        Me.Controls.Add(Me.btn_wands11)
        Me.Controls.Add(Me.btn_wands10)
        Me.Controls.Add(Me.btn_wands9)
        Me.Controls.Add(Me.btn_wands8)
        Me.Controls.Add(Me.btn_wands7)
        Me.Controls.Add(Me.btn_wands6)
        Me.Controls.Add(Me.btn_wands5)
        Me.Controls.Add(Me.btn_wands4)
        Me.Controls.Add(Me.btn_wands3)
        Me.Controls.Add(Me.btn_wands2)
        Me.Controls.Add(Me.btn_wands1)
        Me.Controls.Add(Me.btn_card22)
        Me.Controls.Add(Me.btn_card21)
        Me.Controls.Add(Me.btn_card20)
        Me.Controls.Add(Me.btn_card19)
        Me.Controls.Add(Me.btn_card18)
        Me.Controls.Add(Me.btn_card17)
        Me.Controls.Add(Me.btn_card16)
        Me.Controls.Add(Me.btn_card15)
        Me.Controls.Add(Me.btn_card14)
        Me.Controls.Add(Me.btn_card13)
        Me.Controls.Add(Me.btn_card12)
        Me.Controls.Add(Me.btn_card11)
        Me.Controls.Add(Me.btn_card10)
        Me.Controls.Add(Me.btn_card9)
        Me.Controls.Add(Me.btn_card8)
        Me.Controls.Add(Me.btn_card7)
        Me.Controls.Add(Me.btn_card6)
        Me.Controls.Add(Me.btn_card5)
        Me.Controls.Add(Me.btn_card4)
        Me.Controls.Add(Me.btn_card3)
        Me.Controls.Add(Me.btn_card2)
        Me.Controls.Add(Me.btn_card1)
        Me.Controls.Add(Me.btn_cups14)
        Me.Controls.Add(Me.btn_cups13)
        Me.Controls.Add(Me.btn_cups12)
        Me.Controls.Add(Me.btn_cups11)
        Me.Controls.Add(Me.btn_cups10)
        Me.Controls.Add(Me.btn_cups9)
        Me.Controls.Add(Me.btn_cups8)
        Me.Controls.Add(Me.btn_cups7)
        Me.Controls.Add(Me.btn_cups6)
        Me.Controls.Add(Me.btn_cups5)
        Me.Controls.Add(Me.btn_cups4)
        Me.Controls.Add(Me.btn_cups3)
        Me.Controls.Add(Me.btn_cups2)
        Me.Controls.Add(Me.btn_cups1)
        Me.Controls.Add(Me.txt_card_name_label)
        Me.Controls.Add(Me.card_zoombox)
        Me.Controls.Add(Me.txt_cardnum)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frm_carddetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TAROT-SG 2014  - Card Details"
        CType(Me.card_zoombox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_element, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_planet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_sign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents card_zoombox As System.Windows.Forms.PictureBox
    Friend WithEvents txt_card_name_label As System.Windows.Forms.Label
    Friend WithEvents btn_cups1 As System.Windows.Forms.Button
    Friend WithEvents btn_cups2 As System.Windows.Forms.Button
    Friend WithEvents btn_cups3 As System.Windows.Forms.Button
    Friend WithEvents btn_cups4 As System.Windows.Forms.Button
    Friend WithEvents btn_cups5 As System.Windows.Forms.Button
    Friend WithEvents btn_cups6 As System.Windows.Forms.Button
    Friend WithEvents btn_cups7 As System.Windows.Forms.Button
    Friend WithEvents btn_cups8 As System.Windows.Forms.Button
    Friend WithEvents btn_cups9 As System.Windows.Forms.Button
    Friend WithEvents btn_cups10 As System.Windows.Forms.Button
    Friend WithEvents btn_cups11 As System.Windows.Forms.Button
    Friend WithEvents btn_cups12 As System.Windows.Forms.Button
    Friend WithEvents btn_cups13 As System.Windows.Forms.Button
    Friend WithEvents btn_cups14 As System.Windows.Forms.Button
    Friend WithEvents btn_card10 As System.Windows.Forms.Button
    Friend WithEvents btn_card9 As System.Windows.Forms.Button
    Friend WithEvents btn_card8 As System.Windows.Forms.Button
    Friend WithEvents btn_card7 As System.Windows.Forms.Button
    Friend WithEvents btn_card6 As System.Windows.Forms.Button
    Friend WithEvents btn_card5 As System.Windows.Forms.Button
    Friend WithEvents btn_card4 As System.Windows.Forms.Button
    Friend WithEvents btn_card3 As System.Windows.Forms.Button
    Friend WithEvents btn_card2 As System.Windows.Forms.Button
    Friend WithEvents btn_card1 As System.Windows.Forms.Button
    Friend WithEvents btn_card20 As System.Windows.Forms.Button
    Friend WithEvents btn_card19 As System.Windows.Forms.Button
    Friend WithEvents btn_card18 As System.Windows.Forms.Button
    Friend WithEvents btn_card17 As System.Windows.Forms.Button
    Friend WithEvents btn_card16 As System.Windows.Forms.Button
    Friend WithEvents btn_card15 As System.Windows.Forms.Button
    Friend WithEvents btn_card14 As System.Windows.Forms.Button
    Friend WithEvents btn_card13 As System.Windows.Forms.Button
    Friend WithEvents btn_card12 As System.Windows.Forms.Button
    Friend WithEvents btn_card11 As System.Windows.Forms.Button
    Friend WithEvents btn_card21 As System.Windows.Forms.Button
    Friend WithEvents btn_card22 As System.Windows.Forms.Button
    Friend WithEvents btn_wands14 As System.Windows.Forms.Button
    Friend WithEvents btn_wands13 As System.Windows.Forms.Button
    Friend WithEvents btn_wands12 As System.Windows.Forms.Button
    Friend WithEvents btn_wands11 As System.Windows.Forms.Button
    Friend WithEvents btn_wands10 As System.Windows.Forms.Button
    Friend WithEvents btn_wands9 As System.Windows.Forms.Button
    Friend WithEvents btn_wands8 As System.Windows.Forms.Button
    Friend WithEvents btn_wands7 As System.Windows.Forms.Button
    Friend WithEvents btn_wands6 As System.Windows.Forms.Button
    Friend WithEvents btn_wands5 As System.Windows.Forms.Button
    Friend WithEvents btn_wands4 As System.Windows.Forms.Button
    Friend WithEvents btn_wands3 As System.Windows.Forms.Button
    Friend WithEvents btn_wands2 As System.Windows.Forms.Button
    Friend WithEvents btn_wands1 As System.Windows.Forms.Button
    Friend WithEvents btn_pents14 As System.Windows.Forms.Button
    Friend WithEvents btn_pents13 As System.Windows.Forms.Button
    Friend WithEvents btn_pents12 As System.Windows.Forms.Button
    Friend WithEvents btn_pents11 As System.Windows.Forms.Button
    Friend WithEvents btn_pents10 As System.Windows.Forms.Button
    Friend WithEvents btn_pents9 As System.Windows.Forms.Button
    Friend WithEvents btn_pents8 As System.Windows.Forms.Button
    Friend WithEvents btn_pents7 As System.Windows.Forms.Button
    Friend WithEvents btn_pents6 As System.Windows.Forms.Button
    Friend WithEvents btn_pents5 As System.Windows.Forms.Button
    Friend WithEvents btn_pents4 As System.Windows.Forms.Button
    Friend WithEvents btn_pents3 As System.Windows.Forms.Button
    Friend WithEvents btn_pents2 As System.Windows.Forms.Button
    Friend WithEvents btn_pents1 As System.Windows.Forms.Button
    Friend WithEvents btn_swords14 As System.Windows.Forms.Button
    Friend WithEvents btn_swords13 As System.Windows.Forms.Button
    Friend WithEvents btn_swords12 As System.Windows.Forms.Button
    Friend WithEvents btn_swords11 As System.Windows.Forms.Button
    Friend WithEvents btn_swords10 As System.Windows.Forms.Button
    Friend WithEvents btn_swords9 As System.Windows.Forms.Button
    Friend WithEvents btn_swords8 As System.Windows.Forms.Button
    Friend WithEvents btn_swords7 As System.Windows.Forms.Button
    Friend WithEvents btn_swords6 As System.Windows.Forms.Button
    Friend WithEvents btn_swords5 As System.Windows.Forms.Button
    Friend WithEvents btn_swords4 As System.Windows.Forms.Button
    Friend WithEvents btn_swords3 As System.Windows.Forms.Button
    Friend WithEvents btn_swords2 As System.Windows.Forms.Button
    Friend WithEvents btn_swords1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox_element As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_planet As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_sign As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_element As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_planets As System.Windows.Forms.Label
    Friend WithEvents txt_astro_sign As System.Windows.Forms.Label
    Friend WithEvents txt_numerology As System.Windows.Forms.Label
    Friend WithEvents lbl_astrology_sign As System.Windows.Forms.Label
    Friend WithEvents lbl_numerology As System.Windows.Forms.Label
    Friend WithEvents txt_element As System.Windows.Forms.Label
    Friend WithEvents txt_interpretation As System.Windows.Forms.TextBox
    Friend WithEvents txt_user_note As System.Windows.Forms.TextBox
    Friend WithEvents txt_cardnum As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_finished As System.Windows.Forms.Button
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents timer_supervisory As System.Windows.Forms.Timer
    Friend WithEvents lbl_astrology_planet As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
