<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_short_card_details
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_short_card_details))
        Me.txt_interpretation = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txt_interpretation
        '
        Me.txt_interpretation.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_interpretation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_interpretation.Location = New System.Drawing.Point(2, 3)
        Me.txt_interpretation.Multiline = True
        Me.txt_interpretation.Name = "txt_interpretation"
        Me.txt_interpretation.Size = New System.Drawing.Size(336, 418)
        Me.txt_interpretation.TabIndex = 0
        '
        'frm_short_card_details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 425)
        Me.Controls.Add(Me.txt_interpretation)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(349, 450)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(349, 450)
        Me.Name = "frm_short_card_details"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Interpretation"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_interpretation As System.Windows.Forms.TextBox
End Class
