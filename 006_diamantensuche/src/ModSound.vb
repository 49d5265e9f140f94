''' <summary>
''' Plays short WAV effects in the background, and only while Form1's MnuSound_An menu item is
''' checked.
''' </summary>
Module ModSound
    Sub SpieleSound_Frage()
        If Form1.MnuSound_An.Checked Then
            ' Any playback error, such as a WAV file missing from the working directory, is caught
            ' and ignored, so the game carries on silently.
            Try
                My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Sub SpieleSound_Whoosh()
        If Form1.MnuSound_An.Checked Then
            Try
                My.Computer.Audio.Play("WHOOSH.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Sub SpieleSound_Blip()
        If Form1.MnuSound_An.Checked Then
            Try
                My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Module
