<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_skin_designer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_skin_designer))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.scroll_textB = New System.Windows.Forms.HScrollBar()
        Me.scroll_textG = New System.Windows.Forms.HScrollBar()
        Me.scroll_textR = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.scroll_shadowB = New System.Windows.Forms.HScrollBar()
        Me.scroll_shadowG = New System.Windows.Forms.HScrollBar()
        Me.scroll_shadowR = New System.Windows.Forms.HScrollBar()
        Me.btn_save_skin = New System.Windows.Forms.Button()
        Me.txt_color_test = New System.Windows.Forms.Label()
        Me.txt_shadow_text = New System.Windows.Forms.Label()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "TEXT COLOR"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.CausesValidation = False
        Me.Label3.Location = New System.Drawing.Point(7, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "B"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.CausesValidation = False
        Me.Label2.Location = New System.Drawing.Point(6, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "G"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(6, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "R"
        '
        'scroll_textB
        '
        Me.scroll_textB.Location = New System.Drawing.Point(26, 85)
        Me.scroll_textB.Maximum = 255
        Me.scroll_textB.Name = "scroll_textB"
        Me.scroll_textB.Size = New System.Drawing.Size(192, 19)
        Me.scroll_textB.TabIndex = 11
        '
        'scroll_textG
        '
        Me.scroll_textG.Location = New System.Drawing.Point(26, 60)
        Me.scroll_textG.Maximum = 255
        Me.scroll_textG.Name = "scroll_textG"
        Me.scroll_textG.Size = New System.Drawing.Size(192, 19)
        Me.scroll_textG.TabIndex = 10
        '
        'scroll_textR
        '
        Me.scroll_textR.Location = New System.Drawing.Point(26, 35)
        Me.scroll_textR.Maximum = 255
        Me.scroll_textR.Name = "scroll_textR"
        Me.scroll_textR.Size = New System.Drawing.Size(192, 19)
        Me.scroll_textR.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "CARD SHADOW COLOR"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.CausesValidation = False
        Me.Label6.Location = New System.Drawing.Point(7, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "B"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.CausesValidation = False
        Me.Label7.Location = New System.Drawing.Point(6, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "G"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(6, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "R"
        '
        'scroll_shadowB
        '
        Me.scroll_shadowB.Location = New System.Drawing.Point(26, 240)
        Me.scroll_shadowB.Maximum = 255
        Me.scroll_shadowB.Name = "scroll_shadowB"
        Me.scroll_shadowB.Size = New System.Drawing.Size(192, 19)
        Me.scroll_shadowB.TabIndex = 18
        '
        'scroll_shadowG
        '
        Me.scroll_shadowG.Location = New System.Drawing.Point(26, 215)
        Me.scroll_shadowG.Maximum = 255
        Me.scroll_shadowG.Name = "scroll_shadowG"
        Me.scroll_shadowG.Size = New System.Drawing.Size(192, 19)
        Me.scroll_shadowG.TabIndex = 17
        '
        'scroll_shadowR
        '
        Me.scroll_shadowR.Location = New System.Drawing.Point(26, 190)
        Me.scroll_shadowR.Maximum = 255
        Me.scroll_shadowR.Name = "scroll_shadowR"
        Me.scroll_shadowR.Size = New System.Drawing.Size(192, 19)
        Me.scroll_shadowR.TabIndex = 16
        '
        'btn_save_skin
        '
        Me.btn_save_skin.Location = New System.Drawing.Point(9, 318)
        Me.btn_save_skin.Name = "btn_save_skin"
        Me.btn_save_skin.Size = New System.Drawing.Size(209, 31)
        Me.btn_save_skin.TabIndex = 24
        Me.btn_save_skin.Text = "SAVE"
        Me.btn_save_skin.UseVisualStyleBackColor = True
        '
        'txt_color_test
        '
        Me.txt_color_test.AutoSize = True
        Me.txt_color_test.BackColor = System.Drawing.Color.Transparent
        Me.txt_color_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_color_test.Location = New System.Drawing.Point(21, 116)
        Me.txt_color_test.Name = "txt_color_test"
        Me.txt_color_test.Size = New System.Drawing.Size(194, 29)
        Me.txt_color_test.TabIndex = 25
        Me.txt_color_test.Text = "Text Color Test"
        '
        'txt_shadow_text
        '
        Me.txt_shadow_text.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txt_shadow_text.Location = New System.Drawing.Point(9, 276)
        Me.txt_shadow_text.Name = "txt_shadow_text"
        Me.txt_shadow_text.Size = New System.Drawing.Size(209, 23)
        Me.txt_shadow_text.TabIndex = 27
        Me.txt_shadow_text.Text = " "
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(198, -1)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(20, 20)
        Me.btn_close.TabIndex = 173
        Me.btn_close.Text = "X"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'frm_skin_designer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(230, 365)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.txt_shadow_text)
        Me.Controls.Add(Me.txt_color_test)
        Me.Controls.Add(Me.btn_save_skin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.scroll_shadowB)
        Me.Controls.Add(Me.scroll_shadowG)
        Me.Controls.Add(Me.scroll_shadowR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.scroll_textB)
        Me.Controls.Add(Me.scroll_textG)
        Me.Controls.Add(Me.scroll_textR)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(238, 392)
        Me.MinimumSize = New System.Drawing.Size(238, 392)
        Me.Name = "frm_skin_designer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Skin Color Adjustment"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents scroll_textB As System.Windows.Forms.HScrollBar
    Friend WithEvents scroll_textG As System.Windows.Forms.HScrollBar
    Friend WithEvents scroll_textR As System.Windows.Forms.HScrollBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents scroll_shadowB As System.Windows.Forms.HScrollBar
    Friend WithEvents scroll_shadowG As System.Windows.Forms.HScrollBar
    Friend WithEvents scroll_shadowR As System.Windows.Forms.HScrollBar
    Friend WithEvents btn_save_skin As System.Windows.Forms.Button
    Friend WithEvents txt_color_test As System.Windows.Forms.Label
    Friend WithEvents txt_shadow_text As System.Windows.Forms.Label
    Friend WithEvents btn_close As System.Windows.Forms.Button
End Class
