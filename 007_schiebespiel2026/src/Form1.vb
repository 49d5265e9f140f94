''' <summary>
''' Sets up the window of a sliding-block game and routes its controls to a few shared routines.
''' Load puts the nine picture boxes Pic0 to Pic8 into AlleSteine, sets captions and tooltips, and
''' turns on KeyPreview. The new-game button and menu entry both call StarteSpiel, which resets the
''' move counter, clears booGesperrt, disables both start controls and then calls
''' LegePositionenFest. Clicks on Pic1 to Pic8 are passed on to SchiebeDenSteinInPosition only while
''' booGesperrt is False. Quitting and opening the guide each go through one shared routine.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' One ToolTip instance serves all four controls, so the timing and balloon settings made in
    ''' Load apply to every tip it shows.
    ''' </summary>
    Private Tipp As New ToolTip

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Stones enter AlleSteine in the order Pic0 to Pic8, and nothing here clears the
        ' collection first.
        AlleSteine.Add(Pic0)
        AlleSteine.Add(Pic1)
        AlleSteine.Add(Pic2)
        AlleSteine.Add(Pic3)
        AlleSteine.Add(Pic4)
        AlleSteine.Add(Pic5)
        AlleSteine.Add(Pic6)
        AlleSteine.Add(Pic7)
        AlleSteine.Add(Pic8)

        Me.Text = "Schiebespiel"
        ' The & marks in these captions make Alt+E and Alt+N keyboard shortcuts, and vbCrLf splits
        ' the hint over two lines.
        Me.CmdBeenden.Text = "B&eenden"
        Me.CmdNeuesSpiel.Text = "&Neues Spiel"
        Me.LblInfo.Text = "Klicke auf >Neues Spiel<" & vbCrLf & "um das Spiel zu beginnen!"
        Me.LblA.Text = "0"

        ' 5 Sekunden lang wird die Information angezeigt
        Tipp.AutoPopDelay = 5000
        ' Zwischen Mauszeiger auf Icon und Anzeige
        Tipp.InitialDelay = 1000
        ' Wenn ein Info-Kästchen schon mal aufgetaucht ist,
        ' verkürzt sich die Wartezeit auf 500 ms
        ' beim nächsten.
        Tipp.ReshowDelay = 500
        ' Aussehen des Tipp-Kästchens 
        Tipp.IsBalloon = True

        ' Infofenster nur zeigen, wenn Form aktiv
        Tipp.ShowAlways = False
        ' Zuweisung der Texte zu den Icons
        Tipp.SetToolTip(Me.CmdBeenden, "Das Spiel beenden")
        Tipp.SetToolTip(Me.CmdNeuesSpiel, "Das Schiebespiel beginnen")
        Tipp.SetToolTip(Me.PicAnleitung, "Klicken um die Spielanteitung im PDF-Format zu öffnen")
        Tipp.SetToolTip(Me.LblA, "Anzahl der Bewegungen")

        ' KeyPreview lets Form1_KeyDown see F1 even while a button or picture has focus. Without
        ' it, keys sent to a child control would not reach the form.
        Me.KeyPreview = True


    End Sub

    Private Sub CmdNeuesSpiel_Click(sender As Object, e As EventArgs) Handles CmdNeuesSpiel.Click
        StarteSpiel()
    End Sub

    Private Sub StarteSpiel()
        ' The counter and its label are reset together so that display and count both start at
        ' zero.
        intVersuche = 0
        Me.LblA.Text = "0"

        ' Clearing the lock is what lets the Pic click handlers forward moves again.
        booGesperrt = False

        ' Verhindern, dass das Spiel noch mal 
        ' unnötig gestartet wird
        Me.CmdNeuesSpiel.Enabled = False
        ' "Neues Spiel" darf jetzt im Menu ausfallen
        Me.MnuSpielNeues.Enabled = False

        ' LegePositionenFest runs last, after the counter, lock and start controls have been set.
        LegePositionenFest()

    End Sub

    ''' <summary>
    ''' Each handler passes its own fixed number, so a click on Pic5 forwards 5. While booGesperrt
    ''' is True the click is ignored. Only Pic1 to Pic8 have handlers in this class.
    ''' </summary>
    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(1)
        End If
    End Sub

    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(2)
        End If
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(3)
        End If
    End Sub

    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(4)
        End If
    End Sub

    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(5)
        End If
    End Sub

    Private Sub Pic6_Click(sender As Object, e As EventArgs) Handles Pic6.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(6)
        End If
    End Sub

    Private Sub Pic7_Click(sender As Object, e As EventArgs) Handles Pic7.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(7)
        End If
    End Sub

    Private Sub Pic8_Click(sender As Object, e As EventArgs) Handles Pic8.Click
        If Not booGesperrt Then
            SchiebeDenSteinInPosition(8)
        End If

    End Sub

    Private Sub MnuSpielNeues_Click(sender As Object, e As EventArgs) Handles MnuSpielNeues.Click
        StarteSpiel()
    End Sub

    ''' <summary>
    ''' Both the quit button and the quit menu entry end here, so either route asks for the same
    ''' confirmation.
    ''' </summary>
    Private Sub BeendeDasSpiel()
        Dim Text As String
        Dim Titel As String
        Dim Buttons As MessageBoxButtons
        Dim Icon As MessageBoxIcon
        Dim DefaultButton As MessageBoxDefaultButton
        Dim Results As DialogResult

        Text = "Bist Du sicher," & vbCrLf & "dass Du das Spiel beenden möchtest?"
        Titel = "Schiebespiel beenden"
        Buttons = MessageBoxButtons.YesNo
        ' Button2 is No, so pressing Enter keeps the game open.
        DefaultButton = MessageBoxDefaultButton.Button2
        Icon = MessageBoxIcon.Question
        Try
            ' The sound is optional: any exception from playing it is swallowed, so the question
            ' is still shown.
            My.Computer.Audio.Play("FRAGE.WAV")
        Catch ex As Exception

        End Try
        Results = MessageBox.Show(Text, Titel, Buttons,
                     Icon, DefaultButton)

        ' Only Yes closes the form; any other result leaves the game running.
        If Results = DialogResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub CmdBeenden_Click(sender As Object, e As EventArgs) Handles CmdBeenden.Click
        BeendeDasSpiel()
    End Sub

    Private Sub MnuSpielBeenden_Click(sender As Object, e As EventArgs) Handles MnuSpielBeenden.Click
        BeendeDasSpiel()
    End Sub

    Private Sub MnuInfoAllgemein_Click(sender As Object, e As EventArgs) Handles MnuInfoAllgemein.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub MnuInfoSpielanleitung_Click(sender As Object, e As EventArgs) Handles MnuInfoSpielanleitung.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub ZeigeSpielAnleitung()
        ' This is a relative path, so it is resolved against the process's current working
        ' directory.
        Dim pfad As String = "schiebespiel_2026.xps"

        Try
            ' Standard-Anzeigeprogramm öffnen
            Dim psi As New System.Diagnostics.ProcessStartInfo(pfad)
            ' With UseShellExecute, the shell opens the document in the program registered for its
            ' file type instead of trying to run it as an executable.
            psi.UseShellExecute = True
            System.Diagnostics.Process.Start(psi)

        Catch ex As Exception
            ' Fehlerbehandlung. Wenn die Datei nicht geöffnet werden kann, zeige eine Fehlermeldung an
            MessageBox.Show("Fehler:" & vbCrLf & ex.Message, "Schiebespiel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAnleitung_Click(sender As Object, e As EventArgs) Handles PicAnleitung.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' F1 is one of three routes to the guide, alongside the menu entry and PicAnleitung.
        If e.KeyCode = Keys.F1 Then
            ZeigeSpielAnleitung()
        End If
    End Sub
End Class
