''' <summary>
''' Plays one of three WAV files in the background, but only while the sound menu item on Form1 is
''' checked. The names are relative paths. Any playback error, such as a missing file, is caught and
''' ignored.
''' </summary>
Module ModSound
    Sub SpieleSoundTada()
        If Form1.MnuSound_an.Checked Then
            Try
                ' Background mode returns at once, and a new call stops any sound still playing.
                My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Sub SpieleSoundFrage()
        If Form1.MnuSound_an.Checked Then
            Try
                My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Sub SpieleSoundBlip()
        If Form1.MnuSound_an.Checked Then
            Try
                My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Module
