<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lock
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
        Me.uxPass = New System.Windows.Forms.TextBox()
        Me.uxLock = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uxKeyLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uxPasswordLabel = New System.Windows.Forms.Label()
        Me.uxInstructions = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.uxUnlock = New System.Windows.Forms.Button()
        Me.uxMessage = New System.Windows.Forms.TextBox()
        Me.uxFinal = New System.Windows.Forms.GroupBox()
        Me.uxCompleteEnc = New System.Windows.Forms.Label()
        Me.uxCopy = New System.Windows.Forms.Button()
        Me.uxBackButton = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uxFinal.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxPass
        '
        Me.uxPass.BackColor = System.Drawing.Color.White
        Me.uxPass.Location = New System.Drawing.Point(466, 278)
        Me.uxPass.Name = "uxPass"
        Me.uxPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.uxPass.Size = New System.Drawing.Size(162, 20)
        Me.uxPass.TabIndex = 8
        '
        'uxLock
        '
        Me.uxLock.Location = New System.Drawing.Point(64, 278)
        Me.uxLock.Name = "uxLock"
        Me.uxLock.Size = New System.Drawing.Size(176, 45)
        Me.uxLock.TabIndex = 7
        Me.uxLock.Text = "LOCK"
        Me.uxLock.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 95)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "="
        '
        'uxKeyLabel
        '
        Me.uxKeyLabel.AutoSize = True
        Me.uxKeyLabel.Location = New System.Drawing.Point(333, 281)
        Me.uxKeyLabel.Name = "uxKeyLabel"
        Me.uxKeyLabel.Size = New System.Drawing.Size(107, 13)
        Me.uxKeyLabel.TabIndex = 15
        Me.uxKeyLabel.Text = "Key to lock message:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(648, 281)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Key"
        '
        'uxPasswordLabel
        '
        Me.uxPasswordLabel.AutoSize = True
        Me.uxPasswordLabel.Location = New System.Drawing.Point(192, 281)
        Me.uxPasswordLabel.Name = "uxPasswordLabel"
        Me.uxPasswordLabel.Size = New System.Drawing.Size(57, 13)
        Me.uxPasswordLabel.TabIndex = 10
        Me.uxPasswordLabel.Text = "Password"
        '
        'uxInstructions
        '
        Me.uxInstructions.AutoSize = True
        Me.uxInstructions.Location = New System.Drawing.Point(12, 277)
        Me.uxInstructions.Name = "uxInstructions"
        Me.uxInstructions.Size = New System.Drawing.Size(181, 78)
        Me.uxInstructions.TabIndex = 11
        Me.uxInstructions.Text = "To send your message, select Encode from the Choose option on the Main screen. Th" & _
    "en, enter or paste your message into this textbox. Type or paste the secret key " & _
    "in the box on the right and and click the encode button."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox1.Location = New System.Drawing.Point(64, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 103)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'uxUnlock
        '
        Me.uxUnlock.Location = New System.Drawing.Point(435, 362)
        Me.uxUnlock.Name = "uxUnlock"
        Me.uxUnlock.Size = New System.Drawing.Size(238, 65)
        Me.uxUnlock.TabIndex = 21
        Me.uxUnlock.Text = "UNLOCK"
        Me.uxUnlock.UseVisualStyleBackColor = True
        '
        'uxMessage
        '
        Me.uxMessage.BackColor = System.Drawing.Color.White
        Me.uxMessage.Location = New System.Drawing.Point(336, 48)
        Me.uxMessage.Multiline = True
        Me.uxMessage.Name = "uxMessage"
        Me.uxMessage.Size = New System.Drawing.Size(319, 195)
        Me.uxMessage.TabIndex = 20
        '
        'uxFinal
        '
        Me.uxFinal.Controls.Add(Me.uxCompleteEnc)
        Me.uxFinal.Controls.Add(Me.PictureBox1)
        Me.uxFinal.Controls.Add(Me.uxCopy)
        Me.uxFinal.Location = New System.Drawing.Point(38, 13)
        Me.uxFinal.Name = "uxFinal"
        Me.uxFinal.Size = New System.Drawing.Size(283, 331)
        Me.uxFinal.TabIndex = 12
        Me.uxFinal.TabStop = False
        Me.uxFinal.Text = "FINAL MESSAGE"
        '
        'uxCompleteEnc
        '
        Me.uxCompleteEnc.Location = New System.Drawing.Point(15, 20)
        Me.uxCompleteEnc.Name = "uxCompleteEnc"
        Me.uxCompleteEnc.Size = New System.Drawing.Size(250, 59)
        Me.uxCompleteEnc.TabIndex = 17
        Me.uxCompleteEnc.Text = "Now, Your file is Encoded. Next you need to send Key to your buddy to let him Dec" & _
    "ode this image."
        '
        'uxCopy
        '
        Me.uxCopy.Location = New System.Drawing.Point(64, 266)
        Me.uxCopy.Name = "uxCopy"
        Me.uxCopy.Size = New System.Drawing.Size(176, 47)
        Me.uxCopy.TabIndex = 15
        Me.uxCopy.Text = "Copy Path"
        Me.uxCopy.UseVisualStyleBackColor = True
        '
        'uxBackButton
        '
        Me.uxBackButton.Location = New System.Drawing.Point(435, 300)
        Me.uxBackButton.Name = "uxBackButton"
        Me.uxBackButton.Size = New System.Drawing.Size(238, 56)
        Me.uxBackButton.TabIndex = 29
        Me.uxBackButton.Text = "Back"
        Me.uxBackButton.UseVisualStyleBackColor = True
        '
        'lock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 437)
        Me.Controls.Add(Me.uxBackButton)
        Me.Controls.Add(Me.uxUnlock)
        Me.Controls.Add(Me.uxMessage)
        Me.Controls.Add(Me.uxPass)
        Me.Controls.Add(Me.uxLock)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uxFinal)
        Me.Controls.Add(Me.uxKeyLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.uxPasswordLabel)
        Me.Controls.Add(Me.uxInstructions)
        Me.Name = "lock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "lock"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxFinal.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents uxPass As System.Windows.Forms.TextBox
    Private WithEvents uxLock As System.Windows.Forms.Button
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents uxKeyLabel As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents uxPasswordLabel As System.Windows.Forms.Label
    Private WithEvents uxInstructions As System.Windows.Forms.Label
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents uxUnlock As System.Windows.Forms.Button
    Private WithEvents uxMessage As System.Windows.Forms.TextBox
    Private WithEvents uxFinal As System.Windows.Forms.GroupBox
    Private WithEvents uxCompleteEnc As System.Windows.Forms.Label
    Private WithEvents uxCopy As System.Windows.Forms.Button
    Private WithEvents uxBackButton As System.Windows.Forms.Button
End Class
