<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_splash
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_splash))
        Me.txt_dir_msg = New System.Windows.Forms.Label()
        Me.txt_files_copied = New System.Windows.Forms.Label()
        Me.list_msg = New System.Windows.Forms.ListBox()
        Me.timer_install = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_agreed = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_version = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_dir_msg
        '
        Me.txt_dir_msg.BackColor = System.Drawing.Color.Transparent
        Me.txt_dir_msg.Location = New System.Drawing.Point(353, 143)
        Me.txt_dir_msg.Name = "txt_dir_msg"
        Me.txt_dir_msg.Size = New System.Drawing.Size(249, 18)
        Me.txt_dir_msg.TabIndex = 1
        Me.txt_dir_msg.Text = " "
        Me.txt_dir_msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_files_copied
        '
        Me.txt_files_copied.BackColor = System.Drawing.Color.Transparent
        Me.txt_files_copied.Location = New System.Drawing.Point(353, 161)
        Me.txt_files_copied.Name = "txt_files_copied"
        Me.txt_files_copied.Size = New System.Drawing.Size(249, 18)
        Me.txt_files_copied.TabIndex = 2
        Me.txt_files_copied.Text = " "
        Me.txt_files_copied.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'list_msg
        '
        Me.list_msg.BackColor = System.Drawing.Color.Ivory
        Me.list_msg.FormattingEnabled = True
        Me.list_msg.ItemHeight = 14
        Me.list_msg.Location = New System.Drawing.Point(7, 39)
        Me.list_msg.Name = "list_msg"
        Me.list_msg.Size = New System.Drawing.Size(330, 228)
        Me.list_msg.TabIndex = 3
        '
        'timer_install
        '
        Me.timer_install.Interval = 1500
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(7, 433)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(599, 69)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(7, 393)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(599, 40)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Illustrations from Tarot Of Dreams  reproduced by permission of Aldo Ferrent. Co" & _
    "pyright Aldo Ferrent http://artist-one.example"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 364)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(394, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Copyright"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(394, 14)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "This software is for entertainment only."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(7, 313)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(599, 51)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'btn_agreed
        '
        Me.btn_agreed.BackColor = System.Drawing.Color.Transparent
        Me.btn_agreed.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_agreed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_agreed.Location = New System.Drawing.Point(356, 197)
        Me.btn_agreed.Name = "btn_agreed"
        Me.btn_agreed.Size = New System.Drawing.Size(246, 70)
        Me.btn_agreed.TabIndex = 14
        Me.btn_agreed.Text = "CONTINUE TO TAROT-SG 2104"
        Me.btn_agreed.UseVisualStyleBackColor = False
        Me.btn_agreed.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(7, 502)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(599, 38)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Illustrations and interpretations from the CBD tarot (cc) by permission of Dr. Ez" & _
    "ra Lindqvist http://www.deck-two.example"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lbl_version)
        Me.Panel1.Controls.Add(Me.list_msg)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.btn_agreed)
        Me.Panel1.Controls.Add(Me.txt_files_copied)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txt_dir_msg)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(615, 552)
        Me.Panel1.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(9, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 29)
        Me.Label2.TabIndex = 215
        Me.Label2.Text = "Startup check will install any missing files..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_version
        '
        Me.lbl_version.BackColor = System.Drawing.Color.Transparent
        Me.lbl_version.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_version.ForeColor = System.Drawing.Color.Purple
        Me.lbl_version.Location = New System.Drawing.Point(362, 89)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(240, 33)
        Me.lbl_version.TabIndex = 214
        Me.lbl_version.Text = " "
        Me.lbl_version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(356, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(246, 79)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'frm_splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(623, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarot-DORVILIN - Startup"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_dir_msg As System.Windows.Forms.Label
    Friend WithEvents txt_files_copied As System.Windows.Forms.Label
    Friend WithEvents list_msg As System.Windows.Forms.ListBox
    Friend WithEvents timer_install As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btn_agreed As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
