<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_debug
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_debug))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txt_set_date_to = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txt_registry_date = New System.Windows.Forms.TextBox()
        Me.txt_graphics_license = New System.Windows.Forms.TextBox()
        Me.txt_graphics_date = New System.Windows.Forms.TextBox()
        Me.txt_data_file_license = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(149, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 23)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "< Registry Date to"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(290, 138)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 23)
        Me.Button3.TabIndex = 37
        Me.Button3.Text = "< Graphics date to"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txt_set_date_to
        '
        Me.txt_set_date_to.BackColor = System.Drawing.Color.PaleTurquoise
        Me.txt_set_date_to.Location = New System.Drawing.Point(8, 138)
        Me.txt_set_date_to.Name = "txt_set_date_to"
        Me.txt_set_date_to.Size = New System.Drawing.Size(135, 20)
        Me.txt_set_date_to.TabIndex = 38
        Me.txt_set_date_to.Text = "txt_set_date_to"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(149, 167)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 23)
        Me.Button6.TabIndex = 39
        Me.Button6.Text = "Registry Date Now"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(290, 167)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(135, 23)
        Me.Button9.TabIndex = 40
        Me.Button9.Text = "Graphics Date Now"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(431, 205)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(135, 23)
        Me.Button10.TabIndex = 41
        Me.Button10.Text = "Set Valid License to Program.tsg"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(290, 205)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(135, 23)
        Me.Button11.TabIndex = 42
        Me.Button11.Text = "Set Valid License to Graphics Embedd"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(149, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 23)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Delete Registry Subkey "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(290, 234)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 23)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Set InValid License to Graphics Embedd"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(431, 234)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 23)
        Me.Button5.TabIndex = 45
        Me.Button5.Text = "Set Invalid License to Program.tsg"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'txt_registry_date
        '
        Me.txt_registry_date.Location = New System.Drawing.Point(149, 72)
        Me.txt_registry_date.Name = "txt_registry_date"
        Me.txt_registry_date.Size = New System.Drawing.Size(135, 20)
        Me.txt_registry_date.TabIndex = 47
        Me.txt_registry_date.Text = "txt_registry_date"
        '
        'txt_graphics_license
        '
        Me.txt_graphics_license.Location = New System.Drawing.Point(290, 98)
        Me.txt_graphics_license.Name = "txt_graphics_license"
        Me.txt_graphics_license.Size = New System.Drawing.Size(135, 20)
        Me.txt_graphics_license.TabIndex = 48
        Me.txt_graphics_license.Text = "txt_graphics_license"
        '
        'txt_graphics_date
        '
        Me.txt_graphics_date.Location = New System.Drawing.Point(290, 72)
        Me.txt_graphics_date.Name = "txt_graphics_date"
        Me.txt_graphics_date.Size = New System.Drawing.Size(135, 20)
        Me.txt_graphics_date.TabIndex = 49
        Me.txt_graphics_date.Text = "txt_graphics_date"
        '
        'txt_data_file_license
        '
        Me.txt_data_file_license.Location = New System.Drawing.Point(431, 98)
        Me.txt_data_file_license.Name = "txt_data_file_license"
        Me.txt_data_file_license.Size = New System.Drawing.Size(135, 20)
        Me.txt_data_file_license.TabIndex = 50
        Me.txt_data_file_license.Text = "txt_data_file_license"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(146, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Registry"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(297, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Graphics Embedd"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(439, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Program.tsg"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(83, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Install Date"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(83, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "License Key"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(186, 58)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Remember to disable this timer or it will soak up resources and slow things down"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 286)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(140, 23)
        Me.Button7.TabIndex = 57
        Me.Button7.Text = "Retrieve Values"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "set date to"
        '
        'frm_debug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 321)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_data_file_license)
        Me.Controls.Add(Me.txt_graphics_date)
        Me.Controls.Add(Me.txt_graphics_license)
        Me.Controls.Add(Me.txt_registry_date)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txt_set_date_to)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_debug"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Debug"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txt_set_date_to As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txt_registry_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_graphics_license As System.Windows.Forms.TextBox
    Friend WithEvents txt_graphics_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_data_file_license As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
