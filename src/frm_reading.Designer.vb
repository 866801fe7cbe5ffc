<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_reading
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_reading))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.txt_Pos1 = New System.Windows.Forms.TextBox()
        Me.txt_pos2 = New System.Windows.Forms.TextBox()
        Me.txt_pos4 = New System.Windows.Forms.TextBox()
        Me.txt_pos3 = New System.Windows.Forms.TextBox()
        Me.txt_pos8 = New System.Windows.Forms.TextBox()
        Me.txt_pos7 = New System.Windows.Forms.TextBox()
        Me.txt_pos6 = New System.Windows.Forms.TextBox()
        Me.txt_pos5 = New System.Windows.Forms.TextBox()
        Me.txt_pos11 = New System.Windows.Forms.TextBox()
        Me.txt_pos10 = New System.Windows.Forms.TextBox()
        Me.txt_pos9 = New System.Windows.Forms.TextBox()
        Me.txt_pos_meaning1 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning2 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning4 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning3 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning6 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning5 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning12 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning11 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning10 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning9 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning8 = New System.Windows.Forms.Label()
        Me.txt_pos_meaning7 = New System.Windows.Forms.Label()
        Me.txt_spread_description = New System.Windows.Forms.Label()
        Me.txt_spread_name = New System.Windows.Forms.Label()
        Me.txt_pos12 = New System.Windows.Forms.TextBox()
        Me.RectangleShape1 = New System.Windows.Forms.Label()
        Me.Rectangleshape2 = New System.Windows.Forms.Label()
        Me.RectangleShape3 = New System.Windows.Forms.Label()
        Me.RectangleShape4 = New System.Windows.Forms.Label()
        Me.rectangleshape5 = New System.Windows.Forms.Label()
        Me.rectangleshape6 = New System.Windows.Forms.Label()
        Me.RectangleShape7 = New System.Windows.Forms.Label()
        Me.rectangleshape8 = New System.Windows.Forms.Label()
        Me.rectangleshape9 = New System.Windows.Forms.Label()
        Me.rectangleshape10 = New System.Windows.Forms.Label()
        Me.rectangleshape11 = New System.Windows.Forms.Label()
        Me.RectangleShape12 = New System.Windows.Forms.Label()
        Me.obj_panel = New System.Windows.Forms.Panel()
        Me.lbl_link_1 = New System.Windows.Forms.Label()
        Me.lbl_link_2 = New System.Windows.Forms.Label()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.btn_save_reading = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.obj_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 7
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 8
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 9
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 12
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(514, 44)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 11
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(366, 44)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(100, 151)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 10
        Me.PictureBox12.TabStop = False
        '
        'txt_Pos1
        '
        Me.txt_Pos1.BackColor = System.Drawing.Color.LightGray
        Me.txt_Pos1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Pos1.ForeColor = System.Drawing.Color.Maroon
        Me.txt_Pos1.Location = New System.Drawing.Point(686, 44)
        Me.txt_Pos1.Name = "txt_Pos1"
        Me.txt_Pos1.ReadOnly = True
        Me.txt_Pos1.Size = New System.Drawing.Size(100, 13)
        Me.txt_Pos1.TabIndex = 41
        Me.txt_Pos1.TabStop = False
        Me.txt_Pos1.Text = "Position 1"
        Me.txt_Pos1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos2
        '
        Me.txt_pos2.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos2.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos2.Location = New System.Drawing.Point(686, 63)
        Me.txt_pos2.Name = "txt_pos2"
        Me.txt_pos2.ReadOnly = True
        Me.txt_pos2.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos2.TabIndex = 42
        Me.txt_pos2.TabStop = False
        Me.txt_pos2.Text = "Position 1"
        Me.txt_pos2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos4
        '
        Me.txt_pos4.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos4.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos4.Location = New System.Drawing.Point(686, 101)
        Me.txt_pos4.Name = "txt_pos4"
        Me.txt_pos4.ReadOnly = True
        Me.txt_pos4.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos4.TabIndex = 44
        Me.txt_pos4.TabStop = False
        Me.txt_pos4.Text = "Position 1"
        Me.txt_pos4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos3
        '
        Me.txt_pos3.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos3.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos3.Location = New System.Drawing.Point(686, 82)
        Me.txt_pos3.Name = "txt_pos3"
        Me.txt_pos3.ReadOnly = True
        Me.txt_pos3.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos3.TabIndex = 43
        Me.txt_pos3.TabStop = False
        Me.txt_pos3.Text = "Position 1"
        Me.txt_pos3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos8
        '
        Me.txt_pos8.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos8.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos8.Location = New System.Drawing.Point(686, 177)
        Me.txt_pos8.Name = "txt_pos8"
        Me.txt_pos8.ReadOnly = True
        Me.txt_pos8.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos8.TabIndex = 48
        Me.txt_pos8.TabStop = False
        Me.txt_pos8.Text = "Position 1"
        Me.txt_pos8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos7
        '
        Me.txt_pos7.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos7.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos7.Location = New System.Drawing.Point(686, 158)
        Me.txt_pos7.Name = "txt_pos7"
        Me.txt_pos7.ReadOnly = True
        Me.txt_pos7.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos7.TabIndex = 47
        Me.txt_pos7.TabStop = False
        Me.txt_pos7.Text = "Position 1"
        Me.txt_pos7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos6
        '
        Me.txt_pos6.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos6.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos6.Location = New System.Drawing.Point(686, 139)
        Me.txt_pos6.Name = "txt_pos6"
        Me.txt_pos6.ReadOnly = True
        Me.txt_pos6.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos6.TabIndex = 46
        Me.txt_pos6.TabStop = False
        Me.txt_pos6.Text = "Position 1"
        Me.txt_pos6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos5
        '
        Me.txt_pos5.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos5.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos5.Location = New System.Drawing.Point(686, 120)
        Me.txt_pos5.Name = "txt_pos5"
        Me.txt_pos5.ReadOnly = True
        Me.txt_pos5.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos5.TabIndex = 45
        Me.txt_pos5.TabStop = False
        Me.txt_pos5.Text = "Position 1"
        Me.txt_pos5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos11
        '
        Me.txt_pos11.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos11.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos11.Location = New System.Drawing.Point(686, 234)
        Me.txt_pos11.Name = "txt_pos11"
        Me.txt_pos11.ReadOnly = True
        Me.txt_pos11.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos11.TabIndex = 51
        Me.txt_pos11.TabStop = False
        Me.txt_pos11.Text = "Position 1"
        Me.txt_pos11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos10
        '
        Me.txt_pos10.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos10.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos10.Location = New System.Drawing.Point(686, 215)
        Me.txt_pos10.Name = "txt_pos10"
        Me.txt_pos10.ReadOnly = True
        Me.txt_pos10.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos10.TabIndex = 50
        Me.txt_pos10.TabStop = False
        Me.txt_pos10.Text = "Position 1"
        Me.txt_pos10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos9
        '
        Me.txt_pos9.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos9.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos9.Location = New System.Drawing.Point(686, 196)
        Me.txt_pos9.Name = "txt_pos9"
        Me.txt_pos9.ReadOnly = True
        Me.txt_pos9.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos9.TabIndex = 49
        Me.txt_pos9.TabStop = False
        Me.txt_pos9.Text = "Position 1"
        Me.txt_pos9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_pos_meaning1
        '
        Me.txt_pos_meaning1.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning1.Location = New System.Drawing.Point(41, 520)
        Me.txt_pos_meaning1.Name = "txt_pos_meaning1"
        Me.txt_pos_meaning1.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning1.TabIndex = 56
        Me.txt_pos_meaning1.Text = "position meaning"
        Me.txt_pos_meaning1.Visible = False
        '
        'txt_pos_meaning2
        '
        Me.txt_pos_meaning2.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning2.Location = New System.Drawing.Point(41, 279)
        Me.txt_pos_meaning2.Name = "txt_pos_meaning2"
        Me.txt_pos_meaning2.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning2.TabIndex = 57
        Me.txt_pos_meaning2.Text = "position meaning"
        Me.txt_pos_meaning2.Visible = False
        '
        'txt_pos_meaning4
        '
        Me.txt_pos_meaning4.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning4.Location = New System.Drawing.Point(41, 326)
        Me.txt_pos_meaning4.Name = "txt_pos_meaning4"
        Me.txt_pos_meaning4.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning4.TabIndex = 59
        Me.txt_pos_meaning4.Text = "position meaning"
        Me.txt_pos_meaning4.Visible = False
        '
        'txt_pos_meaning3
        '
        Me.txt_pos_meaning3.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning3.Location = New System.Drawing.Point(41, 302)
        Me.txt_pos_meaning3.Name = "txt_pos_meaning3"
        Me.txt_pos_meaning3.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning3.TabIndex = 58
        Me.txt_pos_meaning3.Text = "position meaning"
        Me.txt_pos_meaning3.Visible = False
        '
        'txt_pos_meaning6
        '
        Me.txt_pos_meaning6.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning6.Location = New System.Drawing.Point(41, 373)
        Me.txt_pos_meaning6.Name = "txt_pos_meaning6"
        Me.txt_pos_meaning6.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning6.TabIndex = 61
        Me.txt_pos_meaning6.Text = "position meaning"
        Me.txt_pos_meaning6.Visible = False
        '
        'txt_pos_meaning5
        '
        Me.txt_pos_meaning5.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning5.Location = New System.Drawing.Point(41, 350)
        Me.txt_pos_meaning5.Name = "txt_pos_meaning5"
        Me.txt_pos_meaning5.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning5.TabIndex = 60
        Me.txt_pos_meaning5.Text = "position meaning"
        Me.txt_pos_meaning5.Visible = False
        '
        'txt_pos_meaning12
        '
        Me.txt_pos_meaning12.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning12.Location = New System.Drawing.Point(41, 496)
        Me.txt_pos_meaning12.Name = "txt_pos_meaning12"
        Me.txt_pos_meaning12.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning12.TabIndex = 67
        Me.txt_pos_meaning12.Text = "position meaning"
        Me.txt_pos_meaning12.Visible = False
        '
        'txt_pos_meaning11
        '
        Me.txt_pos_meaning11.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning11.Location = New System.Drawing.Point(41, 470)
        Me.txt_pos_meaning11.Name = "txt_pos_meaning11"
        Me.txt_pos_meaning11.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning11.TabIndex = 66
        Me.txt_pos_meaning11.Text = "position meaning"
        Me.txt_pos_meaning11.Visible = False
        '
        'txt_pos_meaning10
        '
        Me.txt_pos_meaning10.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning10.Location = New System.Drawing.Point(41, 447)
        Me.txt_pos_meaning10.Name = "txt_pos_meaning10"
        Me.txt_pos_meaning10.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning10.TabIndex = 65
        Me.txt_pos_meaning10.Text = "position meaning"
        Me.txt_pos_meaning10.Visible = False
        '
        'txt_pos_meaning9
        '
        Me.txt_pos_meaning9.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning9.Location = New System.Drawing.Point(41, 423)
        Me.txt_pos_meaning9.Name = "txt_pos_meaning9"
        Me.txt_pos_meaning9.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning9.TabIndex = 64
        Me.txt_pos_meaning9.Text = "position meaning"
        Me.txt_pos_meaning9.Visible = False
        '
        'txt_pos_meaning8
        '
        Me.txt_pos_meaning8.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning8.Location = New System.Drawing.Point(41, 399)
        Me.txt_pos_meaning8.Name = "txt_pos_meaning8"
        Me.txt_pos_meaning8.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning8.TabIndex = 63
        Me.txt_pos_meaning8.Text = "position meaning"
        Me.txt_pos_meaning8.Visible = False
        '
        'txt_pos_meaning7
        '
        Me.txt_pos_meaning7.BackColor = System.Drawing.Color.Khaki
        Me.txt_pos_meaning7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_pos_meaning7.Location = New System.Drawing.Point(41, 520)
        Me.txt_pos_meaning7.Name = "txt_pos_meaning7"
        Me.txt_pos_meaning7.Size = New System.Drawing.Size(186, 98)
        Me.txt_pos_meaning7.TabIndex = 62
        Me.txt_pos_meaning7.Text = "position meaning"
        Me.txt_pos_meaning7.Visible = False
        '
        'txt_spread_description
        '
        Me.txt_spread_description.AutoEllipsis = True
        Me.txt_spread_description.BackColor = System.Drawing.Color.Transparent
        Me.txt_spread_description.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_spread_description.Location = New System.Drawing.Point(234, 82)
        Me.txt_spread_description.Name = "txt_spread_description"
        Me.txt_spread_description.Size = New System.Drawing.Size(260, 133)
        Me.txt_spread_description.TabIndex = 68
        Me.txt_spread_description.Text = "Label1"
        '
        'txt_spread_name
        '
        Me.txt_spread_name.AutoEllipsis = True
        Me.txt_spread_name.AutoSize = True
        Me.txt_spread_name.BackColor = System.Drawing.Color.Transparent
        Me.txt_spread_name.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_spread_name.Location = New System.Drawing.Point(234, 36)
        Me.txt_spread_name.Name = "txt_spread_name"
        Me.txt_spread_name.Size = New System.Drawing.Size(63, 18)
        Me.txt_spread_name.TabIndex = 69
        Me.txt_spread_name.Text = "Label1"
        Me.txt_spread_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_pos12
        '
        Me.txt_pos12.BackColor = System.Drawing.Color.LightGray
        Me.txt_pos12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_pos12.ForeColor = System.Drawing.Color.Maroon
        Me.txt_pos12.Location = New System.Drawing.Point(686, 25)
        Me.txt_pos12.Name = "txt_pos12"
        Me.txt_pos12.ReadOnly = True
        Me.txt_pos12.Size = New System.Drawing.Size(100, 13)
        Me.txt_pos12.TabIndex = 71
        Me.txt_pos12.TabStop = False
        Me.txt_pos12.Text = "Position 1"
        Me.txt_pos12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShape1.Location = New System.Drawing.Point(523, 234)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(90, 140)
        Me.RectangleShape1.TabIndex = 72
        Me.RectangleShape1.Text = " "
        '
        'Rectangleshape2
        '
        Me.Rectangleshape2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Rectangleshape2.Location = New System.Drawing.Point(524, 234)
        Me.Rectangleshape2.Name = "Rectangleshape2"
        Me.Rectangleshape2.Size = New System.Drawing.Size(90, 140)
        Me.Rectangleshape2.TabIndex = 73
        Me.Rectangleshape2.Text = " "
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShape3.Location = New System.Drawing.Point(523, 234)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(90, 140)
        Me.RectangleShape3.TabIndex = 74
        Me.RectangleShape3.Text = " "
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShape4.Location = New System.Drawing.Point(524, 234)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(90, 140)
        Me.RectangleShape4.TabIndex = 75
        Me.RectangleShape4.Text = " "
        '
        'rectangleshape5
        '
        Me.rectangleshape5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.rectangleshape5.Location = New System.Drawing.Point(523, 234)
        Me.rectangleshape5.Name = "rectangleshape5"
        Me.rectangleshape5.Size = New System.Drawing.Size(90, 140)
        Me.rectangleshape5.TabIndex = 76
        Me.rectangleshape5.Text = " "
        '
        'rectangleshape6
        '
        Me.rectangleshape6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.rectangleshape6.Location = New System.Drawing.Point(524, 234)
        Me.rectangleshape6.Name = "rectangleshape6"
        Me.rectangleshape6.Size = New System.Drawing.Size(90, 140)
        Me.rectangleshape6.TabIndex = 77
        Me.rectangleshape6.Text = " "
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShape7.Location = New System.Drawing.Point(524, 234)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(90, 140)
        Me.RectangleShape7.TabIndex = 78
        Me.RectangleShape7.Text = " "
        '
        'rectangleshape8
        '
        Me.rectangleshape8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.rectangleshape8.Location = New System.Drawing.Point(523, 234)
        Me.rectangleshape8.Name = "rectangleshape8"
        Me.rectangleshape8.Size = New System.Drawing.Size(90, 140)
        Me.rectangleshape8.TabIndex = 79
        Me.rectangleshape8.Text = " "
        '
        'rectangleshape9
        '
        Me.rectangleshape9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.rectangleshape9.Location = New System.Drawing.Point(523, 234)
        Me.rectangleshape9.Name = "rectangleshape9"
        Me.rectangleshape9.Size = New System.Drawing.Size(90, 140)
        Me.rectangleshape9.TabIndex = 80
        Me.rectangleshape9.Text = " "
        '
        'rectangleshape10
        '
        Me.rectangleshape10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.rectangleshape10.Location = New System.Drawing.Point(523, 234)
        Me.rectangleshape10.Name = "rectangleshape10"
        Me.rectangleshape10.Size = New System.Drawing.Size(90, 140)
        Me.rectangleshape10.TabIndex = 81
        Me.rectangleshape10.Text = " "
        '
        'rectangleshape11
        '
        Me.rectangleshape11.BackColor = System.Drawing.SystemColors.ControlDark
        Me.rectangleshape11.Location = New System.Drawing.Point(523, 234)
        Me.rectangleshape11.Name = "rectangleshape11"
        Me.rectangleshape11.Size = New System.Drawing.Size(90, 140)
        Me.rectangleshape11.TabIndex = 82
        Me.rectangleshape11.Text = " "
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.RectangleShape12.Location = New System.Drawing.Point(524, 234)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(90, 140)
        Me.RectangleShape12.TabIndex = 83
        Me.RectangleShape12.Text = " "
        '
        'obj_panel
        '
        Me.obj_panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.obj_panel.Controls.Add(Me.lbl_link_1)
        Me.obj_panel.Controls.Add(Me.lbl_link_2)
        Me.obj_panel.Controls.Add(Me.btn_close)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning12)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning11)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning10)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning9)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning8)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning7)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning6)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning5)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning4)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning3)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning2)
        Me.obj_panel.Controls.Add(Me.txt_pos_meaning1)
        Me.obj_panel.Controls.Add(Me.PictureBox12)
        Me.obj_panel.Controls.Add(Me.PictureBox11)
        Me.obj_panel.Controls.Add(Me.PictureBox10)
        Me.obj_panel.Controls.Add(Me.PictureBox9)
        Me.obj_panel.Controls.Add(Me.PictureBox8)
        Me.obj_panel.Controls.Add(Me.PictureBox7)
        Me.obj_panel.Controls.Add(Me.PictureBox6)
        Me.obj_panel.Controls.Add(Me.PictureBox5)
        Me.obj_panel.Controls.Add(Me.PictureBox4)
        Me.obj_panel.Controls.Add(Me.PictureBox3)
        Me.obj_panel.Controls.Add(Me.PictureBox2)
        Me.obj_panel.Controls.Add(Me.btn_save_reading)
        Me.obj_panel.Controls.Add(Me.PictureBox1)
        Me.obj_panel.Controls.Add(Me.txt_pos2)
        Me.obj_panel.Controls.Add(Me.txt_pos11)
        Me.obj_panel.Controls.Add(Me.txt_pos12)
        Me.obj_panel.Controls.Add(Me.txt_pos10)
        Me.obj_panel.Controls.Add(Me.txt_Pos1)
        Me.obj_panel.Controls.Add(Me.txt_pos9)
        Me.obj_panel.Controls.Add(Me.txt_pos3)
        Me.obj_panel.Controls.Add(Me.txt_pos8)
        Me.obj_panel.Controls.Add(Me.txt_pos4)
        Me.obj_panel.Controls.Add(Me.txt_pos7)
        Me.obj_panel.Controls.Add(Me.txt_pos5)
        Me.obj_panel.Controls.Add(Me.txt_pos6)
        Me.obj_panel.Controls.Add(Me.RectangleShape12)
        Me.obj_panel.Controls.Add(Me.rectangleshape11)
        Me.obj_panel.Controls.Add(Me.rectangleshape10)
        Me.obj_panel.Controls.Add(Me.rectangleshape9)
        Me.obj_panel.Controls.Add(Me.rectangleshape8)
        Me.obj_panel.Controls.Add(Me.RectangleShape7)
        Me.obj_panel.Controls.Add(Me.rectangleshape6)
        Me.obj_panel.Controls.Add(Me.rectangleshape5)
        Me.obj_panel.Controls.Add(Me.RectangleShape4)
        Me.obj_panel.Controls.Add(Me.RectangleShape3)
        Me.obj_panel.Controls.Add(Me.Rectangleshape2)
        Me.obj_panel.Controls.Add(Me.RectangleShape1)
        Me.obj_panel.Controls.Add(Me.txt_spread_name)
        Me.obj_panel.Controls.Add(Me.txt_spread_description)
        Me.obj_panel.Location = New System.Drawing.Point(0, 0)
        Me.obj_panel.Name = "obj_panel"
        Me.obj_panel.Size = New System.Drawing.Size(1020, 764)
        Me.obj_panel.TabIndex = 84
        Me.obj_panel.TabStop = True
        '
        'lbl_link_1
        '
        Me.lbl_link_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_link_1.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_link_1.ForeColor = System.Drawing.Color.White
        Me.lbl_link_1.Location = New System.Drawing.Point(12, 739)
        Me.lbl_link_1.Name = "lbl_link_1"
        Me.lbl_link_1.Size = New System.Drawing.Size(400, 20)
        Me.lbl_link_1.TabIndex = 214
        Me.lbl_link_1.Text = "Label1"
        Me.lbl_link_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_link_2
        '
        Me.lbl_link_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_link_2.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_link_2.ForeColor = System.Drawing.Color.White
        Me.lbl_link_2.Location = New System.Drawing.Point(601, 739)
        Me.lbl_link_2.Name = "lbl_link_2"
        Me.lbl_link_2.Size = New System.Drawing.Size(400, 20)
        Me.lbl_link_2.TabIndex = 213
        Me.lbl_link_2.Text = "Label1"
        Me.lbl_link_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_close
        '
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(993, 7)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(20, 20)
        Me.btn_close.TabIndex = 212
        Me.btn_close.TabStop = False
        Me.btn_close.Text = "X"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'btn_save_reading
        '
        Me.btn_save_reading.BackColor = System.Drawing.Color.MidnightBlue
        Me.btn_save_reading.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save_reading.ForeColor = System.Drawing.Color.White
        Me.btn_save_reading.Location = New System.Drawing.Point(6, 7)
        Me.btn_save_reading.Name = "btn_save_reading"
        Me.btn_save_reading.Size = New System.Drawing.Size(207, 31)
        Me.btn_save_reading.TabIndex = 85
        Me.btn_save_reading.TabStop = False
        Me.btn_save_reading.Text = "Save / View / Print Reading"
        Me.btn_save_reading.UseVisualStyleBackColor = False
        '
        'frm_reading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.obj_panel)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "frm_reading"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Your reading"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.obj_panel.ResumeLayout(False)
        Me.obj_panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_Pos1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pos_meaning1 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning2 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning4 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning3 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning6 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning5 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning12 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning11 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning10 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning9 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning8 As System.Windows.Forms.Label
    Friend WithEvents txt_pos_meaning7 As System.Windows.Forms.Label
    Friend WithEvents txt_spread_description As System.Windows.Forms.Label
    Friend WithEvents txt_spread_name As System.Windows.Forms.Label
    Friend WithEvents txt_pos12 As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape1 As System.Windows.Forms.Label
    Friend WithEvents Rectangleshape2 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape4 As System.Windows.Forms.Label
    Friend WithEvents rectangleshape5 As System.Windows.Forms.Label
    Friend WithEvents rectangleshape6 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape7 As System.Windows.Forms.Label
    Friend WithEvents rectangleshape8 As System.Windows.Forms.Label
    Friend WithEvents rectangleshape9 As System.Windows.Forms.Label
    Friend WithEvents rectangleshape10 As System.Windows.Forms.Label
    Friend WithEvents rectangleshape11 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape12 As System.Windows.Forms.Label
    Friend WithEvents obj_panel As System.Windows.Forms.Panel
    Friend WithEvents btn_save_reading As System.Windows.Forms.Button
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents lbl_link_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_link_2 As System.Windows.Forms.Label
End Class
