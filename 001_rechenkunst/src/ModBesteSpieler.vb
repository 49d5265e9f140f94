Imports System.IO
Module ModBesteSpieler

    Private strApplicationPath As String = Application.StartupPath      'Anwendungsordner

    Public strPfadSpeicherOrt As String        'Laufwerk bis cylafen

    Dim strOrdner As String             'Laufwerk:\cylafen
    Private strDateiBeste As String         'rechenkunst.bst
    ''' <summary>
    ''' Lowest score in the list, set by LeseDatenBesterSpieler; a result must exceed it to be
    ''' entered.
    ''' </summary>
    Public intKleinsterWert As Integer = 0 'als Daten könnten Spieler eingetragen werden?
    Public intGesamtergebnis As Integer = 0
    Public booNurAnsehen As Boolean = True
    Public NameSpieler As New ArrayList
    Public BesteWerte As New ArrayList

    ''' <summary>
    ''' Index i in both lists is row i. Calling this twice appends duplicates, but indices 0-4 stay
    ''' the same controls.
    ''' </summary>
    Public Sub iniArraysSpieler()

        With FrmBeste        'Daten aus Eigenschaften lesen
            NameSpieler.Add(.TxtSpieler0)
            NameSpieler.Add(.TxtSpieler1)
            NameSpieler.Add(.TxtSpieler2)
            NameSpieler.Add(.TxtSpieler3)
            NameSpieler.Add(.TxtSpieler4)
            BesteWerte.Add(.Lbl0)
            BesteWerte.Add(.Lbl1)
            BesteWerte.Add(.Lbl2)
            BesteWerte.Add(.Lbl3)
            BesteWerte.Add(.Lbl4)
        End With
    End Sub
    ''' <summary>
    ''' FileMode.Create overwrites any existing file with these defaults. Errors are only shown.
    ''' </summary>
    Public Sub ErzeugeNeueDateiBesteSpieler()

        Dim strDatenDatei(9) As String      '5 Namen und 5 Punktzahlen
        strDatenDatei(0) = "Lena"
        strDatenDatei(1) = "Max"
        strDatenDatei(2) = "Paula"
        strDatenDatei(3) = "Jonas"
        strDatenDatei(4) = "Mia"
        strDatenDatei(5) = "1000"
        strDatenDatei(6) = "900"
        strDatenDatei(7) = "800"
        strDatenDatei(8) = "700"
        strDatenDatei(9) = "600"

        Try
            Dim ndatFilestream As New FileStream(strDateiBeste,
                                        FileMode.Create,
                                        FileAccess.Write, FileShare.None)
            Dim ndatStreamWriter As New StreamWriter(ndatFilestream)

            For zaehl As Integer = 0 To 9
                ndatStreamWriter.WriteLine(strDatenDatei(zaehl))
            Next

            ndatStreamWriter.Close()

        Catch ex As Exception   'muß anscheinend sein, aber welcher Fehler?
            MessageBox.Show("Fehler:" & vbCrLf & ex.Message,
                            "Rechenkünstler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' For example, the startup path D:\Spiele gives D:\cylafen\rechenkunst.bst. This must run
    ''' before saving, because it sets strDateiBeste.
    ''' </summary>
    Public Sub LeseDatenBesterSpieler()

        Dim LW As String = Left(strApplicationPath, 1) & ":\"      'ermitteln des Laufwerkes
        strOrdner = LW & "cylafen"      'Pfad bis Ordner, hier für Daten

        strPfadSpeicherOrt = strOrdner      'Pfad bis Laufwerk, wird gebraucht
        strDateiBeste = strOrdner & "\rechenkunst.bst" 'Hier liegt die Datendatei!

        'Ordner, Datei prüfen und eff. anlegen
        If Directory.Exists(strOrdner) = False Then
            Directory.CreateDirectory(strOrdner)
        End If

        If File.Exists(strDateiBeste) = False Then
            ErzeugeNeueDateiBesteSpieler()
        End If

        Dim intZaehler As Integer
        Dim strDaten As String
        With FrmBeste
            .LstNamen.Items.Clear()        'Vorsichtsmaßnahme
            .LstPunkte.Items.Clear()

            Try
                Dim ndatFilestream As New FileStream(strDateiBeste,
                                             FileMode.Open,
                                             FileAccess.Read)
                Dim ndatStreamReader As New StreamReader(ndatFilestream)

                While ndatStreamReader.Peek <> -1
                    strDaten = ndatStreamReader.ReadLine
                    ' The first five lines are names and every further line is a score; intZaehler
                    ' starts at 0.
                    If intZaehler > 4 Then
                        .LstPunkte.Items.Add(strDaten)
                    Else
                        .LstNamen.Items.Add(strDaten)
                    End If
                    intZaehler += 1
                End While
                ndatStreamReader.Close()

            Catch ex As Exception
                MessageBox.Show("Fehler:" & vbCrLf & ex.Message,
                                "Rechenkünstler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' A file that is cut short or could not be read gets empty places, so all five are there.
            While .LstNamen.Items.Count < 5
                .LstNamen.Items.Add("Spieler")
            End While
            While .LstPunkte.Items.Count < 5
                .LstPunkte.Items.Add("0")
            End While
            ' The last entry is the smallest because the list is descending.
            intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(.LstPunkte.Items.Count - 1))
        End With

    End Sub
    '*********
    Public Sub SpeichereDatenBesteSpieler()

        ' The list boxes are rebuilt from the five rows before writing, so the file matches the
        ' screen.
        With FrmBeste
            .LstPunkte.Items.Clear()
            .LstNamen.Items.Clear()
            For zaehl As Integer = 0 To 4
                .LstPunkte.Items.Add(BesteWerte(zaehl).Text)
                If NameSpieler(zaehl).Text = "" Then
                    NameSpieler(zaehl).Text = "Spieler"
                End If
                .LstNamen.Items.Add(NameSpieler(zaehl).Text)
            Next

            Try
                ' Create truncates the file, leaving exactly ten lines in the layout read back
                ' above.
                Dim ndatFilestream As New FileStream(strDateiBeste, FileMode.Create)
                Dim ndatStreamWriter As New StreamWriter(ndatFilestream)

                'Daten aus den Listboxen)
                For count As Integer = 0 To 4
                    ndatStreamWriter.WriteLine(.LstNamen.Items(count))
                Next

                For count As Integer = 0 To 4
                    ndatStreamWriter.WriteLine(.LstPunkte.Items(count))
                Next
                ndatStreamWriter.Close()
                ' Neuer 5. Platz ist die Schwelle für den nächsten Eintrag.
                intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(4))

            Catch ex As Exception
                MessageBox.Show("Das Speichern der aktuellen Daten ist fehlgeschlagen.",
                                "Beste Spieler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' On failure the file is reloaded as it is; defaults are written only when it is gone.
                If File.Exists(strDateiBeste) = False Then
                    ErzeugeNeueDateiBesteSpieler()
                End If
                LeseDatenBesterSpieler()
            End Try

        End With
    End Sub

    ''' <summary>
    ''' Example: with 1000,900,800,700,600 and a result of 850, row 2 gets 850, rows 3-4 get
    ''' 800,700, and 600 drops out. A score equal to an existing one goes below it.
    ''' </summary>
    Private Sub BestenSpielerEinsortieren()

        Dim Pruefpunkte As Integer          'Anzahl Punkte des zu Prüfenden Spielers
        Dim intStelle As Integer = 0        'Wert des gefundenen Punkterecordes
        Dim booNachruecken As Boolean = False

        With FrmBeste
            For zaehl1 As Integer = 0 To 4

                Pruefpunkte = Convert.ToInt32(.LstPunkte.Items(zaehl1)) 'Wert des zu prüfenden Spielers
                NameSpieler(zaehl1).Text = .LstNamen.Items(zaehl1)      'aktuelles Ergebnis eintragen
                BesteWerte(zaehl1).Text = .LstPunkte.Items(zaehl1)

                ' The list boxes stay unchanged during the loop, so index zaehl1 - 1 still holds
                ' the old entry.
                If booNachruecken Then              'wenn Rekord gefunden und Spieler/innen nachgerückt
                    NameSpieler(zaehl1).Text =
                            .LstNamen.Items(zaehl1 - 1)
                    BesteWerte(zaehl1).Text =
                            .LstPunkte.Items(zaehl1 - 1)
                End If

                ' Checking booNachruecken ensures that only the first lower row takes the new
                ' score.
                If intGesamtergebnis > Pruefpunkte And booNachruecken = False Then
                    'Rekord, danach Spieler nachrücken lassen
                    NameSpieler(zaehl1).Text = "Spieler"
                    BesteWerte(zaehl1).Text = (intGesamtergebnis).ToString
                    intStelle = zaehl1
                    booNachruecken = True
                End If

            Next

            For zaehl2 As Integer = 0 To 4
                NameSpieler(zaehl2).Enabled = False         'Eingabefelder sperren
            Next

            .LblInfo.Text = "Gib deinen Namen im" & vbCrLf &
                   "markierten Feld ein." & vbCrLf &
                   "Klicke danach auf > OK <."
            ' The caller only comes here when the result beats the last score, so intStelle points
            ' to the new row.
            NameSpieler(intStelle).Enabled = True 'markiertes Feld freischalten
            NameSpieler(intStelle).Select()

            .ShowDialog()

        End With
    End Sub

    Public Sub ProbeEintragAlsBesterSpieler()

        Try
            ' A non-numeric LblAlle leaves the previous value, or 0, and the check below still
            ' runs.
            intGesamtergebnis = Convert.ToInt32(Form1.LblAlle.Text) 'Resultate in Form1
        Catch ex As Exception
            'wenn kein Wert, dann verlassen
        End Try

        ' Strictly greater, so equalling the lowest score is not enough.
        If intGesamtergebnis > intKleinsterWert Then     'Punktzahl in die Liste eintragen?

            Dim meldung As DialogResult
            meldung = MessageBox.Show("Möchtest Du Dich in die Liste der Besten Spieler eintragen?",
                                      "Rechenkünstler", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            booNurAnsehen = False
            If meldung = DialogResult.Yes Then
                BestenSpielerEinsortieren()
            End If                              'wenn eingetragen, dann ist in Daten gespeichert

        Else
            MessageBox.Show("Du kannst Dich nicht in die Listeder Besten Spieler eintragen!" & vbCrLf & vbCrLf &
                            "Mehr Glück im nächsten Spiel.",
                            "Rechenkünstler", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    ''' <summary>
    ''' View only. The list boxes must already be filled by LeseDatenBesterSpieler.
    ''' </summary>
    Public Sub ZeigeBesteSpielerDialog()

        With FrmBeste
            For zaehl As Integer = 0 To 4
                NameSpieler(zaehl).Text = .LstNamen.Items(zaehl) 'Daten der Liste aufzählen
                BesteWerte(zaehl).Text = .LstPunkte.Items(zaehl)
                NameSpieler(zaehl).Enabled = False         'Eingabefelder sperren
            Next
            .LblInfo.Text = "Klicke auf OK" & vbCrLf & "um das Fenster zu schließen."
            .CmdLoeschen.Enabled = False
            .ShowDialog()
        End With

    End Sub

End Module
