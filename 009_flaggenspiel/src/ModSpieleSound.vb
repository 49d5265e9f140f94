' Plays the game's sounds, each routine only when the MnuSound_An menu item on the default Form1
' instance is checked. The WAV files are named by relative path and played in the background, so
' each call returns at once. Any exception, such as a missing file, is caught and ignored, so the
' game stays silent rather than stopping.
Imports System.Media

Module ModSpieleSound

    Public Sub SpieleSoundFrage()
        Dim MyForm As Form1
        MyForm = Form1 ' Anderer Name: Form1   '


        If MyForm.MnuSound_An.Checked = True Then
            Try
                My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
            Catch excobj As Exception
            End Try
        End If
    End Sub


    Public Sub SpieleSoundTada()
        Dim MyForm As Form1
        MyForm = Form1 ' Anderer Name: Form1   '


        If MyForm.MnuSound_An.Checked = True Then
            Try
                My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
            Catch excobj As Exception
            End Try
        End If
    End Sub

    Public Sub SpieleSoundWhoosh()
        Dim MyForm As Form1
        MyForm = Form1 ' Anderer Name: Form1   '


        If MyForm.MnuSound_An.Checked = True Then
            Try
                My.Computer.Audio.Play("WHOOSH.WAV", AudioPlayMode.Background)
            Catch excobj As Exception
            End Try
        End If
    End Sub

    Public Sub SpieleSoundBeep()
        Dim MyForm As Form1
        MyForm = Form1 ' Anderer Name: Form1   '


        If MyForm.MnuSound_An.Checked = True Then
            Try
                ' Uses the system beep instead of a file, so this routine needs no WAV on disk.
                My.Computer.Audio.PlaySystemSound(SystemSounds.Beep)
            Catch excobj As Exception
            End Try
        End If
    End Sub

End Module
