''' <summary>
''' Plays one of four WAV sounds in the background, each only while Form1's MnuSound_an menu item is
''' checked, ignoring any playback error so the caller is never interrupted.
''' </summary>
Module ModSound

    '***********************************************************
    ' spielen sound 
    '***********************************************************

    Public Sub SpieleSoundTada()
        ' The checkmark is read on every call, so toggling the menu affects the next sound.
        If Form1.MnuSound_an.Checked = True Then
            Try
                ' The bare file name resolves against the current working directory, and
                ' Background mode returns at once.
                My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub SpieleSoundFrage()
        If Form1.MnuSound_an.Checked = True Then
            Try
                My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub SpieleSoundBlip()
        If Form1.MnuSound_an.Checked = True Then
            Try
                My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub SpieleSoundHop()
        If Form1.MnuSound_an.Checked = True Then
            Try
                My.Computer.Audio.Play("HOP.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub

End Module
