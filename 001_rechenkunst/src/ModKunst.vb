' Runs a dice arithmetic game on Form1: up to 20 numbers are drawn, six dice are rolled, and the
' player moves dice one by one into a calculation row, combining them with operators to reach one
' of the listed numbers. Module-level lists and flags hold all shared state, and IniArrays must
' run first because every other routine reaches controls by their position in those ArrayLists. A
' try goes from NeuWuerfeln and BilderZuweisen through VerschiebeWuerfel and
' BerechneZwischenergebnis to ProbeIstZahlVorhanden. That routine scores through
' BerechneErgebnisSpielrunde, then lets ProbeSpielEnde remove a number, refresh the labels and
' draw new bonus positions.
Option Explicit On

Module ModKunst
    ''' <summary>
    ''' The 20 number labels; after each refresh label i shows item i of LstZahlen, and LstBonus
    ''' stores such label indexes.
    ''' </summary>
    Public AlleZahlen As New ArrayList
    ''' <summary>
    ''' Slots 0..5 show the rolled dice, slots 6..11 form the calculation row that VerschiebeWuerfel
    ''' fills.
    ''' </summary>
    Public ZeichneWuerfel As New ArrayList
    ''' <summary>
    ''' Seven die images; a face value is used directly as index, and index 0 is the picture
    ''' GrundEinstellung shows before the first roll.
    ''' </summary>
    Public BildNr As New ArrayList
    ''' <summary>
    ''' Five operator labels; label k sits between row slots 6+k and 7+k.
    ''' </summary>
    Public RechenZeichen As New ArrayList

    Public intAugenzahlAktuell As Integer = 0
    Public intPunktZahl As Integer = 0
    Public intZwischenErgebnis As Integer = 0
    Public intSpielRunde As Integer = 0
    ''' <summary>
    ''' Face values of the six dice, indexed like ZeichneWuerfel slots 0..5.
    ''' </summary>
    Public intAugenZahlen(5) As Integer
    Public intPosRechenzeichen As Integer
    ''' <summary>
    ''' Indexes 1..100 mark drawn numbers in StarteDasSpiel; BonusZahlenBestimmen later reuses
    ''' indexes 0..19 as flags for label positions.
    ''' </summary>
    Public booBereitsGezogen(100) As Boolean
    ''' <summary>
    ''' Indexes 0..5 mark dice already moved, indexes 6..11 mark occupied row slots.
    ''' </summary>
    Public booGewaehlt(11) As Boolean
    ''' <summary>
    ''' Set while a die waits for an operator and after a round ends; BerechneZwischenergebnis and
    ''' WuerfelZuruecklegen clear it.
    ''' </summary>
    Public booGesperrt As Boolean

    Public Sub IniArrays()

        With Form1
            AlleZahlen.Add(.Label0)
            AlleZahlen.Add(.Label1)
            AlleZahlen.Add(.Label2)
            AlleZahlen.Add(.Label3)
            AlleZahlen.Add(.Label4)
            AlleZahlen.Add(.Label5)
            AlleZahlen.Add(.Label6)
            AlleZahlen.Add(.Label7)
            AlleZahlen.Add(.Label8)
            AlleZahlen.Add(.Label9)
            AlleZahlen.Add(.Label10)
            AlleZahlen.Add(.Label11)
            AlleZahlen.Add(.Label12)
            AlleZahlen.Add(.Label13)
            AlleZahlen.Add(.Label14)
            AlleZahlen.Add(.Label15)
            AlleZahlen.Add(.Label16)
            AlleZahlen.Add(.Label17)
            AlleZahlen.Add(.Label18)
            AlleZahlen.Add(.Label19)

            ZeichneWuerfel.Add(.Pic0)
            ZeichneWuerfel.Add(.Pic1)
            ZeichneWuerfel.Add(.Pic2)
            ZeichneWuerfel.Add(.Pic3)
            ZeichneWuerfel.Add(.Pic4)
            ZeichneWuerfel.Add(.Pic5)
            ZeichneWuerfel.Add(.Pic6)
            ZeichneWuerfel.Add(.Pic7)
            ZeichneWuerfel.Add(.Pic8)
            ZeichneWuerfel.Add(.Pic9)
            ZeichneWuerfel.Add(.Pic10)
            ZeichneWuerfel.Add(.Pic11)

            RechenZeichen.Add(.LblR0)
            RechenZeichen.Add(.LblR1)
            RechenZeichen.Add(.LblR2)
            RechenZeichen.Add(.LblR3)
            RechenZeichen.Add(.LblR4)

        End With

        With FrmBilder
            BildNr.Add(.Pic0)
            BildNr.Add(.Pic1)
            BildNr.Add(.Pic2)
            BildNr.Add(.Pic3)
            BildNr.Add(.Pic4)
            BildNr.Add(.Pic5)
            BildNr.Add(.Pic6)
        End With

    End Sub ' Ini Arrays


    Public Sub GrundEinstellung()
        Dim i As Integer

        With Form1
            .GroupBox1.Enabled = False
            .GroupBox4.Enabled = False

            .LstZahlen.Items.Clear()
            .LstBonus.Items.Clear()

            ' Slots 0..5 get the blank picture, slots 6..11 are emptied.
            For i = 0 To 5
                ZeichneWuerfel(i).Image = BildNr(0).Image
                ZeichneWuerfel(i + 6).Image = Nothing
                ZeichneWuerfel(i).Visible = True
            Next i

            .LblAlle.Text = "0"
            .LblRu.Text = "0"
            .LblRuPu.Text = "0"
            .LblZ.Text = "0"

        End With

        For i = 0 To 19
            AlleZahlen(i).Text = ""
        Next i

        For i = 0 To 4
            RechenZeichen(i).Text = ""
        Next i

    End Sub ' Grund Einstellung

    Public Sub StarteDasSpiel()
        Dim i As Integer
        Dim intZaehler As Integer = 0

        With Form1

            intSpielRunde = 0

            For i = 0 To 100
                booBereitsGezogen(i) = False
            Next i

            ' The loop counts draws, not distinct numbers: a repeated index is not drawn again, so
            ' fewer than 20 numbers can result.
            Do
                booBereitsGezogen(Zufallszahl(1, 100)) = True
                intZaehler += 1
            Loop Until intZaehler = 20

            ' Scanning the flags upward lists the numbers in ascending order, e.g. draws 42, 7, 42
            ' give "7" and "42".
            For i = 1 To 100
                If booBereitsGezogen(i) Then
                    .LstZahlen.Items.Add(i.ToString)
                End If
            Next i

            ' Labels past the list count keep the empty text set by GrundEinstellung.
            For i = 0 To .LstZahlen.Items.Count - 1
                AlleZahlen(i).Text = .LstZahlen.Items(i).ToString
            Next i

            .LblInfo.ForeColor = Drawing.Color.DarkGreen
            .LblInfo.Text = "Klicke auf > Würfeln <," & vbCrLf & "um das Spiel zu beginnen."

        End With

        BonusZahlenBestimmen()

    End Sub 'Starte Das Spiel

    Public Sub BonusZahlenBestimmen()
        Dim i As Integer

        With Form1

            .LstBonus.Items.Clear()

            ' The draw flags from StarteDasSpiel are already copied into LstZahlen, so indexes
            ' 0..19 can be reused here.
            For i = 0 To 19
                booBereitsGezogen(i) = False
            Next i

            ' Bestimme bis zu vier neue Bonuszahlen:
            If .LstZahlen.Items.Count >= 5 Then

                ' Four draws of a position in 0..Count-1; duplicates collapse, so draws 2, 5, 2, 0
                ' yield bonus positions 0, 2 and 5.
                For i = 0 To 3
                    booBereitsGezogen(Zufallszahl(0, .LstZahlen.Items.Count - 1)) = True
                Next i

                For i = 0 To 19
                    If booBereitsGezogen(i) Then
                        .LstBonus.Items.Add(i.ToString)
                    End If
                Next i

            Else

                ' With four or fewer numbers left, every remaining position is a bonus.
                For i = 0 To .LstZahlen.Items.Count - 1
                    .LstBonus.Items.Add(i.ToString)
                Next i

            End If

            ' Bringe die Farbe der Bonuszahlen rot:
            For i = 0 To .LstZahlen.Items.Count - 1
                AlleZahlen(i).ForeColor = Drawing.Color.Black
            Next i

            For i = 0 To .LstBonus.Items.Count - 1
                ' LstBonus holds positions, not numbers, so the converted entry is the label index
                ' itself.
                AlleZahlen(Convert.ToInt32(.LstBonus.Items(i))).ForeColor = Drawing.Color.Red
            Next i

        End With

    End Sub 'Bonus Zahlen Bestimmen

    Public Sub WuerfelZuruecklegen()
        Dim i As Integer

        ' Undoes the current try: dice return to slots 0..5 with their rolled faces, the row and
        ' operators are cleared and the running result drops to 0.
        For i = 0 To 5
            ZeichneWuerfel(i).Image = BildNr(intAugenZahlen(i)).Image
            ZeichneWuerfel(i + 6).Image = Nothing
        Next i

        For i = 0 To 11
            booGewaehlt(i) = False
        Next i

        For i = 0 To 4
            RechenZeichen(i).Text = ""
        Next i

        With Form1

            .LblInfo.ForeColor = Drawing.Color.DarkGreen
            .LblInfo.Text = "Wähle den ersten Würfel" & vbCrLf & "für eine neue Berechnung."
            .GroupBox4.Enabled = False

            intZwischenErgebnis = 0
            .LblZ.Text = intZwischenErgebnis

        End With

        booGesperrt = False

    End Sub 'Wuerfel Zurueck Legen

    Public Sub NeuWuerfeln()
        Dim i As Integer

        For i = 0 To 5
            ' The results index BildNr, which has seven entries, so they must stay within 0..6.
            intAugenZahlen(i) = Augenzahl(1, 7)
        Next i

    End Sub 'Neu Wuerfeln

    Public Sub BilderZuweisen()
        Dim i As Integer

        For i = 0 To 5
            ZeichneWuerfel(i).Image = BildNr(intAugenZahlen(i)).Image
        Next i

    End Sub ' Bilder Zuweisen

    Public Sub VerschiebeWuerfel(ByVal intWuerfelNr As Integer)
        Dim i As Integer
        Dim ZielNr As Integer
        Dim strFrage As String = "Wähle eine Rechensymbol," & vbCrLf & "um eine Berechnung auszuführen."

        intAugenzahlAktuell = intAugenZahlen(intWuerfelNr)
        booGewaehlt(intWuerfelNr) = True

        ' Picks the first free row slot, so slots fill strictly left to right.
        For i = 6 To 11
            If Not booGewaehlt(i) Then
                ZielNr = i
                Exit For
            End If
        Next i

        ' After Exit For, i equals ZielNr, so slot 7 gives operator 0, slot 11 gives 4 and the
        ' first slot 6 gives -1.
        intPosRechenzeichen = i - 7

        ' Bringe den ausgewaehlten Wuerfel auf die naechste freie Stelle:
        ZeichneWuerfel(ZielNr).Image = ZeichneWuerfel(intWuerfelNr).Image
        booGewaehlt(ZielNr) = True
        ZeichneWuerfel(intWuerfelNr).Image = Nothing

        With Form1

            .LblInfo.ForeColor = Drawing.Color.DarkGreen

            ' The first die starts the running result; the second one locks further die choices
            ' until an operator is chosen, and CmdOK stays off until BerechneZwischenergebnis
            ' enables it.
            Select Case ZielNr

                Case 6

                    intZwischenErgebnis = intAugenzahlAktuell
                    .LblInfo.Text = "Wähle einen zweiten Würfel," & vbCrLf & "um die erste Berechnung auszuführen."

                Case 7

                    booGesperrt = True
                    .GroupBox4.Enabled = True
                    .CmdOK.Enabled = False
                    .LblInfo.Text = strFrage

                Case Else

                    ' From the third die on, the running result is read back from LblZ, where
                    ' BerechneZwischenergebnis wrote it.
                    intZwischenErgebnis = Convert.ToInt32(.LblZ.Text)
                    booGesperrt = True
                    .LblInfo.Text = strFrage

            End Select

            .CmdWuerfeln.Enabled = False

        End With

    End Sub 'Verschiebe Wuerfel

    '---------------------------------------------------------------------------

    Public Sub BerechneZwischenergebnis(ByVal intRechenModus As Integer)

        With Form1

            .LblInfo.ForeColor = Drawing.Color.DarkGreen
            ' The label text is the only place the running result is kept between dice.
            .LblZ.Text = Ergebnis(intRechenModus)

            ' Acceptance opens once the second operator label has text, i.e. after at least three
            ' dice are combined.
            If RechenZeichen(1).Text <> "" Then
                .CmdOK.Enabled = True
            End If

            If Not .CmdOK.Enabled Then

                .LblInfo.Text = "Die Berechnung wurde durchgeführt." & vbCrLf & "Wähle einen weiteren Würfel."
            Else
                ' An empty fifth operator means row slots remain; a filled one means all six dice
                ' are used.
                If RechenZeichen(4).Text = "" Then
                    .LblInfo.Text = "Wähle einen weiteren Würfel," & vbCrLf & "oder klicke auf > Übernehmen <."
                Else
                    .LblInfo.Text = "Die Berechnung ist abgeschlossen." & vbCrLf & "Klicke auf > Übernehmen <," & vbCrLf & "oder auf > Neuer Versuch <."
                End If
            End If

            .CmdWuerfeln.Enabled = False
            ' Clearing the lock lets VerschiebeWuerfel take the next die.
            booGesperrt = False

        End With

    End Sub 'Berechne Zwischenergebnis

    Public Sub ProbeIstZahlVorhanden()
        Dim strZahl As String

        With Form1

            strZahl = .LblZ.Text
            ' The first FindeZahl call decides presence; the result of the second is passed on as
            ' the bonus flag.
            If FindeZahl(strZahl, 0) Then
                BerechneErgebnisSpielrunde(FindeZahl(strZahl, 1))
            Else
                .LblInfo.ForeColor = Drawing.Color.DarkRed
                .LblInfo.Text = strZahl & " ist als Zahl nicht vorhanden." & vbCrLf & "Du bekommst keine Punkte." & vbCrLf & "Klicke auf > Würfeln <."
                ' The empty string tells ProbeSpielEnde to drop an arbitrary number instead of the
                ' one reached.
                strZahl = ""
                .CmdWuerfeln.Enabled = True
            End If
        End With

        ProbeSpielEnde(strZahl)

    End Sub 'Probe Ist Zahl Vorhanden

    Public Sub BerechneErgebnisSpielrunde(ByVal booBonusZahl As Boolean)
        Dim i As Integer
        Dim intPunkte As Integer
        Dim intRechenZeichen As Integer = 0

        ' Bestimme die Anzahl der Rechenzeichen:
        For i = 6 To 11
            If booGewaehlt(i) Then
                intRechenZeichen += 1
            End If
        Next i

        If booBonusZahl Then
            intRechenZeichen += 1
        End If

        ' Points double per die and once more for a bonus, e.g. four dice with a bonus give 2^5 =
        ' 32, without it 16.
        intPunkte = CType(Math.Pow(2, intRechenZeichen), Integer)

        With Form1

            ' The total is kept only in LblAlle and parsed back each time.
            intPunktZahl = Convert.ToInt32(.LblAlle.Text)

            .LblRuPu.Text = intPunkte.ToString
            intPunktZahl += intPunkte
            .LblAlle.Text = intPunktZahl
            .LblInfo.ForeColor = Drawing.Color.Blue
            .LblInfo.Text = "Du hast " & intPunkte.ToString & " Punkte erhalten." & vbCrLf & "Klicke auf > Würfeln <" & vbCrLf & "um die nächste Spielrunde zu beginnen."

            If booBonusZahl Then
                SpieleSound_Tada()
                ' ShowDialog blocks until the bonus form is closed.
                FrmTransparent.ShowDialog()
            Else
                SpieleSound_Blip()
            End If

        End With

    End Sub 'Berechne Ergebnis Spielrunde

    Public Sub ProbeSpielEnde(ByVal strErgebnis As String)
        Dim i As Integer
        Dim intPosZahl As Integer = 0

        With Form1
            ' With one number left the game ends and that number is not removed.
            If .LstZahlen.Items.Count = 1 Then

                ProbeEintragAlsBesterSpieler()
                With Form1
                    .CmdWuerfeln.Text = "&Neues Spiel"
                    .MnuSpiel_Neu.Enabled = True
                    .GroupBox4.Enabled = False
                    .CmdWuerfeln.Enabled = True
                    .LblInfo.ForeColor = Drawing.Color.Blue
                    .LblInfo.Text = "Das Spiel ist beendet." & vbCrLf & "Klicke auf > Neues Spiel <," & vbCrLf & "oder > Spiel beenden <."
                End With

            Else

                ' An empty result means the target was missed, so EntferneBeliebigeZahl chooses
                ' the number to drop; both calls return a list index.
                If strErgebnis = "" Then

                    intPosZahl = EntferneBeliebigeZahl()
                    .LstZahlen.Items.RemoveAt(intPosZahl)

                Else

                    intPosZahl = EntferneZahl(strErgebnis)
                    .LstZahlen.Items.RemoveAt(intPosZahl)

                End If

                ' Three entries kept for saving: a game tag, the round counter and the total.
                .LstSpiel.Items.Clear()
                .LstSpiel.Items.Add("kunst")
                .LstSpiel.Items.Add(CStr(intSpielRunde))
                .LstSpiel.Items.Add(.LblAlle.Text)

                .MnuSpiel_Speichern.Enabled = True

                ' Clearing all labels and rewriting from the shortened list shifts the numbers up,
                ' so label i again matches list item i.
                For i = 0 To 19
                    AlleZahlen(i).Text = ""
                Next i

                For i = .LstZahlen.Items.Count - 1 To 0 Step -1
                    AlleZahlen(i).Text = .LstZahlen.Items(i).ToString
                Next i

                .GroupBox3.Enabled = False
                .GroupBox4.Enabled = False
                .CmdWuerfeln.Enabled = True

                booGesperrt = True
                ' Bonus positions are redrawn because the removal shifted the indexes.
                BonusZahlenBestimmen()

            End If
        End With

    End Sub 'Probe Spiel Ende


End Module 'ModKunst
