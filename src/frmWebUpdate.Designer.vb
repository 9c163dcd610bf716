<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebUpdate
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbCoreCurrentVerison = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbCoreWebVerison = New System.Windows.Forms.Label()
        Me.cmdUpdateCore = New System.Windows.Forms.Button()
        Me.cmdUpdateSMSProviders = New System.Windows.Forms.Button()
        Me.cmdUpdatePrinterConfig = New System.Windows.Forms.Button()
        Me.lbSMSWebVersion = New System.Windows.Forms.Label()
        Me.lbSMSCurrentVerison = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(276, 210)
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
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.config
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(81, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(128, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Check For Updates"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Station Alert Core:"
        '
        'lbCoreCurrentVerison
        '
        Me.lbCoreCurrentVerison.AutoSize = True
        Me.lbCoreCurrentVerison.Location = New System.Drawing.Point(152, 129)
        Me.lbCoreCurrentVerison.Name = "lbCoreCurrentVerison"
        Me.lbCoreCurrentVerison.Size = New System.Drawing.Size(40, 13)
        Me.lbCoreCurrentVerison.TabIndex = 4
        Me.lbCoreCurrentVerison.Text = "0.0.0.0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Package"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(121, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Curent Version"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(236, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Web Verison"
        '
        'lbCoreWebVerison
        '
        Me.lbCoreWebVerison.AutoSize = True
        Me.lbCoreWebVerison.Location = New System.Drawing.Point(252, 129)
        Me.lbCoreWebVerison.Name = "lbCoreWebVerison"
        Me.lbCoreWebVerison.Size = New System.Drawing.Size(40, 13)
        Me.lbCoreWebVerison.TabIndex = 8
        Me.lbCoreWebVerison.Text = "0.0.0.0"
        '
        'cmdUpdateCore
        '
        Me.cmdUpdateCore.Location = New System.Drawing.Point(344, 124)
        Me.cmdUpdateCore.Name = "cmdUpdateCore"
        Me.cmdUpdateCore.Size = New System.Drawing.Size(75, 23)
        Me.cmdUpdateCore.TabIndex = 9
        Me.cmdUpdateCore.Text = "Update"
        Me.cmdUpdateCore.UseVisualStyleBackColor = True
        '
        'cmdUpdateSMSProviders
        '
        Me.cmdUpdateSMSProviders.Location = New System.Drawing.Point(344, 149)
        Me.cmdUpdateSMSProviders.Name = "cmdUpdateSMSProviders"
        Me.cmdUpdateSMSProviders.Size = New System.Drawing.Size(75, 23)
        Me.cmdUpdateSMSProviders.TabIndex = 10
        Me.cmdUpdateSMSProviders.Text = "Update"
        Me.cmdUpdateSMSProviders.UseVisualStyleBackColor = True
        '
        'cmdUpdatePrinterConfig
        '
        Me.cmdUpdatePrinterConfig.Location = New System.Drawing.Point(344, 173)
        Me.cmdUpdatePrinterConfig.Name = "cmdUpdatePrinterConfig"
        Me.cmdUpdatePrinterConfig.Size = New System.Drawing.Size(75, 23)
        Me.cmdUpdatePrinterConfig.TabIndex = 11
        Me.cmdUpdatePrinterConfig.Text = "Update"
        Me.cmdUpdatePrinterConfig.UseVisualStyleBackColor = True
        '
        'lbSMSWebVersion
        '
        Me.lbSMSWebVersion.AutoSize = True
        Me.lbSMSWebVersion.Location = New System.Drawing.Point(252, 154)
        Me.lbSMSWebVersion.Name = "lbSMSWebVersion"
        Me.lbSMSWebVersion.Size = New System.Drawing.Size(40, 13)
        Me.lbSMSWebVersion.TabIndex = 14
        Me.lbSMSWebVersion.Text = "0.0.0.0"
        '
        'lbSMSCurrentVerison
        '
        Me.lbSMSCurrentVerison.AutoSize = True
        Me.lbSMSCurrentVerison.Location = New System.Drawing.Point(152, 154)
        Me.lbSMSCurrentVerison.Name = "lbSMSCurrentVerison"
        Me.lbSMSCurrentVerison.Size = New System.Drawing.Size(40, 13)
        Me.lbSMSCurrentVerison.TabIndex = 13
        Me.lbSMSCurrentVerison.Text = "0.0.0.0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "SMS Providers"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(252, 178)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "0.0.0.0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(152, 178)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "0.0.0.0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Printer Configuration"
        '
        'frmWebUpdate
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(434, 251)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbSMSWebVersion)
        Me.Controls.Add(Me.lbSMSCurrentVerison)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmdUpdatePrinterConfig)
        Me.Controls.Add(Me.cmdUpdateSMSProviders)
        Me.Controls.Add(Me.cmdUpdateCore)
        Me.Controls.Add(Me.lbCoreWebVerison)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbCoreCurrentVerison)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWebUpdate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Check For Updates"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbCoreCurrentVerison As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbCoreWebVerison As System.Windows.Forms.Label
    Friend WithEvents cmdUpdateCore As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateSMSProviders As System.Windows.Forms.Button
    Friend WithEvents cmdUpdatePrinterConfig As System.Windows.Forms.Button
    Friend WithEvents lbSMSWebVersion As System.Windows.Forms.Label
    Friend WithEvents lbSMSCurrentVerison As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
