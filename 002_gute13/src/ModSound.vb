''' <summary>
''' Plays one of four WAV sounds, each from its own method, but only while Form1's sound menu item
''' is checked. Each method catches and ignores any exception from playback, so a missing or
''' unplayable file leaves the game silent rather than stopping it.
''' </summary>
Module ModSound
    Public Sub SpieleSound_Frage()
        'Schnipp oder Achtungssound
        With Form1
            If .MnuSound_An.Checked = True Then
                Try
                    ' The bare file name resolves against the current working directory, and
                    ' Background mode returns at once while cutting off any sound still playing.
                    My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub
    Public Sub SpieleSound_Tada()
        'Sound für Glückwunsch:
        With Form1
            If .MnuSound_An.Checked = True Then
                Try
                    My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub
    Public Sub SpieleSound_Fehler()
        'Sound für Fehler-Eingabe:
        With Form1
            If .MnuSound_An.Checked = True Then
                Try
                    My.Computer.Audio.Play("FEHLER.WAV", AudioPlayMode.Background)
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub
    Public Sub SpieleSound_Blip()
        'Blip-Sound:
        With Form1
            If .MnuSound_An.Checked = True Then
                Try
                    My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub
End Module
