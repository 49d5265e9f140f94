Module ModBesteSpieler

    Dim strOrdner As String
    Dim strApplicationPath As String = Application.StartupPath

    Public intKleinsterWert As Integer = 0 : Public intGesamtergebnis As Integer = 0 : Public booNurAnsehen As Boolean = True
    Public NameSpieler As New ArrayList : Public BesteWerte As New ArrayList

    ''' <summary>
    ''' The order 0 to 4 matches the list positions. Other procedures index these lists from 0 to 4.
    ''' </summary>
    Sub iniArraysSpieler()
        With FrmBeste
            NameSpieler.Add(.TxtSpieler0) : NameSpieler.Add(.TxtSpieler1) : NameSpieler.Add(.TxtSpieler2) : NameSpieler.Add(.TxtSpieler3) : NameSpieler.Add(.TxtSpieler4)
            BesteWerte.Add(.Lbl0) : BesteWerte.Add(.Lbl1) : BesteWerte.Add(.Lbl2) : BesteWerte.Add(.Lbl3) : BesteWerte.Add(.Lbl4)
        End With
    End Sub


    ''' <summary>
    ''' This is called several times, so both listboxes are cleared before reading to keep entries
    ''' from piling up.
    ''' </summary>
    Sub LeseDatenBesterSpieler()

        'Diese Prozedure wird mehrfach aufgerufen!!!

        'gemeinsame Prozedure angefordert

        'wird genutzt um die Datendatei einzulesen, und die beiden Listenboxen mit Inhalt zu laden

        Dim strWindowsOrdner As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows)
        Dim LW As String = Left(strWindowsOrdner, 1) + ":\"

        ' The data folder sits at the root of the drive the program was started from, so the drive
        ' letter comes from the program folder.
        LW = Left(strApplicationPath, 1) + ":\"

        strOrdner = LW + "klausspiele"

        strDateiBeste = strOrdner + "\test.bst"

        'Ordner "klausspiele" erzeugen, falls nicht vorhanden 
        If Not System.IO.Directory.Exists(strOrdner) Then
            System.IO.Directory.CreateDirectory(strOrdner)
        End If

        'Spiel deinstalliert und neu installiert!?
        If Not System.IO.File.Exists(strDateiBeste) Then
            'Datei mit Beste-Spieldaten neu erzeugen und mit Standardwerten initialisieren
            ErzeugeNeueDateiBesteSpieler()
        End If

        'nun wird mit einer Schleife aus der Datei alle Werte geholt, und die Listboxen erzeugt
        Dim intZaehler As Integer
        Dim strEingabesatz As String

        'Listboxen leeren 
        With FrmBeste
            .LstNamen.Items.Clear() : .LstPunkte.Items.Clear()
            Try
                Dim objFilestream As New System.IO.FileStream(strDateiBeste, IO.FileMode.Open, System.IO.FileAccess.Read)
                Dim objTextfile As New System.IO.StreamReader(objFilestream)

                'Schleife bis PEEK den letzten Eintrag erreicht hat
                Do While objTextfile.Peek <> -1
                    ' The file holds ten lines: five names first, then five scores in the same
                    ' order.
                    strEingabesatz = objTextfile.ReadLine

                    'die ersten 5 vordefinierten Daten landen in der Namensliste
                    If intZaehler <= 4 Then
                        .LstNamen.Items.Add(strEingabesatz)
                        'die zweiten 5 vordefinierten Daten landen in der Punkteliste
                    Else : .LstPunkte.Items.Add(strEingabesatz)
                    End If
                    intZaehler += 1
                Loop

                objTextfile.Close()

            Catch exp As Exception
                MessageBox.Show(exp.Message)
            End Try

            ' A file that is cut short or could not be read gets empty places, so all five are there.
            While .LstNamen.Items.Count < 5
                .LstNamen.Items.Add("Spieler")
            End While
            While .LstPunkte.Items.Count < 5
                .LstPunkte.Items.Add("0")
            End While
            'Punktezahl von Platz 5 auslesen. 
            'Die Daten in der Listbox stehen absteigend, der letzte Eintrag hat die wenigsten Punkte 
            intKleinsterWert = Convert.ToInt32(.LstPunkte.Items.Item(.LstPunkte.Items.Count - 1))
        End With

    End Sub

    Sub ZeigeBesteSpielerDialog()

        ' füllt die Liste mit den ersten 5 besten Spielern
        'und den letzten Werten der Punkteliste ....
        With FrmBeste

            Dim intZaehler As Integer
            For intZaehler = 0 To 4
                NameSpieler(intZaehler).Text = .LstNamen.Items.Item(intZaehler)
                BesteWerte(intZaehler).Text = .LstPunkte.Items.Item(intZaehler)
                ' This is a view-only display, so no name can be changed.
                NameSpieler(intZaehler).Enabled = False
            Next

            'Aufforderung ans Programm
            .LblInfo.Text = "Klicke auf OK" & vbCrLf & "um das Fenster zu schließen."

            .CmdLoeschen.Enabled = False

            'Oberfläche des Besten Spieleres anzeigen
            .ShowDialog()

        End With

    End Sub

    Sub ProbeEintragAlsBesterSpieler()

        'hier wird überprüft, ob mit einer neuen Punkteanzahl ein Eintrag ins "Wartezimmer"
        'für die ersten fünf der Bestenliste erreicht wurde.
        Try
            ' If the text is not a number, the error is ignored and the previous value of
            ' intGesamtergebnis is kept.
            intGesamtergebnis = Convert.ToInt32(Form1.TextBox1.Text)
        Catch exp As Exception

        End Try

        ' The score must be strictly greater than the lowest entry. With a lowest entry of 100, a
        ' score of 100 is not offered a place.
        If intGesamtergebnis > intKleinsterWert Then

            Dim dlgAnfrage As DialogResult
            dlgAnfrage = MessageBox.Show("Möchtest Du Dich in die Liste der Besten Spieler eintragen?", _
                           "Eintrag möglich", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If dlgAnfrage = Windows.Forms.DialogResult.Yes Then
                booNurAnsehen = False
                'Punkte einsortieren
                Call BestenSpielerEinsortieren()

            End If
        Else
            MessageBox.Show("Du kannst Dich nicht in die Listeder Besten Spieler eintragen!" & vbCrLf & vbCrLf & "Mehr Glück im nächsten Spiel.", _
                      "Eintrag nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub BestenSpielerEinsortieren()

        ' intListenPlatz stays 0 if no slot is found.
        Dim intBesterAktuell As Integer : Dim intListenPlatz As Integer = 0 : Dim booZugewiesen As Boolean = False

        With FrmBeste
            Dim intZaehler As Integer
            For intZaehler = 0 To 4
                'oberen Wert in die Zwischenvariable geben
                intBesterAktuell = Convert.ToInt32(.LstPunkte.Items.Item(intZaehler))
                NameSpieler(intZaehler).Text = .LstNamen.Items.Item(intZaehler)
                BesteWerte(intZaehler).Text = .LstPunkte.Items.Item(intZaehler)

                'wenn schon gefunden, die nächsten adaptieren
                If booZugewiesen Then
                    ' Once the new score is placed, each later slot takes the entry one position
                    ' above it, so the old list shifts down by one and the last entry drops out.
                    NameSpieler(intZaehler).Text = .LstNamen.Items.Item(intZaehler - 1)
                    BesteWerte(intZaehler).Text = .LstPunkte.Items.Item(intZaehler - 1)
                End If

                'wenn gefunden, Daten einsortieren
                If intGesamtergebnis > intBesterAktuell And Not booZugewiesen Then
                    NameSpieler(intZaehler).Text = "Spieler"
                    BesteWerte(intZaehler).Text = intGesamtergebnis.ToString
                    intListenPlatz = intZaehler
                    booZugewiesen = True
                End If
            Next

            'Eingabefelder freigeben
            Dim intZaehler1 As Integer
            For intZaehler1 = 0 To 4
                NameSpieler(intZaehler1).Enabled = False
            Next

            .LblInfo.Text = "Gib deinen Namen im" & vbCrLf & "markierten Feld ein." & vbCrLf & "Klicke danach auf >OK<."

            ' Only the new entry's name box can be edited. All others stay locked.
            NameSpieler(intListenPlatz).Enabled = True
            NameSpieler(intListenPlatz).Select()
            .ShowDialog()

        End With

    End Sub

    Sub SpeichereDatenBesteSpieler()

        'Gemeinsame Prozedure angefordert
        'Namen und Punkte in die Dateil übertragen.

        With FrmBeste
            .LstPunkte.Items.Clear() : .LstNamen.Items.Clear()

            Dim intZaehler As Integer

            'Die Punktewerte aus dem Array in die Listbox übertragen (5 Stück)
            For intZaehler = 0 To 4
                .LstPunkte.Items.Add(BesteWerte(intZaehler).Text)

                'wenn der Name leer sein sollte in die Liste übertragen ist "Spieler"
                If NameSpieler(intZaehler).Text = "" Then
                    NameSpieler(intZaehler).Text = "Spieler"
                End If
                .LstNamen.Items.Add(NameSpieler(intZaehler).Text)

            Next

            'aktuellen Inhalt der Beiden Listboxen speichern
            Try
                'Datei abspeichern und diese wird als neuer Ablageort definiert!!
                Dim objFilestreamNeu As New System.IO.FileStream(strDateiBeste, IO.FileMode.Create)
                Dim objTextfileNeu As New System.IO.StreamWriter(objFilestreamNeu)

                'Namen in die Datei schreiben 
                For intZaehler = 0 To 4
                    objTextfileNeu.WriteLine(.LstNamen.Items.Item(intZaehler))
                Next
                'Punkte in die Datei schreiben 
                For intZaehler = 0 To 4
                    objTextfileNeu.WriteLine(.LstPunkte.Items.Item(intZaehler))
                Next
                objTextfileNeu.Close()
                ' Neuer 5. Platz ist die Schwelle für den nächsten Eintrag.
                intKleinsterWert = Convert.ToInt32(.LstPunkte.Items.Item(4))

            Catch exp As Exception
                MessageBox.Show("Das Speichern der aktuellen Daten ist fehlgeschlagen.", _
                             "Beste Spieler", MessageBoxButtons.OK, MessageBoxIcon.Error)

                'wenn versage, dann neue Datei erzeugen und Daten laden ...
                ErzeugeNeueDateiBesteSpieler()
                ' After the defaults are written, reading again brings the listboxes and
                ' intKleinsterWert in line with the file. The scores from this save are not kept.
                LeseDatenBesterSpieler()

            End Try
        End With

    End Sub

End Module
