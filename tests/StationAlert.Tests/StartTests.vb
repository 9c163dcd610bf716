Imports System.Reflection

Public Class StartTests

    Public Sub New()
        ResetProgram()
    End Sub

    <Fact>
    Public Sub StartsOnTheMainWindowWhoseMenuOpensEachDialog()
        ' Invokes the application framework's protected OnCreateMainForm, as startup does, so that
        ' MainForm becomes the form the project names; assigning it to a frmMain variable fails if
        ' it is any other form.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(My.Application, Nothing)
        Dim main As frmMain = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(My.Application)
        main.Show()
        Answer(Of frmOptions)(AddressOf main.OptionsToolStripMenuItem.PerformClick, Sub(f) f.Cancel_Button.PerformClick())
        ' The update check goes through the proxy to the local server serving the shipped www
        ' folder, so the dialog gets its answers without any outside request.
        WithUpdateServer(Path.Combine(ProgramFolder, "www"), Sub() Answer(Of frmWebUpdate)(AddressOf main.CheckForUpdatesToolStripMenuItem.PerformClick, Sub(f) f.OK_Button.PerformClick()))
        Answer(Of frmAbout)(AddressOf main.AboutToolStripMenuItem.PerformClick, Sub(f) f.OKButton.PerformClick())
        main.ExitToolStripMenuItem.PerformClick()
        ' Close on a shown non-modal form disposes it.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblysTexts()
        Dim texts As String() = Nothing
        Using main As New frmMain
            Answer(Of frmAbout)(AddressOf main.AboutToolStripMenuItem.PerformClick,
                                Sub(f)
                                    texts = {f.Text, f.LabelProductName.Text, f.LabelVersion.Text, f.LabelCopyright.Text, f.LabelCompanyName.Text, f.TextBoxDescription.Text}
                                    f.OKButton.PerformClick()
                                End Sub)
        End Using
        ' The dialog's title and labels are expected to carry the program assembly's own texts,
        ' which ResetProgram points My.Application.Info at.
        Assert.Equal({"About Station Alert", "StationAlert", "Version 1.0.0.0", "Copyright © StationAlert Developers 2026", "StationAlert Developers",
                      "Keeps a fire station's alert settings: alarm sound, e-mail and SMS recipients, relays and auto-start."}, texts)
    End Sub

    <Fact>
    Public Sub PlayPlaysTheChosenShippedWaveFile()
        ' Any error that PlayWaveFile catches goes to the application log, so a listener on its
        ' trace source collects it in this writer.
        Dim log As New StringWriter
        Dim listener As New TextWriterTraceListener(log)
        My.Application.Log.TraceSource.Listeners.Add(listener)
        Try
            Using options As New frmOptions
                options.Show()
                options.cbWaveFile.SelectedItem = "alarm_3.wav"
                options.cmdPlay.PerformClick()
                ' Flush pushes buffered entries into the writer before it is read.
                listener.Flush()
                Assert.Equal("", log.ToString())
                ' A wave file that isn't shipped is logged, which the check above relies on.
                options.cbWaveFile.SelectedIndex = options.cbWaveFile.Items.Add("missing.wav")
                ' Items.Add returned the new index, so the added name is now selected and Play
                ' reads a file that isn't there; the logged exception text names its path.
                options.cmdPlay.PerformClick()
                listener.Flush()
                Assert.Contains("missing.wav", log.ToString())
            End Using
        Finally
            ' Removed in Finally so the shared trace source stops writing into this test's writer.
            My.Application.Log.TraceSource.Listeners.Remove(listener)
        End Try
    End Sub

    <Fact>
    Public Sub RelaySetupSavesEachRelaysOwnSettings()
        Dim shown1 As Object() = Nothing, shown2 As Object() = Nothing
        Using options As New frmOptions
            options.Show()
            Answer(Of frmRelay)(AddressOf options.cmdRelay1Setup.PerformClick,
                                Sub(f)
                                    f.cbComPort.Text = "/dev/ttyS1"
                                    f.nudLenth.Value = 500
                                    f.nudRepets.Value = 3
                                    f.nudBetween.Value = 250
                                    f.OK_Button.PerformClick()
                                End Sub)
            ' Reload rereads the saved store, so the dialog opened next shows what OK saved to
            ' disk.
            My.Settings.Reload()
            Answer(Of frmRelay)(AddressOf options.cmdRelay1Setup.PerformClick,
                                Sub(f)
                                    shown1 = {f.Text, f.cbComPort.Text, f.nudLenth.Value, f.nudRepets.Value, f.nudBetween.Value}
                                    f.nudLenth.Value = 9
                                    ' Cancelled, so the Lenth of 9 is never saved, as the last
                                    ' assert shows.
                                    f.Cancel_Button.PerformClick()
                                End Sub)
            Answer(Of frmRelay)(AddressOf options.cmdRelay2Setup.PerformClick,
                                Sub(f)
                                    shown2 = {f.Text, f.cbComPort.Text, f.nudLenth.Value, f.nudRepets.Value, f.nudBetween.Value}
                                    f.Cancel_Button.PerformClick()
                                End Sub)
        End Using
        ' Spinner values are Decimal, hence 500D; the title joins WitchRelay and " Setup".
        Assert.Equal(New Object() {"Relay 1 Setup", "/dev/ttyS1", 500D, 3D, 250D}, shown1)
        ' Relay 2 keeps its own empty settings, because each dialog builds its setting names from
        ' its own WitchRelay.
        Assert.Equal(New Object() {"Relay 2 Setup", "", 0D, 0D, 0D}, shown2)
        Assert.Equal(500, My.Settings.Relay1Lenth)
    End Sub

End Class
