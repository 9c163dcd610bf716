''' <summary>
''' Edits the SMTP settings used for outgoing notification email and lets the user send a test
''' message with them. Picking a provider in the combo box fills in preset server, port and SSL
''' values. Loading copies stored settings into the controls, and SaveSettings writes the controls
''' back to My.Settings. OK and the test button both save before acting, while Cancel closes without
''' writing anything, so edits made since loading are dropped.
''' </summary>
Public Class frmEmailServerSetup


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SaveSettings()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cbEmailProvider_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEmailProvider.SelectedValueChanged
        ' Selecteditem is read late-bound from sender and matched against the display strings
        ' below. An item matching none of them, or Custom, leaves the server, port and SSL fields
        ' exactly as they were.
        Dim selectedEmailProviderItem As Object = sender.Selecteditem
        Select Case selectedEmailProviderItem
            Case "Google(Gmail)"
                tbServerAddress.Text = "smtp.gmail.com"
                tbServerPort.Text = "587"
                cbUseSSL.Checked = True
            Case "Yahoo"
                tbServerAddress.Text = "smtp.mail.yahoo.com"
                tbServerPort.Text = "25"
                cbUseSSL.Checked = False
            Case "Yahoo Plus"
                tbServerAddress.Text = "plus.smtp.mail.yahoo.com"
                tbServerPort.Text = "465"
                cbUseSSL.Checked = True
            Case "Hotmail"
                tbServerAddress.Text = "smtp.live.com"
                tbServerPort.Text = "25"
                cbUseSSL.Checked = True
            Case "Live"
                tbServerAddress.Text = "smtp.live.com"
                tbServerPort.Text = "25"
                cbUseSSL.Checked = True
            Case "MSN"
                tbServerAddress.Text = "smtp.email.msn.com"
                tbServerPort.Text = "25"
                cbUseSSL.Checked = False
            Case "AOL"
                tbServerAddress.Text = "smtp.aol.com"
                tbServerPort.Text = "25"
                cbUseSSL.Checked = False
            Case "Netscape"
                tbServerAddress.Text = "smtp.isp.netscape.com"
                tbServerPort.Text = "25"
                cbUseSSL.Checked = True
            Case "Custom"

        End Select
    End Sub

    Private Sub frmEmailSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedItem raises SelectedValueChanged, which fills in that provider's preset
        ' server, port and SSL. The stored values are read after this line so they win.
        cbEmailProvider.SelectedItem = My.Settings.EmailProvider
        tbServerAddress.Text = My.Settings.SMTPServerAddress
        tbServerPort.Text = My.Settings.SMTPPort
        tbFromAddress.Text = My.Settings.EmailFromAddress
        tbUserName.Text = My.Settings.EMailUserName
        cbUseSSL.Checked = My.Settings.SSLFlag
    End Sub

    Private Sub SaveSettings()
        My.Settings.SMTPServerAddress = tbServerAddress.Text
        My.Settings.SMTPPort = tbServerPort.Text
        My.Settings.EmailFromAddress = tbFromAddress.Text
        My.Settings.EMailUserName = tbUserName.Text
        ' The provider is stored as the selected item itself, so the next load can reselect it and
        ' replay its preset before the saved values overwrite the fields.
        My.Settings.EmailProvider = cbEmailProvider.SelectedItem
        My.Settings.SSLFlag = cbUseSSL.Checked
        ' The stored password is replaced only when the box holds something other than this fixed
        ' text, so leaving the box at that text keeps the saved password.
        If tbPassword.Text <> "1397" Then
            My.Settings.EmailPassword = tbPassword.Text
        End If
        My.Settings.Save()
        ' Reload after Save rereads the persisted values, so later reads of My.Settings, as in the
        ' test send, see what was just written.
        My.Settings.Reload()
    End Sub

    Private Sub cmdTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestEmail.Click
        lbStatus.Text = "Sending Email"
        SaveSettings()
        ' Lets the status label repaint before the send call blocks the UI thread.
        My.Application.DoEvents()
        My.Settings.Save()
        My.Settings.Reload()
        ' The settings are already saved at this point, so an empty To address still keeps the
        ' edits but sends nothing.
        If tbEmailToAddress.Text = "" Then
            lbStatus.Text = "Error - Sending Email - Please Check To Address"
        Else
            ' Every server detail is read from My.Settings right after saving, so the test uses
            ' the values on screen. The exception is a password left at the fixed text, which
            ' falls back to the stored one.
            If StationAlert.SendEmail.SendEmailViaServer("This is a test of the notification feature provided by " & My.Application.Info.ProductName, tbEmailToAddress.Text, My.Settings.EmailPassword, My.Settings.EMailUserName, "", My.Settings.EmailFromAddress, My.Settings.SMTPServerAddress, My.Settings.SMTPPort, My.Settings.SSLFlag, My.Application.Info.ProductName & " Notification Test").Equals(True) Then
                lbStatus.Text = "Email Was sent"
            Else
                lbStatus.Text = "Error - Sending Email - Please Check Even Log"
            End If
            My.Application.DoEvents()
        End If
    End Sub

End Class
