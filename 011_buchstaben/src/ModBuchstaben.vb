''' <summary>
''' Plays rounds of a word-guessing game on Form1. Each round draws a random term and removes it
''' from LstAlle, enables empty letter boxes up to the term's length, joins and compares the typed
''' letters, and scores a correct guess. IniArrays must run first so that AlleBuchstaben and
''' AlleEingabeFelder hold the 15 labels and boxes by position; the code relies on terms of at most
''' 15 characters, one box per character. The yellow colour given to empty boxes marks the letters
''' the player typed, and those are what earn points. After round 20 the best-player check in
''' ModBesteSpieler runs, and NeueSpielRunde resets the board.
''' </summary>
Module ModBuchstaben

    ''' <summary>
    ''' Also shown in TxtBegriff, whose text is what the length loops and the comparison actually
    ''' use.
    ''' </summary>
    Public strBegriff As String         ' der gesuchte Begriff
    Public intLang As Integer = 0       ' wie lang ist der Begriff ?
    Public AlleBuchstaben As New ArrayList      ' Buchstaben des gesuchten Begriffes in Label
    Public AlleEingabeFelder As New ArrayList       ' in diesen Feldern wird der Begriff geraten
    ''' <summary>
    ''' Counts drawn terms; PunkteZuweisen starts the best-player check when it equals 20.
    ''' </summary>
    Public intSpielRunde As Integer = 0



    ''' <summary>
    ''' Position n maps to Lbl n and TextBox n; repeated calls would append duplicates after the
    ''' first 15.
    ''' </summary>
    Public Sub IniArrays()
        With Form1
            AlleBuchstaben.Add(.Lbl0)
            AlleBuchstaben.Add(.Lbl1)
            AlleBuchstaben.Add(.Lbl2)
            AlleBuchstaben.Add(.Lbl3)
            AlleBuchstaben.Add(.Lbl4)
            AlleBuchstaben.Add(.Lbl5)
            AlleBuchstaben.Add(.Lbl6)
            AlleBuchstaben.Add(.Lbl7)
            AlleBuchstaben.Add(.Lbl8)
            AlleBuchstaben.Add(.Lbl9)
            AlleBuchstaben.Add(.Lbl10)
            AlleBuchstaben.Add(.Lbl11)
            AlleBuchstaben.Add(.Lbl12)
            AlleBuchstaben.Add(.Lbl13)
            AlleBuchstaben.Add(.Lbl14)

            AlleEingabeFelder.Add(.TextBox0)
            AlleEingabeFelder.Add(.TextBox1)
            AlleEingabeFelder.Add(.TextBox2)
            AlleEingabeFelder.Add(.TextBox3)
            AlleEingabeFelder.Add(.TextBox4)
            AlleEingabeFelder.Add(.TextBox5)
            AlleEingabeFelder.Add(.TextBox6)
            AlleEingabeFelder.Add(.TextBox7)
            AlleEingabeFelder.Add(.TextBox8)
            AlleEingabeFelder.Add(.TextBox9)
            AlleEingabeFelder.Add(.TextBox10)
            AlleEingabeFelder.Add(.TextBox11)
            AlleEingabeFelder.Add(.TextBox12)
            AlleEingabeFelder.Add(.TextBox13)
            AlleEingabeFelder.Add(.TextBox14)
        End With


    End Sub

    Public Sub BegriffAnzeigen()

        ' A new Random is created on each call and seeded from the system clock.
        Dim rndZufall As New Random
        Dim intGesucht As Integer

        With Form1
            intSpielRunde = intSpielRunde + 1
            .LblBe.Text = intSpielRunde              ' Anzahl der gesuchten Begriffe

            ' Auswählen des gesuchten Begriffes
            intGesucht = rndZufall.Next(0, .LstAlle.Items.Count)
            ' Random.Next excludes its upper bound, so the index lies in 0 to Count-1; the list
            ' must not be empty, or Items(0) throws.
            strBegriff = .LstAlle.Items.Item(intGesucht)
            .TxtBegriff.Text = strBegriff
            .LblWarnung.Text = ""

            ' allgemeine INFO anzeigen (wie viele Buchstaben hat der Begriff)
            intLang = .TxtBegriff.Text.Length
            .LblInfo.Text = "Der gesucht Begriff hat " & intLang & " Buchstaben."

            ' Removing the drawn term means no term repeats until the list is loaded again.
            .LstAlle.Items.RemoveAt(intGesucht)        ' aktuellen Begriff löschen
        End With
    End Sub


    Public Sub BuchstabenEingeben()
        Dim intFeld As Integer = 0

        With Form1

            ' die Boxen für die Buchstaben werden schreibberechtigt
            .GroupBox2.Enabled = True
            .GroupBox3.Enabled = False
            .CmdEingabe.Enabled = False

            ' alle Textboxen Hellgelb versehen
            For intFeld = 0 To .TxtBegriff.Text.Length - 1
                If AlleEingabeFelder(intFeld).Text = "" Then
                    AlleEingabeFelder(intFeld).Enabled = True
                    AlleEingabeFelder(intFeld).BackColor = Color.Yellow
                End If

            Next
            ' und den Fokus in das erste Eingabefeld setzen
            For intFeld = 0 To .TxtBegriff.Text.Length - 1
                If AlleEingabeFelder(intFeld).Text = "" Then
                    AlleEingabeFelder(intFeld).Select()
                    Exit For
                End If
            Next
            ' Die Box für den gesuchten Begriff kann gelöscht werden.
            .CmdEingabe.Enabled = False
            .CmdOK.Enabled = True
            .LblWarnung.ForeColor = Color.Red
            .LblWarnung.Text = "ACHTUNG: Es können nur Buchstaben eingegeben werden." & vbCrLf &
                        "Der Fokus springt nach jeder Eingabe automatisch in das nächste Textfeld."

        End With
    End Sub 'BuchstabenEingeben

    Public Sub ProbeBegriffErraten()
        Dim intFeld As Integer = 0
        Dim intNichtAusgefüllt As Integer = 0
        Dim strAusgabe As String
        With Form1
            ' Prüfen der Eingaben: sind alle Felder ausgefüllt ?
            For intFeld = 0 To .TxtBegriff.Text.Length - 1
                If AlleEingabeFelder(intFeld).Text = "" Then

                    intNichtAusgefüllt = intNichtAusgefüllt + 1
                End If
            Next

            If intNichtAusgefüllt <> 0 Then
                MessageBox.Show("Es wurden nicht alle Buchstaben eingegeben!", "Buchstabensuppe", MessageBoxButtons.OK)
                .LblInfo.Text = "Es wurden nicht alle Buchstaben eingegeben!"

                Exit Sub
            End If

            ' Prüfen ob der Begriff dem eingegebenen entspricht
            strAusgabe = ""               ' zuerst leere Variable ausgebenn
            ' Boxes are joined in order; a box may hold more than one character, which the next
            ' check catches.
            For intFeld = 0 To .TxtBegriff.Text.Length - 1
                strAusgabe = strAusgabe & AlleEingabeFelder(intFeld).Text     ' dann die Ausgabe addieren
            Next

            ' prüfen, ob u.U. ein Begriff eingegeben wird, der länger ist als der gesuchte
            If strAusgabe.Length - 1 > .TxtBegriff.Text.Length - 1 Then
                MessageBox.Show("Zuviele Buchstaben im letzen Textfeld" & vbCrLf &
                        "Korrigiere die Eingabe", "Fehler", MessageBoxButtons.OK)

                Exit Sub
            End If

            .LblVergleich.Text = strAusgabe                              ' Der eingegebene Begriff
            If .LblVergleich.Text = .TxtBegriff.Text Then             ' mit dem gesuchten Begriff vergleichen
                .LblInfo.Text = .TxtBegriff.Text & " " & "ist der gesuchte Begriff."
                ' Only a correct guess scores; a wrong one leaves the total unchanged.
                PunkteZuweisen()
            Else
                .LblInfo.Text = strAusgabe & " " & "ist nicht der gesuchte Begriff." & vbCrLf & .TxtBegriff.Text & " " & "wäre der Begriff gewesen."
            End If

            .LblWarnung.ForeColor = Color.Black
            .LblWarnung.Text = "Klicke auf > Nächster Begriff <."
            .CmdBegriff.Enabled = True

        End With
    End Sub

    Public Sub PunkteZuweisen()
        Dim intFeld As Integer
        Dim intPunktestand As Integer
        Dim intBonus As Integer
        Dim intRunde As Integer
        Dim intAktuellerStand As Integer

        With Form1
            ' Buttons zum Prüfen deaktivieren
            .CmdOK.Enabled = False

            ' FARBE der Textfelder prüfen
            intPunktestand = 0
            ' Counts the yellow boxes, which are the letters the player had to type.
            For intFeld = 0 To .TxtBegriff.Text.Length - 1
                ' The box is an Object in the ArrayList, so BackColor is cast to Color for the
                ' comparison.
                Select Case CType(AlleEingabeFelder(intFeld).BackColor, Color)
                    Case Color.Yellow
                        ' gelbe Felder zählen
                        intPunktestand = intPunktestand + 1
                End Select
            Next

            ' jedes richtige Feld bringt 10 Punkte
            intRunde = intPunktestand * 10


            ' Bonus für ganze Wörter
            Select Case intPunktestand
                ' Fewer than five typed letters leave intBonus at its default of 0; for example, 7
                ' letters give 70 round points plus a bonus of 50.
                Case 5, 6
                    intBonus = 20
                Case 7
                    intBonus = 50
                Case Is >= 8
                    intBonus = 100
            End Select

            ' aktuelle Punkte anzeigen
            .LblBo.Text = intBonus
            .LblRu.Text = intRunde

            ' der geminte Punktewert
            intAktuellerStand = CInt(.LblPu.Text) + intBonus + intRunde
            ' LblPu accumulates across rounds: a total of 300 with six typed letters becomes 300 +
            ' 20 + 60 = 380.
            .LblPu.Text = intAktuellerStand

            .CmdBegriff.Enabled = False

            ' Fires only when the count equals exactly 20, so later rounds do not repeat the
            ' check.
            If intSpielRunde = 20 Then
                .CmdBegriff.Text = "Erster &Begriff"
                .LblInfo.Text = "Klicke auf > Erster Begrfiff <, " & vbCrLf & "wenn Du ein neus Spiel zu starten"
                ProbeEintragAlsBesterSpieler()                                  ' Prüfen, ob der Spieler zu den Besten gehört
            End If
        End With
        '--- Ende

    End Sub

    ''' <summary>
    ''' Resets the round display and all 15 boxes; the total in LblPu and intSpielRunde are not
    ''' touched.
    ''' </summary>
    Public Sub NeueSpielRunde()
        With Form1
            .LblWarnung.ForeColor = Color.Black
            .LblWarnung.Text = ""
            .CmdBegriff.Text = "Nächster &Begriff"
            .LblInfo.Text = ""
            .CmdBegriff.Select()
            .GroupBox3.Enabled = True
            .GroupBox4.Enabled = True
            .CmdBuch1.Enabled = True
            .CmdBuch2.Enabled = True
            .CmdBuch3.Enabled = True
            .TxtBegriff.Text = ""
            .LblRu.Text = "0"
            .LblBo.Text = "0"
        End With

        ' Covers all 15 positions filled by IniArrays, whatever the last term's length was.
        For n As Integer = 0 To 14
            AlleEingabeFelder(n).Enabled = False                ' die Eingabefelder deaktivieren
            AlleBuchstaben(n).Text = ""                         ' die TestLabel löschen
            AlleEingabeFelder(n).Text = ""                      ' die Eingabefelder löschen
        Next

    End Sub

End Module
