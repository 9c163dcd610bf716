''' <summary>
''' Opens Check For Updates against the local update server, which the program reaches as its web
''' proxy, and checks both the version rows and what the SMS update does to the local list.
''' CheckForUpdates opens the dialog from a new main window, runs an optional action in it, then
''' reads the core and SMS current and web versions and whether each update button is enabled. Tests
''' that replace SMSProviders.xml restore it in Finally.
''' </summary>
Public Class UpdateTests

    ''' <summary>The stand-in's own folder, whose versions are newer than the program and its list.</summary>
    Private ReadOnly NewerWeb As String = Path.Combine(ProgramFolder, "www")
    ''' <summary>
    ''' The shipped SMS list that the update overwrites; it is also copied into the temporary web
    ''' folder below.
    ''' </summary>
    Private ReadOnly LocalProviders As String = Path.Combine(ProgramFolder, "Email", "SMSProviders.xml")

    Public Sub New()
        ResetProgram()
    End Sub

    ''' <summary>Opens Check For Updates from the main window and reads its version rows.</summary>
    Private Function CheckForUpdates(Optional ByVal act As Action(Of frmWebUpdate) = Nothing) As Object()
        Dim rows As Object() = Nothing
        Using main As New frmMain
            Answer(Of frmWebUpdate)(AddressOf main.CheckForUpdatesToolStripMenuItem.PerformClick,
                                    Sub(f)
                                        ' act runs before the rows are read, so the rows show the
                                        ' dialog's state after it, such as after pressing an
                                        ' update button.
                                        If act IsNot Nothing Then act(f)
                                        rows = {f.lbCoreCurrentVerison.Text, f.lbCoreWebVerison.Text, f.cmdUpdateCore.Enabled,
                                                f.lbSMSCurrentVerison.Text, f.lbSMSWebVersion.Text, f.cmdUpdateSMSProviders.Enabled}
                                        f.OK_Button.PerformClick()
                                    End Sub)
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub NewerWebVersionsEnableTheUpdateButtons()
        Dim before As Date = Date.Now
        WithUpdateServer(NewerWeb, Sub() Assert.Equal(New Object() {"1.0.0.0", "1.1.0.0", True, "1.0.0.0", "1.1.0.0", True}, CheckForUpdates()))
        ' The check is expected to stamp LastCheckIn with the time it ran.
        Assert.InRange(My.Settings.LastCheckIn, before, Date.Now)
    End Sub

    <Fact>
    Public Sub EqualVersionsLeaveTheButtonsOffAndAVersionFileWithoutReleaseShowsError()
        Dim web As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(web, "StationAlert"))
        Try
            File.Copy(LocalProviders, Path.Combine(web, "StationAlert", "SMSProviders.xml"))
            Dim versionFile As String = Path.Combine(web, "StationAlert", "Version.xml")
            File.WriteAllText(versionFile, "<versions><Release><main>1</main><secondary>0</secondary><build>0</build><revision>0</revision></Release></versions>")
            WithUpdateServer(web, Sub() Assert.Equal(New Object() {"1.0.0.0", "1.0.0.0", False, "1.0.0.0", "1.0.0.0", False}, CheckForUpdates()))
            ' With only a Beta entry and no Release, the core web version, which is index 1 of the
            ' rows, is expected to read Error.
            File.WriteAllText(versionFile, "<versions><Beta><main>9</main><secondary>0</secondary><build>0</build><revision>0</revision></Beta></versions>")
            WithUpdateServer(web, Sub() Assert.Equal("Error", CheckForUpdates()(1)))
        Finally
            Directory.Delete(web, True)
        End Try
    End Sub

    <Fact>
    Public Sub AnUnreachableServerShowsErrorWithTheButtonsOffAndUpdateLeavesTheLocalList()
        Dim shipped As String = File.ReadAllText(LocalProviders)
        Dim unreachable As New Net.WebProxy("http://127.0.0.1:" & FreePort())
        ' A proxy on a port where nothing listens makes every request fail, so both web versions
        ' read Error and both buttons stay off.
        Net.WebRequest.DefaultWebProxy = unreachable
        Assert.Equal(New Object() {"1.0.0.0", "Error", False, "1.0.0.0", "Error", False}, CheckForUpdates())
        ' The server is gone by the time Update is pressed.
        WithUpdateServer(NewerWeb, Sub() CheckForUpdates(Sub(f)
                                                              ' Set after the check has already found newer
                                                              ' versions, so the SMS button is enabled but its
                                                              ' download fails.
                                                              Net.WebRequest.DefaultWebProxy = unreachable
                                                              f.cmdUpdateSMSProviders.PerformClick()
                                                          End Sub))
        Assert.Equal(shipped, File.ReadAllText(LocalProviders))
    End Sub

    <Fact>
    Public Sub UpdateSmsProvidersReplacesTheLocalList()
        Dim shipped As String = File.ReadAllText(LocalProviders)
        Try
            WithUpdateServer(NewerWeb, Sub() Assert.Equal(New Object() {"1.1.0.0", "1.1.0.0", False}, CheckForUpdates(Sub(f) f.cmdUpdateSMSProviders.PerformClick()).Skip(3).ToArray()))
            Dim providers As String() = Nothing
            My.Settings.EnableEmail = True
            FromOptions(Of frmEmailRecipients)(Function(o) o.cmdRecipients,
                                               Sub(f)
                                                   providers = f.cbSMSProviders.Items.Cast(Of Object).Select(Function(p) p.ToString()).ToArray()
                                                   f.Cancel_Button.PerformClick()
                                               End Sub)
            ' The recipients dialog is expected to read the replaced file, so a provider that
            ' appears only in the served list shows up.
            Assert.Contains("Cricket", providers)
        Finally
            ' Restores the shipped list, which other tests compare against.
            File.WriteAllText(LocalProviders, shipped)
        End Try
    End Sub

End Class
