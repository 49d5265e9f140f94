Module ModKarten
    'UP: Erstellen der Struktur mit der ich meine Karten erstellen möchte:
    Public Structure Karten
        Public strFarbe As String
        Public strName As String
        Public intWert As Integer
    End Structure

    'UP: Das Array mit den Daten wird deklariert:
    Public SpielKarten() As Karten

    Public Sub KartenZuweisung()
        'Belegt die Karten mit den Daten, Farbe, Bezeichnung und Punktewert und legt den Datentyp fest.

        Dim i As Integer

        ' 53 slots so card numbers 1 to 52 index directly. Slot 0 stays empty with value 0.
        Dim KartenDaten(52) As Karten

        'UP: Belegen des Arrays:
        'Erst die Farben:
        For i = 1 To 13
            KartenDaten(i).strFarbe = "Karo"
            KartenDaten(i + 13).strFarbe = "Herz"
            KartenDaten(i + 26).strFarbe = "Pik"
            KartenDaten(i + 39).strFarbe = "Kreuz"
        Next i

        '...Die Bezeichnungen und Werte:
        For i = 1 To 52 Step 13
            KartenDaten(i).strName = "Zwei"
            KartenDaten(i).intWert = 2
            KartenDaten(i + 1).strName = "Drei"
            KartenDaten(i + 1).intWert = 3
            KartenDaten(i + 2).strName = "Vier"
            KartenDaten(i + 2).intWert = 4
            KartenDaten(i + 3).strName = "Fünf"
            KartenDaten(i + 3).intWert = 5
            KartenDaten(i + 4).strName = "Sechs"
            KartenDaten(i + 4).intWert = 6
            KartenDaten(i + 5).strName = "Sieben"
            KartenDaten(i + 5).intWert = 7
            KartenDaten(i + 6).strName = "Acht"
            KartenDaten(i + 6).intWert = 8
            KartenDaten(i + 7).strName = "Neuen"
            KartenDaten(i + 7).intWert = 9
            KartenDaten(i + 8).strName = "Zehn"
            KartenDaten(i + 8).intWert = 10
            KartenDaten(i + 9).strName = "Bube"
            KartenDaten(i + 9).intWert = 11
            KartenDaten(i + 10).strName = "Dame"
            KartenDaten(i + 10).intWert = 12
            KartenDaten(i + 11).strName = "König"
            KartenDaten(i + 11).intWert = 13
            KartenDaten(i + 12).strName = "As"
            KartenDaten(i + 12).intWert = 1
        Next i

        ' SpielKarten is Nothing until this runs, so it must precede any deal or value lookup.
        SpielKarten = KartenDaten

    End Sub
    ''' <summary>
    ''' Deals all 52 cards: the first 10 to LstOffen for the table, the remaining 42 to LstTalon.
    ''' </summary>
    Public Sub AlleKartenZiehen()
        'Die Procedure übermittelt die Karten ans Spielfeld und legt sie in der
        'ListBox 1 ab.

        Dim i As Integer
        Dim intModus As Integer

        intModus = 0

        For i = 1 To 52
            booBereitsGezogen(i) = False
        Next i

        With Form1
            'ListBoxen leeren
            .LstOffen.Items.Clear()
            .LstTalon.Items.Clear()

            'Sicherheitsmaßnahme die Karte "0" darf überhaupt nicht gezogen werden.
            booBereitsGezogen(0) = True

            'Karten ziehen
            For i = 1 To 52
                ' From the eleventh draw on, cards go to the stock.
                If i > 10 Then intModus = 1
                booBereitsGezogen(Zufallszahl(0, 53, intModus)) = True
            Next i
            .LblTalon.Text = CStr(Form1.LstTalon.Items.Count)
        End With
    End Sub
    ''' <summary>
    ''' Draws until an unused number appears and adds it to the list chosen by intModus. The caller
    ''' marks it as drawn. With every number used this loop never ends.
    ''' </summary>
    Public Function Zufallszahl(ByVal intTief As Integer, ByVal intHoch As Integer, ByVal intModus As Integer) As Integer
        'Übergabewerte sind der Unter- und Oberwert und der Modus, dieser Parameter wird benötigt, um
        'Zufallsmäßig zu verteilen.

        Dim r As New Random()
        Dim intZufallszahl As Integer

        With Form1
            Do
                'UP: Die Zufallsfunktion ist hier nicht bequemer ausgeführt als in VB6
                intZufallszahl = r.Next(intTief, intHoch)
                If booBereitsGezogen(intZufallszahl) = False Then
                    If intModus = 0 Then
                        .LstOffen.Items.Add(intZufallszahl.ToString)
                    Else
                        .LstTalon.Items.Add(intZufallszahl.ToString)
                    End If
                    Exit Do
                End If
            Loop
        End With
        Return intZufallszahl
    End Function

    ''' <summary>
    ''' Shows all ten positions and loads images for as many cards as LstOffen holds, which must be
    ''' at most ten.
    ''' </summary>
    Public Sub ZeichneDasSpielfeld()
        'Maximal 10 Karten aus dem Talon auf das Spielfeld übertragen um zu prüfen, ob dort schon eine Summe vorhanden ist.

        Dim intRow As Integer
        Dim i As Integer
        Dim intKartNr As Integer

        With Form1
            'UP: Aktivieren des Spielfeldes - UP: das bezieht sich auf ein Array
            For intRow = 0 To 9
                ZeichneKarte(intRow).Visible = True
            Next intRow

            'Laden der ersten 10 Karten in die Bildbox
            For i = 0 To .LstOffen.Items.Count - 1
                intKartNr = Convert.ToInt32(.LstOffen.Items.Item(i)) 'welche Karte liegt in der Liste?
                ZeichneKarte(i).Image = KartenNr(intKartNr).Image 'Bild vorhanden übernehmen
            Next i

        End With
    End Sub
End Module
