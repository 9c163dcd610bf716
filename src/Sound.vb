Module Sound

    ''' <summary>
    ''' Plays a wave file given relative to the program's folder, for example "Waves\alarm_3.wav".
    ''' </summary>
    Public Sub PlayWaveFile(ByVal WaveFile As String)
        Try
            ' Read here, so that a missing file is caught and logged rather than failing in the
            ' background player.
            My.Computer.Audio.Play(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(My.Application.Info.DirectoryPath & "\" & WaveFile)), AudioPlayMode.Background)
        Catch ex As Exception
            My.Application.Log.WriteEntry(ex.ToString, TraceEventType.Error, 69)
        End Try
    End Sub

End Module
