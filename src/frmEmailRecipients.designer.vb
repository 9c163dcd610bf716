<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailRecipients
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbEmailRecipients = New System.Windows.Forms.ListBox()
        Me.cmdRemoveSelected = New System.Windows.Forms.Button()
        Me.tbEmailAddress = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdAddEmail = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbPhoneNumbers = New System.Windows.Forms.TextBox()
        Me.cbSMSProviders = New System.Windows.Forms.ComboBox()
        Me.cmdAddSMSAddress = New System.Windows.Forms.Button()
        Me.DataSet1 = New System.Data.DataSet()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 274)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Setup Email / SMS Recipient's"
        '
        'lbEmailRecipients
        '
        Me.lbEmailRecipients.FormattingEnabled = True
        Me.lbEmailRecipients.Location = New System.Drawing.Point(12, 79)
        Me.lbEmailRecipients.Name = "lbEmailRecipients"
        Me.lbEmailRecipients.Size = New System.Drawing.Size(159, 186)
        Me.lbEmailRecipients.TabIndex = 3
        '
        'cmdRemoveSelected
        '
        Me.cmdRemoveSelected.Location = New System.Drawing.Point(12, 271)
        Me.cmdRemoveSelected.Name = "cmdRemoveSelected"
        Me.cmdRemoveSelected.Size = New System.Drawing.Size(75, 23)
        Me.cmdRemoveSelected.TabIndex = 4
        Me.cmdRemoveSelected.Text = "Remove"
        Me.cmdRemoveSelected.UseVisualStyleBackColor = True
        '
        'tbEmailAddress
        '
        Me.tbEmailAddress.Location = New System.Drawing.Point(193, 94)
        Me.tbEmailAddress.Name = "tbEmailAddress"
        Me.tbEmailAddress.Size = New System.Drawing.Size(215, 20)
        Me.tbEmailAddress.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(193, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Add Email Address"
        '
        'cmdAddEmail
        '
        Me.cmdAddEmail.Location = New System.Drawing.Point(333, 120)
        Me.cmdAddEmail.Name = "cmdAddEmail"
        Me.cmdAddEmail.Size = New System.Drawing.Size(75, 23)
        Me.cmdAddEmail.TabIndex = 7
        Me.cmdAddEmail.Text = "Add"
        Me.cmdAddEmail.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(193, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Add SMS Numbers"
        '
        'tbPhoneNumbers
        '
        Me.tbPhoneNumbers.Location = New System.Drawing.Point(196, 196)
        Me.tbPhoneNumbers.MaxLength = 10
        Me.tbPhoneNumbers.Name = "tbPhoneNumbers"
        Me.tbPhoneNumbers.Size = New System.Drawing.Size(69, 20)
        Me.tbPhoneNumbers.TabIndex = 9
        Me.tbPhoneNumbers.Text = "5555555555"
        '
        'cbSMSProviders
        '
        Me.cbSMSProviders.FormattingEnabled = True
        Me.cbSMSProviders.Location = New System.Drawing.Point(271, 196)
        Me.cbSMSProviders.Name = "cbSMSProviders"
        Me.cbSMSProviders.Size = New System.Drawing.Size(137, 21)
        Me.cbSMSProviders.TabIndex = 10
        '
        'cmdAddSMSAddress
        '
        Me.cmdAddSMSAddress.Location = New System.Drawing.Point(333, 223)
        Me.cmdAddSMSAddress.Name = "cmdAddSMSAddress"
        Me.cmdAddSMSAddress.Size = New System.Drawing.Size(75, 23)
        Me.cmdAddSMSAddress.TabIndex = 11
        Me.cmdAddSMSAddress.Text = "Add"
        Me.cmdAddSMSAddress.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.contact
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(82, 61)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'frmEmailRecipients
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.cmdAddSMSAddress)
        Me.Controls.Add(Me.cbSMSProviders)
        Me.Controls.Add(Me.tbPhoneNumbers)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdAddEmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbEmailAddress)
        Me.Controls.Add(Me.cmdRemoveSelected)
        Me.Controls.Add(Me.lbEmailRecipients)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmailRecipients"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup Email / SMS Recipient's"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbEmailRecipients As System.Windows.Forms.ListBox
    Friend WithEvents cmdRemoveSelected As System.Windows.Forms.Button
    Friend WithEvents tbEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdAddEmail As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbPhoneNumbers As System.Windows.Forms.TextBox
    Friend WithEvents cbSMSProviders As System.Windows.Forms.ComboBox
    Friend WithEvents cmdAddSMSAddress As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As System.Data.DataSet
End Class
