<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_saved_readings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_saved_readings))
        Me.list_saved_readings = New System.Windows.Forms.ListBox()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.lbl_click = New System.Windows.Forms.Label()
        Me.btn_open_folder = New System.Windows.Forms.Button()
        Me.btn_refresh = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'list_saved_readings
        '
        Me.list_saved_readings.FormattingEnabled = True
        Me.list_saved_readings.ItemHeight = 14
        Me.list_saved_readings.Location = New System.Drawing.Point(3, 26)
        Me.list_saved_readings.Name = "list_saved_readings"
        Me.list_saved_readings.ScrollAlwaysVisible = True
        Me.list_saved_readings.Size = New System.Drawing.Size(257, 270)
        Me.list_saved_readings.TabIndex = 0
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.SystemColors.Control
        Me.btn_close.Location = New System.Drawing.Point(3, 333)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(87, 25)
        Me.btn_close.TabIndex = 1
        Me.btn_close.Text = "OK"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'lbl_click
        '
        Me.lbl_click.AutoSize = True
        Me.lbl_click.BackColor = System.Drawing.Color.Transparent
        Me.lbl_click.Location = New System.Drawing.Point(3, 6)
        Me.lbl_click.Name = "lbl_click"
        Me.lbl_click.Size = New System.Drawing.Size(215, 14)
        Me.lbl_click.TabIndex = 2
        Me.lbl_click.Text = "Double click a saved reading to view"
        '
        'btn_open_folder
        '
        Me.btn_open_folder.BackColor = System.Drawing.SystemColors.Control
        Me.btn_open_folder.Location = New System.Drawing.Point(99, 333)
        Me.btn_open_folder.Name = "btn_open_folder"
        Me.btn_open_folder.Size = New System.Drawing.Size(161, 25)
        Me.btn_open_folder.TabIndex = 3
        Me.btn_open_folder.Text = "Open save folder"
        Me.btn_open_folder.UseVisualStyleBackColor = False
        '
        'btn_refresh
        '
        Me.btn_refresh.BackColor = System.Drawing.SystemColors.Control
        Me.btn_refresh.Location = New System.Drawing.Point(3, 302)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(257, 25)
        Me.btn_refresh.TabIndex = 4
        Me.btn_refresh.Text = "Refresh list"
        Me.btn_refresh.UseVisualStyleBackColor = False
        '
        'frm_saved_readings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(268, 366)
        Me.Controls.Add(Me.btn_refresh)
        Me.Controls.Add(Me.btn_open_folder)
        Me.Controls.Add(Me.lbl_click)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.list_saved_readings)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(274, 391)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(274, 391)
        Me.Name = "frm_saved_readings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Saved readings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents list_saved_readings As System.Windows.Forms.ListBox
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents lbl_click As System.Windows.Forms.Label
    Friend WithEvents btn_open_folder As System.Windows.Forms.Button
    Friend WithEvents btn_refresh As System.Windows.Forms.Button
End Class
