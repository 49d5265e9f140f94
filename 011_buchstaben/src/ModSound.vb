''' <summary>
''' Plays one of two WAV files in the background only while Form1's sound menu item is checked; the
''' relative names resolve against the current directory, and playback errors are ignored.
''' </summary>
Module ModSound
    Public Sub SpieleSoundFrage()
        If Form1.MnuSound_An.Checked = True Then
            Try
                My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub 'SpieleSoundFrage

    Public Sub SpieleSoundTada()
        If Form1.MnuSound_An.Checked = True Then
            Try
                My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub 'SpieleSoundTada


End Module
