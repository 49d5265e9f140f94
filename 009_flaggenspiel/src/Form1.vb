''' <summary>
''' Runs a memory game on sixteen picture fields holding eight flag pairs. Each Pic click goes to
''' FeldKlick, which turns a field over, locks it with booGesperrt and, on the second field of a
''' move, counts a try and compares the fields' image numbers. A match hides both fields. A miss
''' calls SperreKlicks and starts Timer1 for one second; the tick covers both fields with BildNr(0)
''' and calls GibKlicksFrei. The preview uses the same timer for two seconds, and booVorschau tells
''' the tick which of the two waits has ended.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' FeldKlick tests this against -1 to tell a first click from a second one. Timer1_Tick still
    ''' needs it to cover the first field after a miss, so it goes back to -1 only after that
    ''' cover-up.
    ''' </summary>
    Private intErstesFeld As Integer = -1   'erstes aufgedecktes Feld eines Zuges, -1 = keines
    ''' <summary>
    ''' This is set only on the second click of a move and is read only by Timer1_Tick.
    ''' </summary>
    Private intZweitesFeld As Integer
    Private intPaare As Integer = 0         'gefundene Paare
    ''' <summary>
    ''' Timer1 serves two waits: True means the running wait is the 2000 ms preview, and False means
    ''' the 1000 ms pause after a miss.
    ''' </summary>
    Private booVorschau As Boolean = False  'der Timer beendet die Vorschau

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Flaggenspiel"
        CmdNeu.Text = "&Neues Spiel"
        CmdVorschau.Text = "&Vorschau"
        CmdEnde.Text = "B&eenden"

        'Arrays mit Feldern und Flaggen initialisieren (nur einmal)
        IniArrays()

        'Spiel beginnen
        NeuesSpiel()
    End Sub

    Private Sub NeuesSpiel()
        ' The timer is stopped first so that no pending tick from the old game's miss or preview
        ' reaches the new board.
        Timer1.Enabled = False
        booVorschau = False
        intErstesFeld = -1
        intPaare = 0
        'Flaggen verteilen, dann alle Felder grün zudecken
        StarteSpiel()
        ZeichneGrueneFelder()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        NeuesSpiel()
    End Sub

    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        NeuesSpiel()
    End Sub

    Private Sub CmdVorschau_Click(sender As Object, e As EventArgs) Handles CmdVorschau.Click
        'Alle Flaggen kurz zeigen; ein angefangener Zug wird dabei wieder zugedeckt.
        SperreKlicks()
        ' A half-finished move is dropped here; its open field is covered again with all the
        ' others when the preview tick calls ZeichneGrueneFelder.
        intErstesFeld = -1
        Vorschau()
        ' This is set before the timer starts, so the coming tick takes the preview branch and not
        ' the miss branch.
        booVorschau = True
        Timer1.Interval = 2000
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling the timer at once makes each start yield exactly one tick.
        Timer1.Enabled = False
        If booVorschau Then
            'Ende der Vorschau: alles wieder grün
            booVorschau = False
            ZeichneGrueneFelder()
        Else
            'Kein Paar: beide Felder wieder zudecken
            ZeichneBilder(intErstesFeld).Image = BildNr(0).Image
            ZeichneBilder(intZweitesFeld).Image = BildNr(0).Image
            intErstesFeld = -1
        End If
        LblInfo.Text = "Klicke auf ein grünes Feld," & vbCrLf & "oder auf > Vorschau <."
        ' This runs after both branches, so it undoes the SperreKlicks call made before either
        ' wait began.
        GibKlicksFrei()
    End Sub

    Private Sub FeldKlick(ByVal intFeld As Integer)
        ' A second click on the field already open in this move returns here, because that field
        ' was locked on its first click. Without this, one field could count as both halves of a
        ' pair.
        If booGesperrt(intFeld) Then Exit Sub

        'Flagge zeigen; das Feld bleibt gesperrt, bis der Zug vorbei ist.
        ZeichneBilder(intFeld).Image = BildNr(intBildFeldPosition(intFeld)).Image
        booGesperrt(intFeld) = True

        If intErstesFeld = -1 Then
            intErstesFeld = intFeld
            LblInfo.Text = "Klicke auf ein zweites grünes Feld."
            Exit Sub
        End If

        'Zweites Feld: einen Versuch zählen
        intZweitesFeld = intFeld
        ' Only second clicks count as tries: a miss on A/B followed by a match on C/D makes 2.
        intVersuche = intVersuche + 1
        LblVersuch.Text = CType(intVersuche, String)

        ' Fields match by image number, not by position: for example, fields 3 and 11 match when
        ' both map to the same flag number.
        If intBildFeldPosition(intErstesFeld) = intBildFeldPosition(intZweitesFeld) Then
            'Paar gefunden: beide Felder verschwinden
            ZeichneBilder(intErstesFeld).Visible = False
            ZeichneBilder(intZweitesFeld).Visible = False
            ' A match needs no timer, so the move state is cleared at once and the next click
            ' starts a new move.
            intErstesFeld = -1
            intPaare = intPaare + 1
            ' Eight pairs means all sixteen fields are hidden.
            If intPaare = 8 Then
                SpieleSoundTada()
                LblInfo.Text = "Gewonnen! Alle Paare gefunden" & vbCrLf & "mit " & intVersuche & " Versuchen."
            Else
                LblInfo.Text = "Ein Paar gefunden." & vbCrLf & "Klicke auf ein grünes Feld."
            End If
        Else
            'Kein Paar: Klicks sperren, nach kurzer Zeit wieder zudecken
            SpieleSoundBeep()
            ' Clicks stay blocked while both flags are shown, so a third field cannot open before
            ' the tick covers the pair.
            SperreKlicks()
            LblInfo.Text = "Leider kein Paar."
            Timer1.Interval = 1000
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Pic0_Click(sender As Object, e As EventArgs) Handles Pic0.Click
        FeldKlick(0)
    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        FeldKlick(1)
    End Sub

    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        FeldKlick(2)
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        FeldKlick(3)
    End Sub

    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        FeldKlick(4)
    End Sub

    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        FeldKlick(5)
    End Sub

    Private Sub Pic6_Click(sender As Object, e As EventArgs) Handles Pic6.Click
        FeldKlick(6)
    End Sub

    Private Sub Pic7_Click(sender As Object, e As EventArgs) Handles Pic7.Click
        FeldKlick(7)
    End Sub

    Private Sub Pic8_Click(sender As Object, e As EventArgs) Handles Pic8.Click
        FeldKlick(8)
    End Sub

    Private Sub Pic9_Click(sender As Object, e As EventArgs) Handles Pic9.Click
        FeldKlick(9)
    End Sub

    Private Sub Pic10_Click(sender As Object, e As EventArgs) Handles Pic10.Click
        FeldKlick(10)
    End Sub

    Private Sub Pic11_Click(sender As Object, e As EventArgs) Handles Pic11.Click
        FeldKlick(11)
    End Sub

    Private Sub Pic12_Click(sender As Object, e As EventArgs) Handles Pic12.Click
        FeldKlick(12)
    End Sub

    Private Sub Pic13_Click(sender As Object, e As EventArgs) Handles Pic13.Click
        FeldKlick(13)
    End Sub

    Private Sub Pic14_Click(sender As Object, e As EventArgs) Handles Pic14.Click
        FeldKlick(14)
    End Sub

    Private Sub Pic15_Click(sender As Object, e As EventArgs) Handles Pic15.Click
        FeldKlick(15)
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        SpielBeenden()
    End Sub

    Private Sub MnuSpiel_beenden_Click(sender As Object, e As EventArgs) Handles MnuSpiel_beenden.Click
        SpielBeenden()
    End Sub

    ''' <summary>
    ''' Button2 (No) is the default, so pressing Enter in the dialog does not close the game.
    ''' </summary>
    Private Sub SpielBeenden()
        SpieleSoundFrage()
        If MessageBox.Show("Bist du sicher," & vbNewLine & "dass du das Spiel beenden möchtest?", "Spiel beenden",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub MnuSound_An_Click(sender As Object, e As EventArgs) Handles MnuSound_An.Click
        SoundEinstellungen()
    End Sub

    Private Sub MnuSound_Aus_Click(sender As Object, e As EventArgs) Handles MnuSound_Aus.Click
        SoundEinstellungen()
    End Sub

    ''' <summary>
    ''' Both menu items call this, so clicking the item that is already checked also flips the
    ''' setting.
    ''' </summary>
    Private Sub SoundEinstellungen()
        'Genau einer der beiden Menüpunkte ist abgehakt.
        If MnuSound_An.Checked = True Then
            MnuSound_An.Checked = False
            MnuSound_Aus.Checked = True
        Else
            MnuSound_An.Checked = True
            MnuSound_Aus.Checked = False
        End If
    End Sub
End Class
