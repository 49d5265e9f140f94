Module ModDiamanten

    ''' <summary>
    ''' L0-L63: je vier Hinweiszahlen links pro Zeile (L(Zeile*4)..+3) und oben pro Spalte
    ''' (L(32+Spalte*4)..+3); die Zahl direkt am Spielfeld hat den kleinsten Index.
    ''' </summary>
    Public Anzahl(63) As Label
    ''' <summary>Die Spielfelder PictureBox0-PictureBox63, zeilenweise von links oben.</summary>
    Public ZeichneDiamanten(63) As PictureBox
    ''' <summary>
    ''' Bilder aus FrmDiamanten: 0 gefundener Diamant, 2 verdecktes Feld, 3 gesperrtes Feld,
    ''' 4 Fehlversuch.
    ''' </summary>
    Public BildNr(4) As PictureBox

    Public booGefunden(63) As Boolean
    Public booFehler(63) As Boolean
    Public booFeldMarkiert(63) As Boolean
    Public booEinDiamant(63) As Boolean

    Public intAnzahlRunden As Integer = 0
    Public intFehlVersuche As Integer = 0
    Public intSpeichernWiederholen As Integer = 0

    'Spielregeln einer Runde
    Const intDiamantenProRunde As Integer = 20
    Const intPunkteProRunde As Integer = 100     'minus 10 Punkte je Fehlversuch
    Const intMaxFehlVersuche As Integer = 10     'beim 10. Fehlversuch ist die Runde verloren

    Private Zufall As New Random
    'zuletzt gespeicherter Spielstand (für PicSave)
    Private strSpielstandDatei As String = ""

    Sub IniArrays()
        With Form1
            For i As Integer = 0 To 63
                Anzahl(i) = .Controls("L" & i)
                ZeichneDiamanten(i) = .Controls("PictureBox" & i)
            Next
        End With
        With FrmDiamanten
            BildNr = { .PictureBox1, .PictureBox2, .PictureBox3, .PictureBox4, .PictureBox5}
        End With
    End Sub

    Sub ZeichneAlleSpielSteine()
        'alle Felder verdeckt zeichnen
        For i As Integer = 0 To 63
            ZeichneDiamanten(i).Image = BildNr(2).Image
        Next
    End Sub

    Sub AlleDiamantenZeichnen()
        'jedes Feld, das als gefunden gilt, als Diamant zeichnen
        For i As Integer = 0 To 63
            If booGefunden(i) Then ZeichneDiamanten(i).Image = BildNr(0).Image
        Next
    End Sub

    Sub StarteEineSpielrunde()
        'neue Verteilung der Diamanten
        For i As Integer = 0 To 63
            booEinDiamant(i) = False
            booGefunden(i) = False
            booFehler(i) = False
            booFeldMarkiert(i) = False
        Next
        Dim intGelegt As Integer = 0
        Do While intGelegt < intDiamantenProRunde
            Dim intFeld As Integer = Zufall.Next(0, 64)
            If Not booEinDiamant(intFeld) Then booEinDiamant(intFeld) = True : intGelegt += 1
        Loop
        intFehlVersuche = 0
        ZeichneAlleSpielSteine()

        'Hinweiszahlen für jede Zeile (links) und jede Spalte (oben)
        For intNr As Integer = 0 To 7
            SchreibeKetten(intNr * 8, 1, intNr * 4)
            SchreibeKetten(intNr, 8, 32 + intNr * 4)
        Next

        With Form1
            'Speichern und Laden erst wieder nach der Runde
            .MnuSpiel_Save.Enabled = False
            .MnuSpiel_open.Enabled = False
            .PicSave.Enabled = False
            If .CheckBox1.Checked Then VierDiamanten()
        End With
        SpieleSound_Whoosh()
        ProbeSpielBeendet()
    End Sub

    ''' <summary>
    ''' Schreibt die Längen der Diamantenketten einer Zeile oder Spalte (8 Felder ab intStart im
    ''' Abstand intSchritt) in die vier Labels ab intLabel, die letzte Kette steht am Spielfeld.
    ''' Beispiel: Zeile mit Diamanten auf 0,1,2 und 5 ergibt L(+0)=1, L(+1)=3.
    ''' </summary>
    Private Sub SchreibeKetten(intStart As Integer, intSchritt As Integer, intLabel As Integer)
        Dim Ketten As New ArrayList
        Dim intLaenge As Integer = 0
        For k As Integer = 0 To 8
            If k < 8 AndAlso booEinDiamant(intStart + k * intSchritt) Then
                intLaenge += 1
            ElseIf intLaenge > 0 Then
                Ketten.Insert(0, intLaenge)
                intLaenge = 0
            End If
        Next
        For j As Integer = 0 To 3
            If j < Ketten.Count Then Anzahl(intLabel + j).Text = Ketten(j) Else Anzahl(intLabel + j).Text = ""
        Next
    End Sub

    Sub VierDiamanten()
        'Starthilfe: die ersten vier noch verdeckten Diamanten werden gezeigt
        Dim intGezeigt As Integer = 0
        For i As Integer = 0 To 63
            If intGezeigt < 4 AndAlso booEinDiamant(i) AndAlso Not booGefunden(i) Then
                booGefunden(i) = True
                ZeichneDiamanten(i).Image = BildNr(0).Image
                intGezeigt += 1
            End If
        Next
    End Sub

    Sub ProbeSpielBeendet()
        Dim intNoch As Integer = 0
        For i As Integer = 0 To 63
            If booEinDiamant(i) And Not booGefunden(i) Then intNoch += 1
        Next

        With Form1
            .LblDi.Text = intNoch
            If intNoch = 0 Then
                'Runde gewonnen: 100 Punkte minus 10 je Fehlversuch
                .LblPu.Text = CInt(.LblPu.Text) + intPunkteProRunde - 10 * intFehlVersuche
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = "Alle Diamanten gefunden!" & vbCrLf & "Klicke auf > Weiter <."
                .CmdOK.Text = "Weiter"
                .CmdOK.Enabled = True
                .MnuSpiel_Weiter.Text = "Weiter"
                .MnuSpiel_Weiter.Enabled = True
                .MnuSpiel_Save.Enabled = True
                .MnuSpiel_open.Enabled = True
                .PicSave.Enabled = True
                ProbeEintragAlsBesterSpieler()
            ElseIf intFehlVersuche >= intMaxFehlVersuche Then
                'Runde verloren
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = "Zu viele Fehlversuche." & vbCrLf & "Klicke auf > Wiederholen <."
                .CmdOK.Text = "Wiederholen"
                .CmdOK.Enabled = True
                .MnuSpiel_Weiter.Text = "Spiel wiederholen"
                .MnuSpiel_Weiter.Enabled = True
            Else
                Exit Sub
            End If
        End With
        'Runde beendet: alle Felder gelten als gefunden, weitere Klicks werden ignoriert
        For i As Integer = 0 To 63
            booGefunden(i) = True
        Next
    End Sub

    ''' ---------------------------------------------------------------------
    ''' ---- CODEBEREICH ZUM SPEICHERN DES LAUFENDEN SPIELSTANDES
    ''' ---------------------------------------------------------------------
    Public Sub SpeichereSpielstand()
        With Form1.SaveFileDialog1
            .Title = "Spielstand speichern"
            .Filter = "Spielstand-Diamantensuche (*.dia)|*.dia"
            .InitialDirectory = strPfadSpeicherOrt
            If .ShowDialog() = DialogResult.OK Then
                strSpielstandDatei = .FileName
                SpeichernInBekanntemPfad()
            End If
        End With
    End Sub

    Public Sub SpeichernInBekanntemPfad()
        'Kopfzeile, Punkte, Spielrunde
        Try
            Dim SchreibStrom As New IO.StreamWriter(strSpielstandDatei)
            SchreibStrom.WriteLine("diamanten")
            SchreibStrom.WriteLine(Form1.LblPu.Text)
            SchreibStrom.WriteLine(intAnzahlRunden)
            SchreibStrom.Close()
            Form1.PicSave.Visible = True
            Form1.LblInfo.Text = "Der Spielstand wurde gespeichert."
        Catch ex As Exception
            MessageBox.Show("Fehler: " & vbCrLf & "Fehler beim Speichern der Datei.", "Diamantensuche",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' ---------------------------------------------------------------------
    ''' ---- CODEBEREICH ZUM LADEN DES GESPEICHERTEN SPIELSTANDES
    ''' ---------------------------------------------------------------------
    Public Sub OeffneSpielstand()
        'ListBox2 bleibt leer, wenn nichts geladen wird
        Form1.ListBox2.Items.Clear()
        With Form1.OpenFileDialog1
            .Title = "Datei auswählen"
            .Filter = "Spielstand-Diamantensuche (*.dia)|*.dia"
            .FileName = ""
            .InitialDirectory = strPfadSpeicherOrt
            If .ShowDialog() = DialogResult.OK Then
                Try
                    For Each strZeile As String In IO.File.ReadAllLines(.FileName)
                        Form1.ListBox2.Items.Add(strZeile)
                    Next
                Catch ex As Exception
                    MessageBox.Show("Fehler:" & vbCrLf & ex.Message, "Diamantensuche",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End With
    End Sub

End Module
