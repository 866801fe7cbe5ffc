<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_options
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
        Me.txt_show_version = New System.Windows.Forms.TextBox()
        Me.lbl_first_install_date = New System.Windows.Forms.Label()
        Me.txt_first_install_date = New System.Windows.Forms.TextBox()
        Me.lbl_trial_days_remain = New System.Windows.Forms.Label()
        Me.txt_trial_days_remain = New System.Windows.Forms.TextBox()
        Me.check_enable_skin_auto_preview = New System.Windows.Forms.CheckBox()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txt_show_version
        '
        Me.txt_show_version.Location = New System.Drawing.Point(12, 12)
        Me.txt_show_version.Name = "txt_show_version"
        Me.txt_show_version.ReadOnly = True
        Me.txt_show_version.Size = New System.Drawing.Size(244, 20)
        Me.txt_show_version.TabIndex = 0
        Me.txt_show_version.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_first_install_date
        '
        Me.lbl_first_install_date.AutoSize = True
        Me.lbl_first_install_date.BackColor = System.Drawing.Color.Transparent
        Me.lbl_first_install_date.Location = New System.Drawing.Point(12, 45)
        Me.lbl_first_install_date.Name = "lbl_first_install_date"
        Me.lbl_first_install_date.Size = New System.Drawing.Size(110, 14)
        Me.lbl_first_install_date.TabIndex = 1
        Me.lbl_first_install_date.Text = "First installed on"
        '
        'txt_first_install_date
        '
        Me.txt_first_install_date.Location = New System.Drawing.Point(156, 42)
        Me.txt_first_install_date.Name = "txt_first_install_date"
        Me.txt_first_install_date.ReadOnly = True
        Me.txt_first_install_date.Size = New System.Drawing.Size(100, 20)
        Me.txt_first_install_date.TabIndex = 2
        '
        'lbl_trial_days_remain
        '
        Me.lbl_trial_days_remain.AutoSize = True
        Me.lbl_trial_days_remain.BackColor = System.Drawing.Color.Transparent
        Me.lbl_trial_days_remain.Location = New System.Drawing.Point(12, 75)
        Me.lbl_trial_days_remain.Name = "lbl_trial_days_remain"
        Me.lbl_trial_days_remain.Size = New System.Drawing.Size(110, 14)
        Me.lbl_trial_days_remain.TabIndex = 3
        Me.lbl_trial_days_remain.Text = "Trial days left"
        '
        'txt_trial_days_remain
        '
        Me.txt_trial_days_remain.Location = New System.Drawing.Point(156, 72)
        Me.txt_trial_days_remain.Name = "txt_trial_days_remain"
        Me.txt_trial_days_remain.ReadOnly = True
        Me.txt_trial_days_remain.Size = New System.Drawing.Size(100, 20)
        Me.txt_trial_days_remain.TabIndex = 4
        '
        'check_enable_skin_auto_preview
        '
        Me.check_enable_skin_auto_preview.AutoSize = True
        Me.check_enable_skin_auto_preview.BackColor = System.Drawing.Color.Transparent
        Me.check_enable_skin_auto_preview.Location = New System.Drawing.Point(12, 105)
        Me.check_enable_skin_auto_preview.Name = "check_enable_skin_auto_preview"
        Me.check_enable_skin_auto_preview.Size = New System.Drawing.Size(200, 18)
        Me.check_enable_skin_auto_preview.TabIndex = 5
        Me.check_enable_skin_auto_preview.Text = "Preview a skin when it is chosen"
        Me.check_enable_skin_auto_preview.UseVisualStyleBackColor = False
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.SystemColors.Control
        Me.btn_close.Location = New System.Drawing.Point(12, 135)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(244, 25)
        Me.btn_close.TabIndex = 6
        Me.btn_close.Text = "OK"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'frm_options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(268, 172)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.check_enable_skin_auto_preview)
        Me.Controls.Add(Me.txt_trial_days_remain)
        Me.Controls.Add(Me.lbl_trial_days_remain)
        Me.Controls.Add(Me.txt_first_install_date)
        Me.Controls.Add(Me.lbl_first_install_date)
        Me.Controls.Add(Me.txt_show_version)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frm_options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_show_version As System.Windows.Forms.TextBox
    Friend WithEvents lbl_first_install_date As System.Windows.Forms.Label
    Friend WithEvents txt_first_install_date As System.Windows.Forms.TextBox
    Friend WithEvents lbl_trial_days_remain As System.Windows.Forms.Label
    Friend WithEvents txt_trial_days_remain As System.Windows.Forms.TextBox
    Friend WithEvents check_enable_skin_auto_preview As System.Windows.Forms.CheckBox
    Friend WithEvents btn_close As System.Windows.Forms.Button
End Class
