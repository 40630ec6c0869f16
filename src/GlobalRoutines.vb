Option Strict Off
Option Explicit On

''' <summary>
''' Routines the forms share: waits that keep the window answering, sound, the saved progressive
''' counts and the random draw.
''' </summary>
Module GlobalRoutines
    Public mobjDevice As Microsoft.DirectX.DirectSound.Device

    ''' <summary>
    ''' Waits the given milliseconds while messages are still handled, so timers, the count-ups
    ''' and the Space key (bPayNow) keep running.
    ''' </summary>
    Sub delay(ByVal ms As Long)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    Sub Timerseconds(ByVal seconds As Integer)
        delay(seconds * 1000L)
    End Sub

    ''' <summary>
    ''' Mono plays through ALSA, and with no sound card its player never returns, so sound is
    ''' played only where a card is present.
    ''' </summary>
    Private ReadOnly bSoundCard As Boolean = Environment.OSVersion.Platform <> PlatformID.Unix OrElse IO.Directory.Exists("/dev/snd")

    ''' <summary>
    ''' Plays a sound file beside the program without waiting. A missing file or sound card is
    ''' ignored: the game goes on silent.
    ''' </summary>
    Sub PlaySound(ByVal file As String)
        Dim path As String = IO.Path.Combine(My.Application.Info.DirectoryPath, file)
        If Not bSoundCard OrElse Not IO.File.Exists(path) Then Exit Sub
        Try
            My.Computer.Audio.Play(path, AudioPlayMode.Background)
        Catch
        End Try
    End Sub

    Sub PlayMidi(ByVal file As String)
        If bSoundEnabled Then PlaySound(file)
    End Sub

    Sub StopMidi()
        Try
            My.Computer.Audio.Stop()
        Catch
        End Try
    End Sub

    Sub LoadProgressive()
        dNKenoProgressiveCount = My.Settings.dNKenoProgressiveCount
        dSBKenoProgressiveCount = My.Settings.dSBKenoProgressiveCount
        dLPokerProgressiveCount = My.Settings.dLPokerProgressiveCount
        dDWPokerProgressiveCount = My.Settings.dDWPokerProgressiveCount
        dLsPokerProgressiveCount = My.Settings.dLsPokerProgressiveCount
    End Sub

    Sub BackupProgressive()
        My.Settings.dNKenoProgressiveCount = dNKenoProgressiveCount
        My.Settings.dSBKenoProgressiveCount = dSBKenoProgressiveCount
        My.Settings.dLPokerProgressiveCount = dLPokerProgressiveCount
        My.Settings.dDWPokerProgressiveCount = dDWPokerProgressiveCount
        My.Settings.dLsPokerProgressiveCount = dLsPokerProgressiveCount
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Puts the numbers 0 to 79 in a random order into iDrawNumbers.
    ''' </summary>
    Sub GenerateNumbers()
        Shuffle(iDrawNumbers)
    End Sub

    Sub GenerateNumbersA()
        Shuffle(iDrawNumbersA)
    End Sub

    Private Sub Shuffle(ByVal numbers() As Integer)
        Dim i, j, temp As Integer
        Static bSeeded As Boolean
        If Not bSeeded Then Randomize()
        bSeeded = True
        For i = 0 To 79
            numbers(i) = i
        Next
        For i = 79 To 1 Step -1
            j = Int((i + 1) * Rnd())
            temp = numbers(i)
            numbers(i) = numbers(j)
            numbers(j) = temp
        Next
    End Sub
End Module
