''' <summary>
''' Options dialog that copies stored settings into its controls on load and writes them back when
''' OK is pressed. Cancel saves My.Settings without reading the controls, so only changes made
''' directly to the settings (the startup flag set by the enable and disable buttons) persist. Those
''' buttons register or unregister the application through RegWork and then refresh their own
''' enabled state. The sound and email checkboxes enable their dependent controls both on load and
''' on change. Server, recipient and relay setup open separate modal dialogs.
''' </summary>
Public Class frmOptions


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with ties going to the even
        ' value, so 2.5 would store 2.
        My.Settings.Repeats = Convert.ToInt32(nudRepeats.Value)
        If cbWaveFile.SelectedItem IsNot Nothing Then My.Settings.WaveFile = cbWaveFile.SelectedItem.ToString
        My.Settings.EnabledSound = cbEnableSound.Checked
        My.Settings.EnableEmail = cbEnableEmail.Checked
        My.Settings.EnableReplay1 = cbEnableRelay1.Checked
        My.Settings.eNableReplay2 = cbEnableRelay2.Checked
        My.Settings.Save()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nudRepeats.Value = My.Settings.Repeats
        ' A stored name that is not in the list leaves the combo with no selection; OK then keeps it.
        cbWaveFile.SelectedItem = My.Settings.WaveFile
        ' Sets the startup buttons before the flags below, so only the action opposite to the
        ' stored startup state is clickable.
        LoadSettings()
        cbEnableSound.Checked = My.Settings.EnabledSound
        cbEnableEmail.Checked = My.Settings.EnableEmail
        cbEnableRelay1.Checked = My.Settings.EnableReplay1
        cbEnableRelay2.Checked = My.Settings.eNableReplay2
        ' CheckedChanged fires only when the value actually changes. The lines below set the
        ' dependent controls directly so they are right even when a stored flag equals the
        ' designer default.
        cmdEmailServerSetup.Enabled = cbEnableEmail.Checked
        cmdRecipients.Enabled = cbEnableEmail.Checked
        gbRepeats.Enabled = cbEnableSound.Checked
        gbWaveFile.Enabled = cbEnableSound.Checked
    End Sub
    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        ' The relative "Waves\" folder resolves against the process's current directory, not
        ' necessarily the executable's.
        If cbWaveFile.SelectedItem IsNot Nothing Then Sound.PlayWaveFile("Waves\" & cbWaveFile.SelectedItem.ToString)
    End Sub

    Private Sub cmdEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnable.Click
        ' The install call's return value becomes the stored startup state. LoadSettings then
        ' swaps which button is enabled.
        My.Settings.Startup = RegWork.StartUpInstall(My.Application.Info.ProductName, My.Application.Info.DirectoryPath & "\StationAlert.exe", False)
        LoadSettings()
    End Sub
    Private Sub LoadSettings()
        ' Exactly one of the two buttons is enabled at a time.
        If My.Settings.Startup Then
            cmdEnable.Enabled = False
            cmdDisable.Enabled = True
        Else
            cmdEnable.Enabled = True
            cmdDisable.Enabled = False
        End If


    End Sub

    Private Sub cmdDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisable.Click
        ' Negated because a True return from uninstall means startup is now off.
        My.Settings.Startup = Not RegWork.StartUpUnInstall(My.Application.Info.ProductName, False)
        LoadSettings()
    End Sub

    Private Sub cbEnableSound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEnableSound.CheckedChanged
        gbRepeats.Enabled = cbEnableSound.Checked
        gbWaveFile.Enabled = cbEnableSound.Checked
    End Sub

    Private Sub cmdEmailServerSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmailServerSetup.Click
        ' Modal and its result is ignored. Anything it stores is saved by that form, not by OK
        ' here.
        Dim _Frm As New frmEmailServerSetup
        _Frm.ShowDialog()
    End Sub

    Private Sub cmdRecipients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecipients.Click
        Dim _Frm As New frmEmailRecipients
        _Frm.ShowDialog()
    End Sub

    Private Sub cbEnableEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEnableEmail.CheckedChanged
        cmdEmailServerSetup.Enabled = cbEnableEmail.Checked
        cmdRecipients.Enabled = cbEnableEmail.Checked
    End Sub

    Private Sub cmdRelay1Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelay1Setup.Click
        Dim _Frm As New frmRelay
        ' The same relay form serves both relays, told apart only by this label string.
        _Frm.WitchRelay = "Relay 1"
        _Frm.ShowDialog()
    End Sub

    Private Sub cmdRelay2Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelay2Setup.Click
        Dim _Frm As New frmRelay
        _Frm.WitchRelay = "Relay 2"
        _Frm.ShowDialog()
    End Sub
End Class
