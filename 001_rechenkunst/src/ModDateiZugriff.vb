Imports System.IO
Module ModDateiZugriff
    ''' ---------------------------------------------------------------------
    ''' ---- CODEBEREICH ZUM SPEICHERN DES LAUFENDEN SPIELSTANDES
    ''' ---------------------------------------------------------------------
    Public Sub SpeichereSpielstand()
        'Erzeugen eines SaveFileDialoges
        Using SpeichernDialog As SaveFileDialog = New SaveFileDialog
            'Einstellen des Dialogfensters
            SpeichernDialog.Title = "Spielstand speichern"
            ' The filter shows only .rec files, the same extension the open dialog uses.
            SpeichernDialog.Filter = "Spielstand-Rechenkunst (*.rec)|*.rec"
            'Standard-Speicherort festlegen
            SpeichernDialog.InitialDirectory = strPfadSpeicherOrt
            'Anzeigen des SpeicherDialoges
            Dim Antwort As DialogResult = SpeichernDialog.ShowDialog()
            ' Only OK writes the file. Cancel shows a message, and any other dialog result does
            ' nothing.
            If Antwort = DialogResult.OK Then
                ' Only IOException and UnauthorizedAccessException show a message. Any other
                ' exception ends the save with no message.
                Try
                    'Erzeugen eines Filestreams
                    Dim SpeicherStrom As FileStream = New FileStream(SpeichernDialog.FileName, FileMode.Create)
                    'Erzeugen eines StreamWriters
                    Dim SchreibStrom As StreamWriter = New StreamWriter(SpeicherStrom)
                    'Was wird gespeichert?
                    Dim intAnzahlListenEintraege As Integer = Form1.LstSpiel.Items.Count - 1
                    'Schreiben der Daten
                    For intZahl As Integer = 0 To intAnzahlListenEintraege
                        ' FileMode.Create overwrites an existing file. Items are written in list
                        ' order, so the header stays on the first line.
                        SchreibStrom.WriteLine(Form1.LstSpiel.Items(intZahl))
                    Next
                    'Stream schließen
                    SchreibStrom.Close()
                Catch Err As IOException
                    MessageBox.Show("Fehler: " & vbCrLf & _
                                    "Fehler beim Speichern der Datei.", _
                                    "Rechenkünstler", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                Catch Err As UnauthorizedAccessException
                    MessageBox.Show("Zugriff verweigert: " & Err.Message, _
                                    "Rechenkünstler", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                Catch ex As Exception

                End Try
            ElseIf Antwort = DialogResult.Cancel Then
                MessageBox.Show("Fehler: " & vbCrLf & _
                                "Das Speichern der Datei wurde abgebrochen!", _
                                "Rechenkünstler", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End If
        End Using
    End Sub

    ''' ---------------------------------------------------------------------
    ''' ---- CODEBEREICH ZUM LADEN DES GESPEICHERTEN SPIELSTANDES
    ''' ---------------------------------------------------------------------
    Public Sub OeffneSpielstand()
        'Erzeugen eines OpenFileDialoges
        Using OeffnenDialog As OpenFileDialog = New OpenFileDialog
            'Konfiguration des Dialoges
            OeffnenDialog.Title = "Datei auswählen"
            OeffnenDialog.Filter = _
            "Spielstand-Rechenkunst (*.rec)|*.rec"
            'Standard-Speicherort festlegen
            OeffnenDialog.InitialDirectory = strPfadSpeicherOrt
            ' Only one file can be chosen, because LeseDatenAusDatei takes a single path.
            OeffnenDialog.Multiselect = False
            'Anzeigen des OpenFileDialoges
            Dim Antwort As DialogResult = OeffnenDialog.ShowDialog()
            If Antwort = DialogResult.OK Then
                ' The FileStream in LeseDatenAusDatei is opened outside its own Try, so an
                ' IOException from opening the file is caught here.
                Try
                    'Aufruf der Lademethode
                    LeseDatenAusDatei(OeffnenDialog.FileName)
                Catch Err As IOException
                    MessageBox.Show("Fehler: " & vbCrLf & _
                                    "Fehler beim Lesen der Datei.", _
                                    "Rechenkünstler", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                End Try
            ElseIf Antwort = DialogResult.Cancel Then
                MessageBox.Show("Fehler: " & vbCrLf & _
                                "Das Speichern der Datei wurde abgebrochen!", _
                                "Rechenkünstler", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Clears LstSpiel and refills it with one item per file line. GeladenerSpielstand is called
    ''' even if reading stopped with an error, so a partly read list still goes through the header
    ''' check.
    ''' </summary>
    Public Sub LeseDatenAusDatei(ByVal strPfadMitDatei As String)
        'Erzeugen eines Filestreams
        Dim LeseStrom As FileStream = New FileStream(strPfadMitDatei, FileMode.Open)
        'Erzeugen eines StreamReaders
        Dim StromLeser As StreamReader = New StreamReader(LeseStrom)
        With Form1
            'Lokale ListBox leeren
            .LstSpiel.Items.Clear()
            Try
                ' Peek returns -1 at end of stream, so an empty file leaves the list empty.
                Do While StromLeser.Peek() <> -1
                    .LstSpiel.Items.Add(StromLeser.ReadLine())
                Loop
                'Stream schließen
                StromLeser.Close()
            Catch Ex As Exception
                MessageBox.Show("Fehler:" & vbCrLf & _
                                Ex.Message, _
                                "Rechenkünstler", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End Try
        End With
        'Spielstand laden
        Call GeladenerSpielstand()
    End Sub

    ''' <summary>
    ''' Checks the list read from the file, then applies round and total to the form and rebuilds
    ''' the number board.
    ''' </summary>
    Private Sub GeladenerSpielstand()
        With Form1
            'Wenn der Header nicht verändert wurde, dann kann es ein gültiger Spielstand sein
            'Laden des alten Spielstandes
            If .LstSpiel.Items.Count < 3 Then
                ' A list of fewer than three lines (header, round, total) is rejected.
                MessageBox.Show("Fehler:" & vbCrLf & _
                "Die Datei konnte nicht geladen werden.", _
                "Rechenkünstler", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
                Exit Sub
            End If
            'Testen auf einen gültigen Spielstand
            Dim strKopfZeile As String
            strKopfZeile = .LstSpiel.Items.Item(0)
            ' The header must equal "kunst", or loading stops before any game variable is changed.
            If strKopfZeile <> "kunst" Then
                MessageBox.Show("Die geladene Datei enthält" & vbCrLf &
                                "keinen gültigen Spielstand.", _
                                "Rechenkünstler", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Items 1 and 2 are converted to numbers on assignment. A line that is no number stops
            ' the loading.
            Try
                'Übergabe der Runde
                intSpielRunde = .LstSpiel.Items.Item(1)
                'Übergabe des Gesamtergebnisses der abgeschlossenen Spiele
                intGesamtergebnis = .LstSpiel.Items.Item(2)
            Catch Err As Exception
                MessageBox.Show("Fehler beim Lesen der Datei", "Rechenkunst")
                'Laden abbrechen
                Exit Sub
            End Try
            'Übergabe an die Form
            .LblRu.Text = CStr(intSpielRunde)
            .LblAlle.Text = CStr(intGesamtergebnis)
            ' Naming, enabling and focusing the dice button lets the player continue straight away.
            .CmdWuerfeln.Text = "&Würfeln"
            .CmdWuerfeln.Enabled = True
            .CmdWuerfeln.Select()
            'Freigeben des benötigten Würfels
            Call WuerfelZuruecklegen()

            'Starte gespeichertes Spiel
            Call StarteGespeichert()
        End With
    End Sub

    ''' <summary>
    ''' The file holds no numbers, so the drawn numbers are chosen again at random. Their count is
    ''' 20 minus the round.
    ''' </summary>
    Private Sub StarteGespeichert()
        'Zähler für Schleife
        Dim Z As Integer
        'Zähler für Schleife
        Dim Y As Integer = 0
        With Form1
            'Lokale ListBox leeren
            .LstZahlen.Items.Clear()
            '-------------------------------------------
            'Alle Zahlen wieder verfügbar machen
            '-------------------------------------------
            For Z = 0 To 100
                ' Indices 0 to 100 are reset, so booBereitsGezogen needs at least 101 entries.
                booBereitsGezogen(Z) = False
            Next
            '-------------------------------------------
            '---------------------------
            'Textbox löschen
            '---------------------------
            For Z = 0 To 19
                ' The board has 20 boxes, indices 0 to 19.
                AlleZahlen(Z).Text = ""
            Next
            '---------------------------
            '-------------------------------------------
            'Bereits gezogene Zahlen ermitteln
            '-------------------------------------------
            MsgBox("ansehen")
            ' Zufallszahl skips numbers already marked, so each pass marks a new number.
            ' Random.Next excludes 100, so only 1 to 99 can be drawn. Example: round 5 marks 15
            ' numbers.
            Do
                'Die Zufallszahl wird als Index des Arrays verwendet
                'und als bereits gezogen markiert
                booBereitsGezogen(Zufallszahl(1, 100)) = True
                ' Do...Loop Until runs at least once, so a round of 20 or more still marks one
                ' number.
                Y += 1
            Loop Until Y >= 20 - intSpielRunde
            '-------------------------------------------

            '-------------------------------------------
            'Bereits gezogene Zahlen in die ListBox eintragen
            '-------------------------------------------
            'Hierbei werden die Werte 'nur' in die ListBox sortiert geschrieben
            For Z = 1 To 100
                ' Scanning 1 to 100 in order fills LstZahlen in ascending order.
                If booBereitsGezogen(Z) = True Then
                    .LstZahlen.Items.Add(Z.ToString)
                End If
            Next
            '-------------------------------------------------------------
            'Daten aus der ListBox in die TextBox's des Zahlen-Arrays
            'schreiben
            '-------------------------------------------------------------
            For Z = 0 To .LstZahlen.Items.Count - 1
                ' The list count equals the numbers marked above, so it fits the 20 boxes while
                ' the round is not negative.
                AlleZahlen(Z).Text = .LstZahlen.Items(Z)
            Next

            '-----------------------------------------------------------
            'In AlleZahlen stehen jetzt die gezogenen Zahlen
            '-----------------------------------------------------------
            .LblInfo.Text = "Klicke auf > Würfeln <," & vbCrLf & _
            "um das gespeicherte Spiel zu beginnen."
        End With
        BonusZahlenBestimmen()
    End Sub


End Module
