Imports System.Net.Sockets

Public Class EmailTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts from reset settings with
    ''' e-mail enabled; the Options buttons for the e-mail dialogs need this, because PerformClick
    ''' does nothing on a disabled button.
    ''' </summary>
    Public Sub New()
        ResetProgram()
        My.Settings.EnableEmail = True
    End Sub

    <Fact>
    Public Sub ServerSetupShowsTheStoredServerFillsPresetsAndOkSaves()
        My.Settings.SMTPServerAddress = "mail.example.com"
        My.Settings.SMTPPort = 2525
        My.Settings.EmailFromAddress = "station@example.com"
        My.Settings.EMailUserName = "station"
        My.Settings.EmailProvider = "AOL"
        My.Settings.SSLFlag = True
        My.Settings.EmailPassword = "secret"
        ' Each array records the dialog at one step, so the asserts can run after the dialog has
        ' closed.
        Dim shown As Object() = Nothing, preset As Object() = Nothing, custom As String = Nothing
        FromOptions(Of frmEmailServerSetup)(Function(o) o.cmdEmailServerSetup,
                                            Sub(f)
                                                shown = {f.tbServerAddress.Text, f.tbServerPort.Text, f.tbFromAddress.Text, f.tbUserName.Text, f.cbEmailProvider.SelectedItem, f.cbUseSSL.Checked}
                                                ' Choosing a preset provider is expected to
                                                ' overwrite the server, port and SSL with the
                                                ' provider's own values, as the second assert
                                                ' records.
                                                f.cbEmailProvider.SelectedItem = "Yahoo"
                                                preset = {f.tbServerAddress.Text, f.tbServerPort.Text, f.cbUseSSL.Checked}
                                                f.tbServerAddress.Text = "smtp.example.org"
                                                ' Switching to Custom afterwards is expected to keep
                                                ' the server just typed instead of refilling it.
                                                f.cbEmailProvider.SelectedItem = "Custom"
                                                custom = f.tbServerAddress.Text
                                                f.OK_Button.PerformClick()
                                            End Sub)
        FromOptions(Of frmEmailServerSetup)(Function(o) o.cmdEmailServerSetup,
                                            Sub(f)
                                                f.tbServerAddress.Text = "cancelled.example.org"
                                                f.Cancel_Button.PerformClick()
                                            End Sub)
        Assert.Equal(New Object() {"mail.example.com", "2525", "station@example.com", "station", "AOL", True}, shown)
        Assert.Equal(New Object() {"smtp.mail.yahoo.com", "25", False}, preset)
        Assert.Equal("smtp.example.org", custom)
        ' Reload rereads the saved store, so the assert sees only what Save wrote: the port typed
        ' as the text "25" comes back as the integer 25, and the password, never edited in the
        ' dialog, comes back unchanged.
        My.Settings.Reload()
        Assert.Equal(New Object() {"smtp.example.org", 25, "Custom", False, "secret"},
                     {My.Settings.SMTPServerAddress, My.Settings.SMTPPort, My.Settings.EmailProvider, My.Settings.SSLFlag, My.Settings.EmailPassword})
    End Sub

    <Fact>
    Public Sub TestEmailReachesTheSmtpStandIn()
        Dim port As Integer = FreePort()
        ' -u keeps Python's output unbuffered, so the server's printout of each received message
        ' reaches the redirected stdout, which is read after the process is killed.
        Dim smtp As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim statuses As New List(Of String)
        Try
            ' Polls up to 100 times at 100 ms, about ten seconds, until the server accepts a
            ' connection; if it never does, the loop simply ends and the sends below fail.
            For tries As Integer = 1 To 100
                Try
                    Using New TcpClient("127.0.0.1", port)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            My.Settings.SMTPServerAddress = "127.0.0.1"
            My.Settings.SMTPPort = port
            My.Settings.EmailFromAddress = "station@example.com"
            FromOptions(Of frmEmailServerSetup)(Function(o) o.cmdEmailServerSetup,
                                                Sub(f)
                                                    ' This press is made outside MessageBoxes, so any
                                                    ' message box here would block the test; with no To
                                                    ' address the press is expected only to set the
                                                    ' status.
                                                    f.cmdTestEmail.PerformClick()
                                                    statuses.Add(f.lbStatus.Text)
                                                    f.tbEmailToAddress.Text = "chief@example.com"
                                                    ' A successful send is expected to show no message
                                                    ' box, hence "0".
                                                    statuses.Add(MessageBoxes(AddressOf f.cmdTestEmail.PerformClick).ToString())
                                                    statuses.Add(f.lbStatus.Text)
                                                    f.Cancel_Button.PerformClick()
                                                End Sub)
        Finally
            ' Killed in Finally so the server never outlives a failing test; ReadToEnd below
            ' returns once the killed process's output pipe closes.
            smtp.Kill()
        End Try
        Assert.Equal({"Error - Sending Email - Please Check To Address", "0", "Email Was sent"}, statuses)
        Dim received As String = smtp.StandardOutput.ReadToEnd()
        Assert.Contains("To: chief@example.com", received)
        Assert.Contains("This is a test of the notification feature provided by StationAlert", received)
    End Sub

    <Fact>
    Public Sub TestEmailWithNoServerOrAMistypedAddressShowsTheErrorStatus()
        My.Settings.SMTPServerAddress = "127.0.0.1"
        ' FreePort's listener is already stopped, so nothing listens on this port and the
        ' connection is refused.
        My.Settings.SMTPPort = FreePort()
        My.Settings.EmailFromAddress = "station@example.com"
        Dim results As New List(Of Object)
        FromOptions(Of frmEmailServerSetup)(Function(o) o.cmdEmailServerSetup,
                                            Sub(f)
                                                ' An unreachable server and an address with no '@'
                                                ' are each expected to show one message box and the
                                                ' event-log status.
                                                For Each address As String In {"chief@example.com", "chief.example.com"}
                                                    f.tbEmailToAddress.Text = address
                                                    results.Add(MessageBoxes(AddressOf f.cmdTestEmail.PerformClick))
                                                    results.Add(f.lbStatus.Text)
                                                Next
                                                f.Cancel_Button.PerformClick()
                                            End Sub)
        Assert.Equal(New Object() {1, "Error - Sending Email - Please Check Even Log", 1, "Error - Sending Email - Please Check Even Log"}, results)
    End Sub

    <Fact>
    Public Sub RecipientsAreEditedCheckedAndOkStoresThem()
        ' Recipients are kept as one string with a colon after each address, the last one
        ' included; the dialog is expected to list the two entries with no empty third.
        My.Settings.EmailToAddress = "chief@example.com:5551234567@vtext.com:"
        Dim shown As String() = Nothing, boxes As New List(Of Integer)
        FromOptions(Of frmEmailRecipients)(Function(o) o.cmdRecipients,
                                           Sub(f)
                                               shown = f.lbEmailRecipients.Items.Cast(Of String).ToArray()
                                               ' An empty address and a malformed one each raise
                                               ' one box, and a valid one is added silently, giving
                                               ' 1, 1, 0.
                                               For Each address As String In {"", "chief.example.com", "crew@example.com"}
                                                   f.tbEmailAddress.Text = address
                                                   boxes.Add(MessageBoxes(AddressOf f.cmdAddEmail.PerformClick))
                                               Next
                                               ' A six-digit number and a number with no provider
                                               ' each raise a box; a ten-digit number with a
                                               ' provider is added silently as number@gateway,
                                               ' giving 1, 1, 0 again.
                                               For Each sms As String() In {({"555123", "T-Mobile"}), ({"5559876543", ""}), ({"5559876543", "T-Mobile"})}
                                                   f.tbPhoneNumbers.Text = sms(0)
                                                   f.cbSMSProviders.SelectedIndex = f.cbSMSProviders.FindStringExact(sms(1))
                                                   boxes.Add(MessageBoxes(AddressOf f.cmdAddSMSAddress.PerformClick))
                                               Next
                                               ' Removing the first entry leaves the stored SMS
                                               ' address first, followed by the additions in the
                                               ' order they were added.
                                               f.lbEmailRecipients.SelectedItem = "chief@example.com"
                                               f.cmdRemoveSelected.PerformClick()
                                               f.OK_Button.PerformClick()
                                           End Sub)
        ' Clearing the list and then cancelling must not save, so the stored string still equals
        ' what OK wrote.
        FromOptions(Of frmEmailRecipients)(Function(o) o.cmdRecipients,
                                           Sub(f)
                                               f.lbEmailRecipients.Items.Clear()
                                               f.Cancel_Button.PerformClick()
                                           End Sub)
        Assert.Equal({"chief@example.com", "5551234567@vtext.com"}, shown)
        Assert.Equal({1, 1, 0, 1, 1, 0}, boxes)
        Assert.Equal("5551234567@vtext.com:crew@example.com:5559876543@tmomail.net:", My.Settings.EmailToAddress)
    End Sub

End Class
