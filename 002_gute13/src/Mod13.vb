Module Mod13
    ''' <summary>
    ''' Set to True once ProbePatienceBeendet has scored a finished game.
    ''' </summary>
    Public booSpielIstBeendet As Boolean  '........................... wird bei Bedarf auf true gesetzt.

    ''' <summary>
    ''' Indexed by card number 1 to 52. Index 0 is set True before dealing so the random draw can
    ''' never use it.
    ''' </summary>
    Public booBereitsGezogen(52) As Boolean '...Wird als Schalter dafür benötigt, ob eine Zufallszahl schon
    '........................................vorhanden war oder nicht.
    Public KartenNr As New ArrayList
    ''' <summary>
    ''' Index i is table position i. The loops here only touch positions 0 to 9.
    ''' </summary>
    Public ZeichneKarte As New ArrayList          '................enthält die 10 gezeichneten Karten.
    ''' <summary>
    ''' Index i is the mark over table position i, and LstOffen item i holds the card number shown
    ''' there.
    ''' </summary>
    Public MarkierteKarte As New ArrayList '........enthält Zeiger der markierten Karten. Sie liegen über
    '................................................den gezeichneten Karten und geben die Summe vor.

    Public Sub IniArray()
        'Paralley werden die Steuer-Arrays aufgefüllt

        'Die Arraylist mit der Referenz zum Schieben der Karten wird aufgefüllt:
        With Form1
            ' Each call appends, so this must run only once. A second call would leave the first
            ' set at indices 0 to 9.
            ZeichneKarte.Add(.PictureBox0)
            ZeichneKarte.Add(.PictureBox1)
            ZeichneKarte.Add(.PictureBox2)
            ZeichneKarte.Add(.PictureBox3)
            ZeichneKarte.Add(.PictureBox4)
            ZeichneKarte.Add(.PictureBox5)
            ZeichneKarte.Add(.PictureBox6)
            ZeichneKarte.Add(.PictureBox7)
            ZeichneKarte.Add(.PictureBox8)
            ZeichneKarte.Add(.PictureBox9)
            ZeichneKarte.Add(.PictureBox10)
            ZeichneKarte.Add(.PictureBox11)
            'Die Arraylist mit Referenz zu den Markierungen:
            MarkierteKarte.Add(.PicM0)
            MarkierteKarte.Add(.PicM1)
            MarkierteKarte.Add(.PicM2)
            MarkierteKarte.Add(.PicM3)
            MarkierteKarte.Add(.PicM4)
            MarkierteKarte.Add(.PicM5)
            MarkierteKarte.Add(.PicM6)
            MarkierteKarte.Add(.PicM7)
            MarkierteKarte.Add(.PicM8)
            MarkierteKarte.Add(.PicM9)
        End With

        'Die Array mit den 52 Kartennr., die zum jeweiligen Bild gehören:
        KartenNr.Add(FrmKarten52.PictureBox0)
        ' Index 0 holds PictureBox0, so from here on the list index equals the card number 1 to 52
        ' used by SpielKarten.
        KartenNr.Add(FrmKarten52.PictureBox1)
        KartenNr.Add(FrmKarten52.PictureBox2)
        KartenNr.Add(FrmKarten52.PictureBox3)
        KartenNr.Add(FrmKarten52.PictureBox4)
        KartenNr.Add(FrmKarten52.PictureBox5)
        KartenNr.Add(FrmKarten52.PictureBox6)
        KartenNr.Add(FrmKarten52.PictureBox7)
        KartenNr.Add(FrmKarten52.PictureBox8)
        KartenNr.Add(FrmKarten52.PictureBox9)
        KartenNr.Add(FrmKarten52.PictureBox10)
        KartenNr.Add(FrmKarten52.PictureBox11)
        KartenNr.Add(FrmKarten52.PictureBox12)
        KartenNr.Add(FrmKarten52.PictureBox13)
        KartenNr.Add(FrmKarten52.PictureBox14)
        KartenNr.Add(FrmKarten52.PictureBox15)
        KartenNr.Add(FrmKarten52.PictureBox16)
        KartenNr.Add(FrmKarten52.PictureBox17)
        KartenNr.Add(FrmKarten52.PictureBox18)
        KartenNr.Add(FrmKarten52.PictureBox19)
        KartenNr.Add(FrmKarten52.PictureBox20)
        KartenNr.Add(FrmKarten52.PictureBox21)
        KartenNr.Add(FrmKarten52.PictureBox22)
        KartenNr.Add(FrmKarten52.PictureBox23)
        KartenNr.Add(FrmKarten52.PictureBox24)
        KartenNr.Add(FrmKarten52.PictureBox25)
        KartenNr.Add(FrmKarten52.PictureBox26)
        KartenNr.Add(FrmKarten52.PictureBox27)
        KartenNr.Add(FrmKarten52.PictureBox28)
        KartenNr.Add(FrmKarten52.PictureBox29)
        KartenNr.Add(FrmKarten52.PictureBox30)
        KartenNr.Add(FrmKarten52.PictureBox31)
        KartenNr.Add(FrmKarten52.PictureBox32)
        KartenNr.Add(FrmKarten52.PictureBox33)
        KartenNr.Add(FrmKarten52.PictureBox34)
        KartenNr.Add(FrmKarten52.PictureBox35)
        KartenNr.Add(FrmKarten52.PictureBox36)
        KartenNr.Add(FrmKarten52.PictureBox37)
        KartenNr.Add(FrmKarten52.PictureBox38)
        KartenNr.Add(FrmKarten52.PictureBox39)
        KartenNr.Add(FrmKarten52.PictureBox40)
        KartenNr.Add(FrmKarten52.PictureBox41)
        KartenNr.Add(FrmKarten52.PictureBox42)
        KartenNr.Add(FrmKarten52.PictureBox43)
        KartenNr.Add(FrmKarten52.PictureBox44)
        KartenNr.Add(FrmKarten52.PictureBox45)
        KartenNr.Add(FrmKarten52.PictureBox46)
        KartenNr.Add(FrmKarten52.PictureBox47)
        KartenNr.Add(FrmKarten52.PictureBox48)
        KartenNr.Add(FrmKarten52.PictureBox49)
        KartenNr.Add(FrmKarten52.PictureBox50)
        KartenNr.Add(FrmKarten52.PictureBox51)
        KartenNr.Add(FrmKarten52.PictureBox52)
    End Sub
    ''' <summary>
    ''' Hides all ten marks and resets the shown sum LblWa to 0. It must follow any change to
    ''' LstOffen, since marks are tied to positions.
    ''' </summary>
    Public Sub MarkierungenAufheben()

        Dim i As Integer

        For i = 0 To 9
            MarkierteKarte(i).Visible = False
        Next i

        Form1.LblWa.Text = "0"

    End Sub
    ''' <summary>
    ''' Toggles the mark at intPos, then sums the values of all marked cards anew, so unmarking
    ''' needs no subtraction. Example: Dame (12) and As (1) marked gives 13. Every marked position
    ''' and intPos must have an item in LstOffen.
    ''' </summary>
    Public Function SummeErmitteln(ByVal intPos As Integer) As Integer
        'Die Procedur stellt die Karten, die zur Summe gehören, fest.
        'Es ist auch möglich einzelne Karten zu markieren.

        Dim intSumme As Integer
        Dim i As Integer
        Dim intSumBerechnung As Integer
        Dim intKartenNummer As Integer
        Dim intWert As Integer

        With Form1

            If MarkierteKarte(intPos).Visible Then 'Anklicken hebt die Markierung
                'wieder auf (1 Symbol an), Darstellungswert wird aus der Liste entfernt.
                MarkierteKarte(intPos).Visible = False
            Else
                'Das Symbol wird angekreuzt, der Zahlenwert wird zur Summe addiert.
                MarkierteKarte(intPos).Visible = True
            End If

            intSumBerechnung = 0

            For i = 0 To 9

                If MarkierteKarte(i).Visible = True Then
                    ' Items are card numbers stored as strings. This index into SpielKarten yields
                    ' the value 1 to 13.
                    intKartenNummer = Convert.ToInt32(.LstOffen.Items.Item(i))
                    intWert = SpielKarten(intKartenNummer).intWert
                    intSumBerechnung = intSumBerechnung + intWert
                End If

            Next i

            'Der Wert der gerade angewählten Karte wird ermittelt.
            intKartenNummer = Convert.ToInt32(.LstOffen.Items.Item(intPos))

            .LblInfo.ForeColor = Color.Blue
            ' The clicked card is named whether it was just marked or unmarked.
            .LblInfo.Text = SpielKarten(intKartenNummer).strFarbe & " " & SpielKarten(intKartenNummer).strName & " gewählt."

            intSumme = intSumBerechnung

        End With

        ' LstAblegen is rebuilt after every click so it always matches the visible marks.
        SchreibeWerteAblegen()

        SummeErmitteln = intSumme


    End Function
    ''' <summary>
    ''' Lists the table positions (0 to 9) of marked cards as strings, not card numbers or values.
    ''' </summary>
    Private Sub SchreibeWerteAblegen()
        'erstellt die Liste der, nach der Noten-Methode zur Summe benötigten Zahlenwerte.

        Dim i As Integer
        With Form1
            .LstAblegen.Items.Clear()
            For i = 0 To 9
                If MarkierteKarte(i).Visible Then 'die Markierung ist angeklickt?
                    .LstAblegen.Items.Add(CStr(i))
                End If
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Packs the cards still in LstOffen into positions 0 to Count-1 and hides the rest, so
    ''' FreiKarten then equals LstOffen.Count.
    ''' </summary>
    Public Sub SpielfeldNeueZeichnung()
        'Die Procedur zeichnet das Spielfeld ohne Markierungen neu.

        Dim i As Integer
        Dim intPos As Integer
        Dim intZwischen As Integer

        With Form1

            intZwischen = 0
            intZwischen = .LstOffen.Items.Count

            'Alle Karten verschwinden
            For i = 0 To 9
                ' Hiding first makes the positions freed by a removal stay empty.
                ZeichneKarte(i).Visible = False
            Next i

            'Die Karten, die noch in der ListBox Offen sind, kommen Schritt für Schritt
            'auf das Spielfeld.
            For i = intZwischen - 1 To 0 Step -1
                intPos = Convert.ToInt32(.LstOffen.Items.Item(i))
                ZeichneKarte(i).Image = KartenNr.Item(intPos).Image
                ZeichneKarte(i).Visible = True
            Next i

        End With

        ' Positions shift after a removal, so old marks would point at other cards.
        MarkierungenAufheben()

        'UP: testen ob Patience bereits beendet ist:
        ProbePatienceBeendet()

    End Sub
    ''' <summary>
    ''' Removes kings once five or fewer cards lie on the table, then ends the game when four or
    ''' fewer remain. Each removal redraws, and the redraw calls this routine again, so several
    ''' kings are handled by nested calls.
    ''' </summary>
    Private Sub ProbePatienceBeendet()
        'Hier wird überprüft ob die Patience aufgegangen bzw. beendet ist.

        Dim i As Integer
        Dim intPos As Integer
        Dim intFreiKarten As Integer
        Dim intPiWert As Integer
        Dim strOutput As String

        With Form1

            'Test: ist ein König dabei, dann sofort wegnehmen:
            intFreiKarten = FreiKarten()

            intPiWert = 0

            If intFreiKarten <= 5 Then

                For i = intFreiKarten - 1 To 0 Step -1
                    intPos = Convert.ToInt32(.LstOffen.Items.Item(i))
                    intPiWert = SpielKarten(intPos).intWert
                    If intPiWert = 13 Then
                        .LstOffen.Items.RemoveAt(i)
                        .LstOffen.Refresh()
                        .LblInfo.Text = "Ein König wurde abgelegt."
                        ' Der verschachtelte Aufruf prüft die übrigen Karten und das Ende.
                        SpielfeldNeueZeichnung()
                        Exit Sub
                    End If
                Next i

            End If
            intFreiKarten = FreiKarten()
            'Test:  Sind auf dem Spielfeld nur noch Karten <= 4 ?:
            If intFreiKarten <= 4 Then 'Ist die Summe 13 oder 26 (je einer ablegen), dann aufgegangen:
                Dim intWert As Integer
                Dim strMelde As String

                intWert = BerechneAblage()
                strOutput = "Klicke auf > Karten geben < oder > Beenden <"

                ' Example: Sechs, Sieben, Dame and As sum to 26 and win. Zwei, Drei and Vier sum
                ' to 9 and lose. A cleared table sums to 0 and wins.
                If intWert = 13 Or intWert = 26 Or intWert = 0 Then
                    SpieleSound_Tada()
                    strMelde = "Glückwusch!  Die Patience ist aufgegangen."
                    .LblInfo.ForeColor = Color.DarkGreen
                    .LblInfo.Text = strMelde & vbCrLf & strOutput
                    ' Exactly one counter rises per finish, and both are written to the file next.
                    intGewonnen = intGewonnen + 1
                Else
                    SpieleSound_Fehler()
                    strMelde = " Die Patience ist nicht aufgegangen."
                    .LblInfo.ForeColor = Color.Red
                    .LblInfo.Text = strMelde & vbCrLf & strOutput
                    intVerloren = intVerloren + 1
                End If

                SpeichereDatenStatistik()

                MessageBox.Show(strMelde, "Gute 13", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Only a new deal is possible after this, since Ablegen is disabled.
                EndeAktivieren()

                booSpielIstBeendet = True

            End If

        End With

    End Sub
    ''' <summary>
    ''' Counts visible boxes 0 to 9, not LstOffen. The two agree only after SpielfeldNeueZeichnung.
    ''' </summary>
    Public Function FreiKarten() As Integer
        'Diese Procedure ermittelt die Karten, die noch auf dem Spielfeld sind.

        Dim i As Integer
        Dim intZaehler As Integer

        intZaehler = 0
        For i = 0 To 9
            If ZeichneKarte(i).Visible = True Then
                intZaehler = intZaehler + 1
            End If
        Next i
        Return intZaehler
    End Function

    Private Sub EndeAktivieren()
        With Form1
            .CmdNeu.Enabled = True
            .MnuSpiel_Neu.Enabled = True
            .CmdAblegen.Enabled = False
        End With
    End Sub
    ''' <summary>
    ''' Sums the values of the first FreiKarten entries in LstOffen, the cards on the table.
    ''' Example: Acht (8) and Fünf (5) give 13.
    ''' </summary>
    Public Function BerechneAblage() As Integer
        Dim i As Integer
        Dim intFreiKarten As Integer
        Dim intWert As Integer
        Dim intKartenNummer As Integer
        Dim intSummen As Integer

        With Form1

            intSummen = 0

            intFreiKarten = FreiKarten()

            intKartenNummer = 0
            For i = intFreiKarten - 1 To 0 Step -1
                intKartenNummer = Convert.ToInt32(.LstOffen.Items.Item(i))
                intWert = SpielKarten(intKartenNummer).intWert
                intSummen = intSummen + intWert
            Next i

        End With

        Return intSummen

    End Function
End Module
