<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_reading_options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_reading_options))
        Me.check_use_reversed = New System.Windows.Forms.CheckBox()
        Me.txt_reading_title = New System.Windows.Forms.TextBox()
        Me.txt_reading_savefilename = New System.Windows.Forms.TextBox()
        Me.lbl_savefile_name = New System.Windows.Forms.Label()
        Me.lbl_reading_title = New System.Windows.Forms.Label()
        Me.lbl_char_count_title = New System.Windows.Forms.Label()
        Me.btn_start = New System.Windows.Forms.Button()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.timer_input_monitor = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_char_count_filename = New System.Windows.Forms.Label()
        Me.btn_use_default = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'check_use_reversed
        '
        Me.check_use_reversed.AutoSize = True
        Me.check_use_reversed.BackColor = System.Drawing.Color.Transparent
        Me.check_use_reversed.Location = New System.Drawing.Point(104, 173)
        Me.check_use_reversed.Name = "check_use_reversed"
        Me.check_use_reversed.Size = New System.Drawing.Size(223, 18)
        Me.check_use_reversed.TabIndex = 0
        Me.check_use_reversed.Text = "Use Reversed Cards In My Reading"
        Me.check_use_reversed.UseVisualStyleBackColor = False
        '
        'txt_reading_title
        '
        Me.txt_reading_title.Location = New System.Drawing.Point(14, 29)
        Me.txt_reading_title.Name = "txt_reading_title"
        Me.txt_reading_title.Size = New System.Drawing.Size(416, 20)
        Me.txt_reading_title.TabIndex = 1
        Me.txt_reading_title.Text = "My Tarot-SG Reading"
        '
        'txt_reading_savefilename
        '
        Me.txt_reading_savefilename.Location = New System.Drawing.Point(12, 105)
        Me.txt_reading_savefilename.Name = "txt_reading_savefilename"
        Me.txt_reading_savefilename.Size = New System.Drawing.Size(418, 20)
        Me.txt_reading_savefilename.TabIndex = 2
        '
        'lbl_savefile_name
        '
        Me.lbl_savefile_name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_savefile_name.Location = New System.Drawing.Point(12, 88)
        Me.lbl_savefile_name.Name = "lbl_savefile_name"
        Me.lbl_savefile_name.Size = New System.Drawing.Size(315, 14)
        Me.lbl_savefile_name.TabIndex = 3
        Me.lbl_savefile_name.Text = "Save filename for the saved reading"
        '
        'lbl_reading_title
        '
        Me.lbl_reading_title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_reading_title.Location = New System.Drawing.Point(14, 12)
        Me.lbl_reading_title.Name = "lbl_reading_title"
        Me.lbl_reading_title.Size = New System.Drawing.Size(289, 14)
        Me.lbl_reading_title.TabIndex = 4
        Me.lbl_reading_title.Text = "Enter the title to appear in the reading"
        '
        'lbl_char_count_title
        '
        Me.lbl_char_count_title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_char_count_title.Location = New System.Drawing.Point(161, 52)
        Me.lbl_char_count_title.Name = "lbl_char_count_title"
        Me.lbl_char_count_title.Size = New System.Drawing.Size(269, 21)
        Me.lbl_char_count_title.TabIndex = 5
        Me.lbl_char_count_title.Text = "50 Characters Available"
        Me.lbl_char_count_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_start
        '
        Me.btn_start.Location = New System.Drawing.Point(300, 213)
        Me.btn_start.Name = "btn_start"
        Me.btn_start.Size = New System.Drawing.Size(130, 28)
        Me.btn_start.TabIndex = 6
        Me.btn_start.Text = "Start Shuffling"
        Me.btn_start.UseVisualStyleBackColor = True
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(12, 213)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(130, 28)
        Me.btn_cancel.TabIndex = 7
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'timer_input_monitor
        '
        Me.timer_input_monitor.Interval = 500
        '
        'lbl_char_count_filename
        '
        Me.lbl_char_count_filename.BackColor = System.Drawing.Color.Transparent
        Me.lbl_char_count_filename.Location = New System.Drawing.Point(161, 128)
        Me.lbl_char_count_filename.Name = "lbl_char_count_filename"
        Me.lbl_char_count_filename.Size = New System.Drawing.Size(269, 21)
        Me.lbl_char_count_filename.TabIndex = 8
        Me.lbl_char_count_filename.Text = "40 Characters Available"
        Me.lbl_char_count_filename.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_use_default
        '
        Me.btn_use_default.Location = New System.Drawing.Point(12, 131)
        Me.btn_use_default.Name = "btn_use_default"
        Me.btn_use_default.Size = New System.Drawing.Size(106, 23)
        Me.btn_use_default.TabIndex = 9
        Me.btn_use_default.Text = "Use Default"
        Me.btn_use_default.UseVisualStyleBackColor = True
        '
        'frm_reading_options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(443, 248)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_use_default)
        Me.Controls.Add(Me.lbl_char_count_filename)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_start)
        Me.Controls.Add(Me.lbl_char_count_title)
        Me.Controls.Add(Me.lbl_reading_title)
        Me.Controls.Add(Me.lbl_savefile_name)
        Me.Controls.Add(Me.txt_reading_savefilename)
        Me.Controls.Add(Me.txt_reading_title)
        Me.Controls.Add(Me.check_use_reversed)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_reading_options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reading Options"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents check_use_reversed As System.Windows.Forms.CheckBox
    Friend WithEvents txt_reading_title As System.Windows.Forms.TextBox
    Friend WithEvents txt_reading_savefilename As System.Windows.Forms.TextBox
    Friend WithEvents lbl_savefile_name As System.Windows.Forms.Label
    Friend WithEvents lbl_reading_title As System.Windows.Forms.Label
    Friend WithEvents lbl_char_count_title As System.Windows.Forms.Label
    Friend WithEvents btn_start As System.Windows.Forms.Button
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents timer_input_monitor As System.Windows.Forms.Timer
    Friend WithEvents lbl_char_count_filename As System.Windows.Forms.Label
    Friend WithEvents btn_use_default As System.Windows.Forms.Button
End Class
