' Plays the game's sound effects, each from a named WAV file, only while the MnuSound_an menu item
' on Form1 is checked. Playback runs in the background, so callers such as
' BerechneErgebnisSpielrunde continue at once.
Option Explicit On

Module ModSound

    ''' <summary>
    ''' Every routine repeats the same check, play and ignore pattern; only the file name differs.
    ''' </summary>
    Public Sub SpieleSound_Rattle()

        With Form1
            If .MnuSound_an.Checked Then
                ' Any playback error, such as a missing file, is caught and ignored, so a failed
                ' sound does not interrupt the game.
                Try

                    My.Computer.Audio.Play("RATTLE.WAV", AudioPlayMode.Background)

                Catch ex As Exception
                End Try
            End If
        End With

    End Sub 'Spiele Sound Rattle

    Public Sub SpieleSound_Frage()

        With Form1
            If .MnuSound_an.Checked Then
                Try

                    My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)

                Catch ex As Exception
                End Try
            End If
        End With

    End Sub 'Spiele Sound Frage

    Public Sub SpieleSound_Tada()

        With Form1
            If .MnuSound_an.Checked Then
                Try

                    My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)

                Catch ex As Exception
                End Try
            End If
        End With

    End Sub 'Spiele Sound Tada

    Public Sub SpieleSound_Fehler()

        With Form1
            If .MnuSound_an.Checked Then
                Try

                    My.Computer.Audio.Play("FEHLER.WAV", AudioPlayMode.Background)

                Catch ex As Exception
                End Try
            End If
        End With

    End Sub 'Spiele Sound Fehler

    Public Sub SpieleSound_Blip()

        With Form1
            If .MnuSound_an.Checked Then
                Try

                    My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)

                Catch ex As Exception
                End Try
            End If
        End With

    End Sub 'Spiele Sound Blip

End Module
