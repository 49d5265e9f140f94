''' <summary>
''' Supplies the game's random draws, its arithmetic and lookups in Form1's number lists. One shared
''' Random serves Zufallszahl, Augenzahl and EntferneBeliebigeZahl, and Zufallszahl also reads the
''' booBereitsGezogen flags so that it returns only numbers not yet marked. Ergebnis combines the
''' shared intZwischenErgebnis and intAugenzahlAktuell according to a mode. FindeZahl checks whether
''' a result text occurs in LstZahlen, either directly or through indices stored in LstBonus.
''' EntferneZahl and EntferneBeliebigeZahl only return an index into LstZahlen and remove nothing
''' themselves.
''' </summary>
Module ModFunktionen
    ''' <summary>
    ''' A single instance shared by all draws in this module avoids repeated time-based seeds
    ''' producing equal sequences.
    ''' </summary>
    Dim rndZufall As New Random()
    '-------------------------------
    'Zufallszahl ermitteln
    '-------------------------------
    Public Function Zufallszahl( _
                        ByRef intTief As Integer, _
                        ByRef intHoch As Integer) As Integer
        Do
            ' Random.Next excludes the upper bound, so the bounds 1 and 100 yield 1 to 99; a value
            ' already flagged in booBereitsGezogen is drawn again.
            Zufallszahl = rndZufall.Next(intTief, intHoch)
        Loop While booBereitsGezogen(Zufallszahl) = True
        Return Zufallszahl
    End Function
    '------
    'Augenzahl ermitteln
    '------
    Public Function Augenzahl( _
                ByVal intTief As Integer, _
                ByVal intHoch As Integer) As Integer

        ' The upper bound is exclusive here too, so the bounds 1 and 7 would yield 1 to 6.
        Augenzahl = rndZufall.Next(intTief, intHoch)
        Return Augenzahl
    End Function

    '----------------------------------------------------
    'Rechenwege: Festlegen des numerischen Ergebnisses
    '----------------------------------------------------
    Public Function Ergebnis(ByRef intModus As Integer) As Integer
        '-----------------------------------------------
        'Entscheidung treffen, welcher Rechenweg gewählt wurde
        '(addierend, subtrahierend u.s.w.)
        '-----------------------------------------------
        Select Case intModus
            ' Any mode other than 1 to 4 leaves the function value at its default of 0.
            Case Is = 1
                Ergebnis = intZwischenErgebnis + intAugenzahlAktuell
            Case Is = 2
                Ergebnis = intZwischenErgebnis - intAugenzahlAktuell
            Case Is = 3
                Ergebnis = intZwischenErgebnis * intAugenzahlAktuell
            Case Is = 4
                ' The division produces a Double that is rounded to even on conversion to Integer,
                ' so 7 / 2 gives 4 and 5 / 2 gives 2.
                Ergebnis = intZwischenErgebnis / intAugenzahlAktuell
        End Select
        '---------------------------
        'OUT---->Ergebnis  
        '---------------------------                                   
        Return Ergebnis
    End Function
    '-----------------------------------------------
    'Neues Ergebnis Suchen und auf Gleichheit prüfen
    '-----------------------------------------------
    Public Function FindeZahl( _
                        ByVal strErgebnis As String, _
                        ByVal intBonus As Integer) As Boolean

        Dim booGefunden As Boolean = False
        Dim intIndex As Integer
        Dim strWert As String
        With Form1
            '----------------------------
            '.LstZahlen - Variante------
            '----------------------------
            If intBonus = 0 Then
                ' The loop does not stop at the first hit, so the result is True if any entry
                ' matches.
                For intIndex = .LstZahlen.Items.Count - 1 To 0 Step -1
                    If strErgebnis = .LstZahlen.Items(intIndex) Then
                        booGefunden = True
                    End If
                Next
            Else
                '----------------------------
                '.LstBonus-Variante---------
                '----------------------------
                For intIndex = .LstBonus.Items.Count - 1 To 0 Step -1
                    ' Each LstBonus item is used as an index into LstZahlen; the comparison uses
                    ' the number at that position, not the bonus entry itself.
                    strWert = _
                    .LstZahlen.Items(.LstBonus.Items(intIndex))
                    If strErgebnis = strWert Then
                        booGefunden = True
                    End If
                Next
            End If
        End With
        '---------------------------
        'OUT---->Ausgabe  
        '---------------------------
        Return booGefunden
    End Function
    '------------------------------------------------------
    'Beliebigen Eintrag aus der ListBox .lstZahlen entfernen
    '------------------------------------------------------
    Public Function EntferneBeliebigeZahl() As Integer

        With Form1

            '---------------------------------
            'hier wird ein beliebiger Index ermittelt
            '---------------------------------
            EntferneBeliebigeZahl = rndZufall.Next(0, .LstZahlen.Items.Count)
            '---------------------------------------

        End With
        '---------------------------
        'OUT---->Index  
        '---------------------------
        Return EntferneBeliebigeZahl
    End Function
    '------------------------------------------------------
    'Die Bestimmte Zahl aus .lstZahlen entfernen
    '------------------------------------------------------
    Public Function EntferneZahl( _
                        ByVal strErgebnis As String) _
                        As Integer

        Dim intKey As Integer
        Dim strWert As String
        With Form1
            '----------------------------------------------------
            '*****Die Variable strErgebnis ist das Ergebniswert*****
            '----------------------------------------------------

            '-----------------------------------
            'hier wird der Index ermittelt, der entfernt werden soll
            '------------------------------------
            For intKey = .LstZahlen.Items.Count - 1 To 0 Step -1
                strWert = .LstZahlen.Items(intKey)

                If strWert = strErgebnis Then
                    '-------(wird ja zum Entfernen benötigt).----
                    EntferneZahl = intKey
                    Exit For
                End If
            Next
        End With
        '---------------------------
        'OUT---->Index  
        '---------------------------
        Return EntferneZahl
    End Function

End Module
