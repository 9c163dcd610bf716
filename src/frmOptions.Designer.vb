<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.cbWaveFile = New System.Windows.Forms.ComboBox
        Me.nudRepeats = New System.Windows.Forms.NumericUpDown
        Me.gbWaveFile = New System.Windows.Forms.GroupBox
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.gbRepeats = New System.Windows.Forms.GroupBox
        Me.gbAutoStart = New System.Windows.Forms.GroupBox
        Me.cmdDisable = New System.Windows.Forms.Button
        Me.cmdEnable = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cbEnableSound = New System.Windows.Forms.CheckBox
        Me.gbEmail = New System.Windows.Forms.GroupBox
        Me.cbEnableEmail = New System.Windows.Forms.CheckBox
        Me.cmdEmailServerSetup = New System.Windows.Forms.Button
        Me.cmdRecipients = New System.Windows.Forms.Button
        Me.gbRelay1 = New System.Windows.Forms.GroupBox
        Me.cbEnableRelay1 = New System.Windows.Forms.CheckBox
        Me.cbEnableRelay2 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdRelay1Setup = New System.Windows.Forms.Button
        Me.cmdRelay2Setup = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.nudRepeats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWaveFile.SuspendLayout()
        Me.gbRepeats.SuspendLayout()
        Me.gbAutoStart.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gbEmail.SuspendLayout()
        Me.gbRelay1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(266, 257)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'cbWaveFile
        '
        Me.cbWaveFile.FormattingEnabled = True
        Me.cbWaveFile.Items.AddRange(New Object() {"alarm_3.wav", "Buzz01.wav", "SysAlert.wav", "12swail.wav", "60s.wav", "acalert.wav", "air.wav", "airhorn.wav", "engine51.wav", "fedq.wav", "hilo.wav", "hiwail.wav", "model5noon.wav", "piercer.wav", "plover.wav", "response.wav", "siren.wav", "siren1.wav", "siren2.wav", "siren3.wav", "siren4.wav", "sirens.wav", "thundersiren.wav", "tornado.wav", "tornado2.wav", "wail.wav", "whoo.wav", "whoop.wav", "woop.wav", "yelp.wav"})
        Me.cbWaveFile.Location = New System.Drawing.Point(6, 19)
        Me.cbWaveFile.Name = "cbWaveFile"
        Me.cbWaveFile.Size = New System.Drawing.Size(121, 21)
        Me.cbWaveFile.TabIndex = 1
        '
        'nudRepeats
        '
        Me.nudRepeats.Location = New System.Drawing.Point(7, 19)
        Me.nudRepeats.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudRepeats.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeats.Name = "nudRepeats"
        Me.nudRepeats.Size = New System.Drawing.Size(120, 20)
        Me.nudRepeats.TabIndex = 2
        Me.nudRepeats.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbWaveFile
        '
        Me.gbWaveFile.Controls.Add(Me.cmdPlay)
        Me.gbWaveFile.Controls.Add(Me.cbWaveFile)
        Me.gbWaveFile.Location = New System.Drawing.Point(13, 110)
        Me.gbWaveFile.Name = "gbWaveFile"
        Me.gbWaveFile.Size = New System.Drawing.Size(168, 75)
        Me.gbWaveFile.TabIndex = 4
        Me.gbWaveFile.TabStop = False
        Me.gbWaveFile.Text = "Wave File"
        '
        'cmdPlay
        '
        Me.cmdPlay.Location = New System.Drawing.Point(6, 46)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(75, 23)
        Me.cmdPlay.TabIndex = 2
        Me.cmdPlay.Text = "Play"
        Me.cmdPlay.UseVisualStyleBackColor = True
        '
        'gbRepeats
        '
        Me.gbRepeats.Controls.Add(Me.nudRepeats)
        Me.gbRepeats.Location = New System.Drawing.Point(13, 43)
        Me.gbRepeats.Name = "gbRepeats"
        Me.gbRepeats.Size = New System.Drawing.Size(168, 61)
        Me.gbRepeats.TabIndex = 5
        Me.gbRepeats.TabStop = False
        Me.gbRepeats.Text = "Repeats"
        '
        'gbAutoStart
        '
        Me.gbAutoStart.Controls.Add(Me.cmdDisable)
        Me.gbAutoStart.Controls.Add(Me.cmdEnable)
        Me.gbAutoStart.Location = New System.Drawing.Point(12, 209)
        Me.gbAutoStart.Name = "gbAutoStart"
        Me.gbAutoStart.Size = New System.Drawing.Size(192, 57)
        Me.gbAutoStart.TabIndex = 6
        Me.gbAutoStart.TabStop = False
        Me.gbAutoStart.Text = "Auto Startup"
        '
        'cmdDisable
        '
        Me.cmdDisable.Location = New System.Drawing.Point(88, 19)
        Me.cmdDisable.Name = "cmdDisable"
        Me.cmdDisable.Size = New System.Drawing.Size(75, 23)
        Me.cmdDisable.TabIndex = 1
        Me.cmdDisable.Text = "Disable"
        Me.cmdDisable.UseVisualStyleBackColor = True
        '
        'cmdEnable
        '
        Me.cmdEnable.Location = New System.Drawing.Point(7, 19)
        Me.cmdEnable.Name = "cmdEnable"
        Me.cmdEnable.Size = New System.Drawing.Size(75, 23)
        Me.cmdEnable.TabIndex = 0
        Me.cmdEnable.Text = "Enable"
        Me.cmdEnable.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbEnableSound)
        Me.GroupBox4.Controls.Add(Me.gbRepeats)
        Me.GroupBox4.Controls.Add(Me.gbWaveFile)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(192, 191)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sound Setup"
        '
        'cbEnableSound
        '
        Me.cbEnableSound.AutoSize = True
        Me.cbEnableSound.Location = New System.Drawing.Point(13, 20)
        Me.cbEnableSound.Name = "cbEnableSound"
        Me.cbEnableSound.Size = New System.Drawing.Size(59, 17)
        Me.cbEnableSound.TabIndex = 7
        Me.cbEnableSound.Text = "Enable"
        Me.cbEnableSound.UseVisualStyleBackColor = True
        '
        'gbEmail
        '
        Me.gbEmail.Controls.Add(Me.cmdRecipients)
        Me.gbEmail.Controls.Add(Me.cmdEmailServerSetup)
        Me.gbEmail.Controls.Add(Me.cbEnableEmail)
        Me.gbEmail.Location = New System.Drawing.Point(210, 12)
        Me.gbEmail.Name = "gbEmail"
        Me.gbEmail.Size = New System.Drawing.Size(199, 82)
        Me.gbEmail.TabIndex = 8
        Me.gbEmail.TabStop = False
        Me.gbEmail.Text = "Email Setup"
        '
        'cbEnableEmail
        '
        Me.cbEnableEmail.AutoSize = True
        Me.cbEnableEmail.Location = New System.Drawing.Point(21, 19)
        Me.cbEnableEmail.Name = "cbEnableEmail"
        Me.cbEnableEmail.Size = New System.Drawing.Size(59, 17)
        Me.cbEnableEmail.TabIndex = 0
        Me.cbEnableEmail.Text = "Enable"
        Me.cbEnableEmail.UseVisualStyleBackColor = True
        '
        'cmdEmailServerSetup
        '
        Me.cmdEmailServerSetup.Location = New System.Drawing.Point(100, 43)
        Me.cmdEmailServerSetup.Name = "cmdEmailServerSetup"
        Me.cmdEmailServerSetup.Size = New System.Drawing.Size(93, 23)
        Me.cmdEmailServerSetup.TabIndex = 1
        Me.cmdEmailServerSetup.Text = "Server Setup"
        Me.cmdEmailServerSetup.UseVisualStyleBackColor = True
        '
        'cmdRecipients
        '
        Me.cmdRecipients.Location = New System.Drawing.Point(0, 43)
        Me.cmdRecipients.Name = "cmdRecipients"
        Me.cmdRecipients.Size = New System.Drawing.Size(94, 23)
        Me.cmdRecipients.TabIndex = 2
        Me.cmdRecipients.Text = "Recipient's"
        Me.cmdRecipients.UseVisualStyleBackColor = True
        '
        'gbRelay1
        '
        Me.gbRelay1.Controls.Add(Me.GroupBox2)
        Me.gbRelay1.Controls.Add(Me.GroupBox1)
        Me.gbRelay1.Location = New System.Drawing.Point(209, 103)
        Me.gbRelay1.Name = "gbRelay1"
        Me.gbRelay1.Size = New System.Drawing.Size(200, 148)
        Me.gbRelay1.TabIndex = 9
        Me.gbRelay1.TabStop = False
        Me.gbRelay1.Text = "Relay  Setup"
        '
        'cbEnableRelay1
        '
        Me.cbEnableRelay1.AutoSize = True
        Me.cbEnableRelay1.Location = New System.Drawing.Point(5, 19)
        Me.cbEnableRelay1.Name = "cbEnableRelay1"
        Me.cbEnableRelay1.Size = New System.Drawing.Size(59, 17)
        Me.cbEnableRelay1.TabIndex = 0
        Me.cbEnableRelay1.Text = "Enable"
        Me.cbEnableRelay1.UseVisualStyleBackColor = True
        '
        'cbEnableRelay2
        '
        Me.cbEnableRelay2.AutoSize = True
        Me.cbEnableRelay2.Location = New System.Drawing.Point(0, 19)
        Me.cbEnableRelay2.Name = "cbEnableRelay2"
        Me.cbEnableRelay2.Size = New System.Drawing.Size(59, 17)
        Me.cbEnableRelay2.TabIndex = 0
        Me.cbEnableRelay2.Text = "Enable"
        Me.cbEnableRelay2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdRelay1Setup)
        Me.GroupBox1.Controls.Add(Me.cbEnableRelay1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(94, 123)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Relay 1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdRelay2Setup)
        Me.GroupBox2.Controls.Add(Me.cbEnableRelay2)
        Me.GroupBox2.Location = New System.Drawing.Point(110, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(93, 128)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Relay 2"
        '
        'cmdRelay1Setup
        '
        Me.cmdRelay1Setup.Location = New System.Drawing.Point(7, 43)
        Me.cmdRelay1Setup.Name = "cmdRelay1Setup"
        Me.cmdRelay1Setup.Size = New System.Drawing.Size(75, 23)
        Me.cmdRelay1Setup.TabIndex = 1
        Me.cmdRelay1Setup.Text = "setup"
        Me.cmdRelay1Setup.UseVisualStyleBackColor = True
        '
        'cmdRelay2Setup
        '
        Me.cmdRelay2Setup.Location = New System.Drawing.Point(0, 42)
        Me.cmdRelay2Setup.Name = "cmdRelay2Setup"
        Me.cmdRelay2Setup.Size = New System.Drawing.Size(75, 23)
        Me.cmdRelay2Setup.TabIndex = 2
        Me.cmdRelay2Setup.Text = "setup"
        Me.cmdRelay2Setup.UseVisualStyleBackColor = True
        '
        'frmOptions
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(424, 298)
        Me.Controls.Add(Me.gbRelay1)
        Me.Controls.Add(Me.gbEmail)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.gbAutoStart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.nudRepeats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWaveFile.ResumeLayout(False)
        Me.gbRepeats.ResumeLayout(False)
        Me.gbAutoStart.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gbEmail.ResumeLayout(False)
        Me.gbEmail.PerformLayout()
        Me.gbRelay1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents cbWaveFile As System.Windows.Forms.ComboBox
    Friend WithEvents nudRepeats As System.Windows.Forms.NumericUpDown
    Friend WithEvents gbWaveFile As System.Windows.Forms.GroupBox
    Friend WithEvents gbRepeats As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents gbAutoStart As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDisable As System.Windows.Forms.Button
    Friend WithEvents cmdEnable As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbEnableSound As System.Windows.Forms.CheckBox
    Friend WithEvents gbEmail As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRecipients As System.Windows.Forms.Button
    Friend WithEvents cmdEmailServerSetup As System.Windows.Forms.Button
    Friend WithEvents cbEnableEmail As System.Windows.Forms.CheckBox
    Friend WithEvents gbRelay1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbEnableRelay1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEnableRelay2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRelay2Setup As System.Windows.Forms.Button
    Friend WithEvents cmdRelay1Setup As System.Windows.Forms.Button

End Class
