Imports Microsoft.Win32

Public Class OptionsTests

    ''' <summary>
    ''' The per-user Run key; when auto-start is on, the tests expect a value named StationAlert
    ''' here that holds the program's quoted path.
    ''' </summary>
    Private Const RunKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"

    Public Sub New()
        ResetProgram()
    End Sub

    <Fact>
    Public Sub OptionsShowsTheStoredSoundAndEmailChoicesAndOkSavesThem()
        My.Settings.Repeats = 4
        My.Settings.WaveFile = "siren.wav"
        My.Settings.EnabledSound = False
        My.Settings.EnableEmail = True
        Dim shown As Object() = Nothing
        Using main As New frmMain
            Answer(Of frmOptions)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                                  Sub(f)
                                      ' nudRepeats.Value is a Decimal, hence 4D. With sound off,
                                      ' the repeats and wave-file groups are both expected to be
                                      ' disabled; with e-mail on, both e-mail buttons are expected
                                      ' to be enabled.
                                      shown = {f.nudRepeats.Value, f.cbWaveFile.SelectedItem, f.cbEnableSound.Checked, f.gbRepeats.Enabled, f.gbWaveFile.Enabled,
                                               f.cbEnableEmail.Checked, f.cmdEmailServerSetup.Enabled, f.cmdRecipients.Enabled}
                                      f.nudRepeats.Value = 7
                                      f.cbWaveFile.SelectedItem = "yelp.wav"
                                      f.cbEnableSound.Checked = True
                                      f.cbEnableEmail.Checked = False
                                      f.OK_Button.PerformClick()
                                  End Sub)
        End Using
        Assert.Equal(New Object() {4D, "siren.wav", False, False, False, True, True, True}, shown)
        ' Reload rereads the saved store, so the asserts see what OK wrote, including the repeats
        ' as the integer 7, rather than values left in memory.
        My.Settings.Reload()
        Assert.Equal(New Object() {7, "yelp.wav", True, False}, {My.Settings.Repeats, My.Settings.WaveFile, My.Settings.EnabledSound, My.Settings.EnableEmail})
    End Sub

    <Fact>
    Public Sub CancelLeavesTheSoundAndEmailChoices()
        Using main As New frmMain
            Answer(Of frmOptions)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                                  Sub(f)
                                      f.nudRepeats.Value = 9
                                      f.cbWaveFile.SelectedItem = "yelp.wav"
                                      f.cbEnableSound.Checked = False
                                      f.cbEnableEmail.Checked = True
                                      f.Cancel_Button.PerformClick()
                                  End Sub)
        End Using
        My.Settings.Reload()
        ' Cancel must leave the defaults that ResetProgram restored, not the edits made in the
        ' dialog.
        Assert.Equal(New Object() {1, "alarm_3.wav", True, False}, {My.Settings.Repeats, My.Settings.WaveFile, My.Settings.EnabledSound, My.Settings.EnableEmail})
    End Sub

    <Fact>
    Public Sub RelayEnableBoxesShowTheStoredFlagsAndOkSavesThem()
        My.Settings.EnableReplay1 = True
        My.Settings.eNableReplay2 = True
        Dim shown As Boolean() = Nothing
        Using main As New frmMain
            Answer(Of frmOptions)(AddressOf main.OptionsToolStripMenuItem.PerformClick,
                                  Sub(f)
                                      shown = {f.cbEnableRelay1.Checked, f.cbEnableRelay2.Checked}
                                      f.cbEnableRelay1.Checked = False
                                      f.cbEnableRelay2.Checked = False
                                      f.OK_Button.PerformClick()
                                  End Sub)
        End Using
        Assert.Equal({True, True}, shown)
        My.Settings.Reload()
        Assert.Equal({False, False}, {My.Settings.EnableReplay1, My.Settings.eNableReplay2})
    End Sub

    <Fact>
    Public Sub AStoredSoundNotInTheListIsKeptAndPlayWithNoSelectionDoesNothing()
        ' A stored wave name that the list doesn't hold leaves the list with no selection.
        My.Settings.WaveFile = "retired.wav"
        Using options As New frmOptions
            options.Show()
            ' Called directly, outside MessageBoxes, so a message box from Play with nothing
            ' selected would hang the test.
            options.cmdPlay.PerformClick()
            options.nudRepeats.Value = 3
            ' OK with no wave selected must keep the stored name while still saving the changed
            ' repeats.
            options.OK_Button.PerformClick()
        End Using
        My.Settings.Reload()
        Assert.Equal(New Object() {3, "retired.wav"}, {My.Settings.Repeats, My.Settings.WaveFile})
    End Sub

    <Fact>
    Public Sub AutoStartupEnableAndDisableWriteTheRunKeyAndKeepTheUnsavedChoices()
        ' Windows has this key; Mono's own registry store starts without it.
        Registry.CurrentUser.CreateSubKey(RunKey).Close()
        ' Driven without Answer, because Enable and Disable act at once and don't close the
        ' dialog.
        Using options As New frmOptions
            options.Show()
            ' Changed but not saved; Enable and Disable must leave this unsaved choice in the
            ' dialog.
            options.cbEnableSound.Checked = False
            options.cmdEnable.PerformClick()
            ' The expected value is the program folder joined with a backslash and the exe name,
            ' wrapped in double quotes.
            Assert.Equal(Chr(34) & ProgramFolder & "\StationAlert.exe" & Chr(34), Registry.CurrentUser.OpenSubKey(RunKey).GetValue("StationAlert"))
            ' Enable is expected to set Startup and swap the buttons, so that only Disable stays
            ' pressable.
            Assert.Equal({True, False, True, False}, {My.Settings.Startup, options.cmdEnable.Enabled, options.cmdDisable.Enabled, options.cbEnableSound.Checked})
            options.cmdDisable.PerformClick()
            ' GetValue returns Nothing for a missing value, so Disable is expected to delete the
            ' value, not blank it.
            Assert.Null(Registry.CurrentUser.OpenSubKey(RunKey).GetValue("StationAlert"))
            Assert.Equal({False, True, False, False}, {My.Settings.Startup, options.cmdEnable.Enabled, options.cmdDisable.Enabled, options.cbEnableSound.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub AutoStartupStaysOffWhenTheRunKeyIsMissing()
        ' Mono's own registry store, as it starts.
        Registry.CurrentUser.DeleteSubKeyTree(RunKey, False)
        ' With no Run key, Enable is expected to change nothing: Startup stays off and only Enable
        ' stays enabled.
        Using options As New frmOptions
            options.Show()
            options.cmdEnable.PerformClick()
            Assert.Equal({False, True, False}, {My.Settings.Startup, options.cmdEnable.Enabled, options.cmdDisable.Enabled})
        End Using
    End Sub

End Class
