''' <summary>
''' Answers the program's modal dialogs and message boxes from inside their own message loop, and
''' starts the update-server stand-in.
''' </summary>
Module Helpers

    ''' <summary>The program's folder, which holds the shipped Email and Waves folders.</summary>
    Public ReadOnly ProgramFolder As String = Path.GetDirectoryName(GetType(frmMain).Assembly.Location)

    ''' <summary>
    ''' Resets the settings and points My.Application.Info at StationAlert.exe, as when the program
    ''' runs: the tests run in the runner's own AppDomain (-appdomains denied), whose entry assembly,
    ''' which Info would follow, is the runner.
    ''' </summary>
    Public Sub ResetProgram()
        GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(My.Application, New ApplicationServices.AssemblyInfo(GetType(frmMain).Assembly))
        My.Settings.Reset()
    End Sub

    ''' <summary>
    ''' Runs click, then act on the dialog of type T that it shows; act must close it.
    ''' </summary>
    Public Sub Answer(Of T As Form)(ByVal click As Action, ByVal act As Action(Of T))
        Assert.Equal(1, Answered(click, Function(f) TypeOf f Is T, Sub(f) act(CType(f, T))))
    End Sub

    ''' <summary>Opens Options, presses button and runs act on the dialog of type T that it shows.</summary>
    Public Sub FromOptions(Of T As Form)(ByVal button As Func(Of frmOptions, Button), ByVal act As Action(Of T))
        Using options As New frmOptions
            options.Show()
            Answer(Of T)(Sub() button(options).PerformClick(), act)
        End Using
    End Sub

    ''' <summary>Runs click and returns how many message boxes it showed, closing each.</summary>
    Public Function MessageBoxes(ByVal click As Action) As Integer
        Return Answered(click, Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.Close())
    End Function

    Private Function Answered(ByVal click As Action, ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form)) As Integer
        Dim seen As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Visible AndAlso match(f) AndAlso Not seen.Contains(f) Then
                                           seen.Add(f)
                                           act(f)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Stop()
        End Try
        Return seen.Count
    End Function

    ''' <summary>A port on 127.0.0.1 where nothing listens.</summary>
    Public Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Runs work while the update-server stand-in serves folder, as the program's web proxy.
    ''' </summary>
    Public Sub WithUpdateServer(ByVal folder As String, ByVal work As Action)
        Dim server As Net.Sockets.TcpListener = UpdateServer.UpdateServer.Start(folder, 0)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & CType(server.LocalEndpoint, Net.IPEndPoint).Port)
        Try
            work()
        Finally
            server.Stop()
        End Try
    End Sub

End Module
