<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class welcome
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxEncode = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'uxEncode
        '
        Me.uxEncode.Location = New System.Drawing.Point(64, 48)
        Me.uxEncode.Name = "uxEncode"
        Me.uxEncode.Size = New System.Drawing.Size(176, 45)
        Me.uxEncode.TabIndex = 0
        Me.uxEncode.Text = "Encode"
        Me.uxEncode.UseVisualStyleBackColor = True
        '
        'welcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 141)
        Me.Controls.Add(Me.uxEncode)
        Me.Name = "welcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "welcome"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents uxEncode As System.Windows.Forms.Button
End Class
