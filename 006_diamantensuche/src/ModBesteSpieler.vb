''' <summary>
''' Keeps a top-five score table for FrmBeste in a text file that holds five name lines followed by
''' five score lines. iniArraysSpieler must run first so that NameSpieler and BesteWerte map places
''' 0 to 4 onto the form's name boxes and score labels. LeseDatenBesterSpieler loads the file into
''' the two list boxes and sets the fifth-place threshold, and ProbeEintragAlsBesterSpieler compares
''' the current score with that threshold. BestenSpielerEinsortieren inserts the score into the
''' boxes and opens the form, and SpeichereDatenBesteSpieler writes the boxes back to the file.
''' </summary>
Module ModBesteSpieler
    ''' <summary>
    ''' Index 0 holds first place. The items are reached late-bound through .Text, so they only work
    ''' once iniArraysSpieler has filled them.
    ''' </summary>
    Public NameSpieler As New ArrayList
    Public BesteWerte As New ArrayList

    Private strApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Fifth-place score. On the first try of a round, a result has to be strictly greater than
    ''' this to earn an entry.
    ''' </summary>
    Public intKleinsterWert As Integer = 0
    Public intGesamtergebnis As Integer = 0
    Private strOrdner As String
    Public booNurAnsehen As Boolean = True
    Public strPfadSpeicherOrt As String

    ''' <summary>
    ''' Adds the controls in place order. A second call would append five more of each after indexes
    ''' 0 to 4.
    ''' </summary>
    Public Sub iniArraysSpieler()
        With FrmBeste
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


    Public Sub LeseDatenBesterSpieler()
        Dim fs As IO.FileStream
        Dim flRead As IO.StreamReader
        Dim strZeile As String
        Dim intLfdNummer As Integer
        'Ordner erstellen
        'Laufwerk Variable herausfinden

        strOrdner = Microsoft.VisualBasic.Left(strApplicationPath, 1) & ":\" & "cylafen"
        strPfadSpeicherOrt = strOrdner

        'Dateibezeichung erzeugen
        strDateiBeste = strOrdner & "\" & "diamanten" & ".bst"

        If Not IO.Directory.Exists(strOrdner) Then
            IO.Directory.CreateDirectory(strOrdner)
        End If

        If Not IO.File.Exists(strDateiBeste) Then
            ErzeugeNeueDateiBesteSpieler()
        End If

        With FrmBeste
            .LstName.Items.Clear()
            .LstPunkte.Items.Clear()

            'Dateiinhalt per Streams auslesen
            Try
                fs = New IO.FileStream(strDateiBeste, IO.FileMode.Open, IO.FileAccess.Read)
                flRead = New IO.StreamReader(fs)
                While flRead.Peek <> -1
                    strZeile = flRead.ReadLine()

                    If intLfdNummer <= 4 Then
                        'Inhalt für Namen
                        .LstName.Items.Add(strZeile)
                    Else
                        'Inhalt für Punkte
                        .LstPunkte.Items.Add(strZeile)
                    End If
                    intLfdNummer += 1
                End While
                'Dateistream schließen
                flRead.Close()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Diamantensuche")
            End Try

            ' A file that is cut short or could not be read gets empty places, so all five are there.
            While .LstName.Items.Count < 5
                .LstName.Items.Add("Spieler")
            End While
            While .LstPunkte.Items.Count < 5
                .LstPunkte.Items.Add("0")
            End While
            ' The last score is fifth place.
            intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(.LstPunkte.Items.Count - 1))

        End With

    End Sub
    Public Sub SpeichereDatenBesteSpieler()
        Dim fsw As IO.FileStream
        Dim flWrite As IO.StreamWriter
        Dim intLfdNummer As Integer

        With FrmBeste
            'neu einschreiben
            .LstPunkte.Items.Clear()
            .LstName.Items.Clear()

            For intLfdNummer = 0 To 4
                .LstPunkte.Items.Add(BesteWerte(intLfdNummer).Text)
                If NameSpieler(intLfdNummer).Text = "" Then
                    NameSpieler(intLfdNummer).Text = "Spieler"
                End If
                .LstName.Items.Add(NameSpieler(intLfdNummer).Text)
            Next

            Try
                ' FileMode.Create truncates an existing file. The names and then the scores are
                ' then written in the layout that LeseDatenBesterSpieler reads.
                fsw = New IO.FileStream(strDateiBeste, IO.FileMode.Create)
                flWrite = New IO.StreamWriter(fsw)
                For intLfdNummer = 0 To 4
                    flWrite.WriteLine(.LstName.Items(intLfdNummer))
                Next

                For intLfdNummer = 0 To 4
                    flWrite.WriteLine(.LstPunkte.Items(intLfdNummer))
                Next

                'Dateistream schließen
                flWrite.Close()
                ' Neuer 5. Platz ist die Schwelle für den nächsten Eintrag.
                intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(4))
            Catch ex As Exception
                MessageBox.Show("Das Speichern der aktuellen Daten ist fehlgeschlagen.", "Beste Spieler",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' After a failed write, ErzeugeNeueDateiBesteSpieler and a fresh read refill the
                ' lists and the threshold from the file on disk.
                ErzeugeNeueDateiBesteSpieler()
                LeseDatenBesterSpieler()
            End Try

        End With
    End Sub
    Public Sub ProbeEintragAlsBesterSpieler()
        'Prüft ob der aktuelle Wert größer als der bisher kleinste Wert ist
        'Ist dies der Fall, so wird die Schaltfläch zum Eintrag freigeschaltet

        Try
            ' Non-numeric or empty text makes Convert.ToInt32 throw, and the empty Catch then
            ' leaves the previous total in place.
            intGesamtergebnis = Convert.ToInt32(Form1.LblPu.Text)
        Catch ex As Exception

        End Try


        If intSpeichernWiederholen = 0 Then
            'Einmaliger Versuch pro Runde
            If intGesamtergebnis > intKleinsterWert Then
                Form1.PicBest.Visible = True
            End If
        Else
            'Wiederholte Versuche innerhalb der Runde
            If intSpeichernWiederholen <= intAnzahlRunden Then
                Form1.PicBest.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Walks places 0 to 4 and copies each one from the list boxes; after the insertion point, each
    ''' place takes the entry from the place above instead. Example: scores 500, 400, 300, 200, 100
    ''' and a result of 350 give 500, 400, 350, 300, 200, and 100 drops out. An equal score goes
    ''' below the existing one because the test is strictly greater.
    ''' </summary>
    Public Sub BestenSpielerEinsortieren()
        Dim intWert As Integer
        Dim intListenPlatz As Integer = 0
        Dim booZugewiesen As Boolean = False

        With FrmBeste
            For intLfdNummer As Integer = 0 To 4
                intWert = Convert.ToInt32(.LstPunkte.Items(intLfdNummer))

                NameSpieler(intLfdNummer).Text = .LstName.Items(intLfdNummer)
                BesteWerte(intLfdNummer).Text = .LstPunkte.Items(intLfdNummer)
                If booZugewiesen = True Then
                    'Nach Einfügen eins nach unten schieben
                    NameSpieler(intLfdNummer).Text = .LstName.Items(intLfdNummer - 1)
                    BesteWerte(intLfdNummer).Text = .LstPunkte.Items(intLfdNummer - 1)
                End If

                If intGesamtergebnis > intWert And booZugewiesen = False Then
                    NameSpieler(intLfdNummer).Text = "Spieler"
                    BesteWerte(intLfdNummer).Text = intGesamtergebnis.ToString
                    intListenPlatz = intLfdNummer
                    booZugewiesen = True
                End If
            Next intLfdNummer

            For intLfdNummer As Integer = 0 To 4
                NameSpieler(intLfdNummer).Enabled = False
            Next

            .LblInfo.Text = "Gib deinen Namen im" & vbCrLf &
                            "markierten Feld ein." & vbCrLf &
                            "Klicke danach auf >OK<."

            ' If no place was beaten, intListenPlatz stays 0 and the first-place box is the one
            ' unlocked.
            NameSpieler(intListenPlatz).Enabled = True
            NameSpieler(intListenPlatz).Select()

            ' The dialog is modal, so the call returns only after FrmBeste is closed.
            .ShowDialog()
        End With
    End Sub
End Module
