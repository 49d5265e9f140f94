''' <summary>
''' Plays short WAV sounds for game events, but only while Form1's sound menu entry is checked. Each
''' method has the same shape: check the menu, start the file in the background and ignore any
''' error, so a missing file only means silence.
''' </summary>
Module ModSound

    Public Sub SpieleSound_Frage()
        Dim frm As Form1 = quiz.Form1
        If frm.MnuSound_An.Checked = True Then
            ' The name is relative, so the file is looked up in the current working directory;
            ' Background mode returns at once.
            Try : My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
        frm = Nothing
    End Sub

    Public Sub SpieleSound_Blipp()
        Dim frm As Form1 = quiz.Form1
        If frm.MnuSound_An.Checked = True Then
            Try : My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
        frm = Nothing
    End Sub

    Public Sub SpieleSound_Tada()
        Dim frm As Form1 = quiz.Form1
        If frm.MnuSound_An.Checked = True Then
            Try : My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
        frm = Nothing
    End Sub

    Public Sub SpieleSound_Fehler()
        Dim frm As Form1 = quiz.Form1
        If frm.MnuSound_An.Checked = True Then
            Try : My.Computer.Audio.Play("FEHLER.WAV", AudioPlayMode.Background)
            Catch ex As Exception
            End Try
        End If
        frm = Nothing
    End Sub

End Module
