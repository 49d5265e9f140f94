''' <summary>
''' Runs the "Gute 13" solitaire window, where the player clicks open cards to mark them and
''' discards marked cards whose values add up to 13. Each card click passes a position to
''' SummeErmitteln and shows the returned sum in LblWa, which CmdAblegen_Click later reads and
''' checks against 13. Three list boxes hold the shared state: LstOffen holds the open card numbers,
''' LstTalon holds the stock with its top at index 0, and LstAblegen holds the marked positions.
''' While stock remains, discarded cards are refilled from it; after that they are only removed and
''' the table is redrawn. The flag booSpielIstBeendet decides whether discarding is still allowed
''' and whether closing asks for confirmation.
''' </summary>
Public Class Form1
    Private Tipp As New ToolTip
    ''' <summary>
    ''' Shown at startup and again at every new game.
    ''' </summary>
    Private strStartInfo As String = "Die Summe der Karten zum Ablegen muss 13 betragen." + vbNewLine &
                                       "Klicke auf die erste Karte die du wählen möchtest."

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Text = "Gute 13"
        ' KeyPreview lets the form's KeyDown handler see F1 even when a button or picture has the
        ' focus.
        KeyPreview = True

        LblInfo.ForeColor = Color.DarkGreen

        CmdAbbruch.Text = "Spiel ab&rechen"
        CmdNeu.Text = "&Neues Spiel"
        CmdEnde.Text = "B&eenden"
        CmdAnleitung.Text = "S&pielanleitung"
        CmdAblegen.Text = "&Karte(n) ablegen"
        ' Stays disabled until the deal below has finished; it is enabled further down.
        CmdAblegen.Enabled = False
        LblWa.Text = "0"
        ' By this legend only a King reaches 13 on its own; every other discard needs two or more
        ' cards, e.g. 6 + 7 or As + 3 + 9.
        Label2.Text = "As   = 1"
        Label3.Text = "2     = 2"
        Label4.Text = "3     = 3"
        Label5.Text = "4      = 4"
        Label6.Text = "5      = 5"
        Label7.Text = "6      = 6"
        Label8.Text = "7      = 7"
        Label9.Text = "8      = 8"
        Label10.Text = "9      = 9"
        Label11.Text = "10    = 10"
        Label12.Text = "J     = 11"
        Label13.Text = "D     = 12"
        Label14.Text = "K     = 13"

        GroupBox3.Text = "Werte der Karten"
        GroupBox2.Text = "Talon"
        GroupBox1.Text = "Ablage"

        MnuSpiel_Neu.Enabled = False

        ' The delays are in milliseconds, so a tip appears after one second and disappears after
        ' five.
        Tipp.AutoPopDelay = 5000
        Tipp.InitialDelay = 1000
        Tipp.ReshowDelay = 500
        Tipp.IsBalloon = True
        Tipp.ShowAlways = False
        Tipp.SetToolTip(CmdEnde, "Das Spiel beenden")
        Tipp.SetToolTip(CmdNeu, "Neues Spiel beginnen")
        Tipp.SetToolTip(CmdAblegen, "Gewählte Karten ablegen")
        Tipp.SetToolTip(CmdAnleitung, "Spielanleitung anzeigen")
        Tipp.SetToolTip(LblTalon, "Anzahl der Karten im Talon")
        Tipp.SetToolTip(LblInfo, "Informationen zum Spiel")
        Tipp.SetToolTip(LblWa, "Summe der markierten Karten")
        Tipp.SetToolTip(PictureBox10, "Talon")
        Tipp.SetToolTip(PictureBox11, "Ablage")
        Tipp.SetToolTip(GroupBox3, "List der Kartenwerte")

        ' LstAblegen holds positions 0 to 9, and sorting keeps them ascending. Each entry is a
        ' single digit, so text order matches numeric order, which the backward removal loops rely
        ' on.
        LstAblegen.Sorted = True

        ' IniArray and KartenZuweisung are called only here; StarteNeuePatience repeats just the
        ' deal, draw and unmark steps, in the same order.
        IniArray()
        KartenZuweisung()
        AlleKartenZiehen()
        ZeichneDasSpielfeld()
        MarkierungenAufheben()

        LblTalon.Text = LstTalon.Items.Count
        LblInfo.Text = strStartInfo

        booSpielIstBeendet = False
        CmdAblegen.Enabled = True

        LeseDatenStatistik()
        CmdNeu.Enabled = False
        ' Positions 0 to 9 are the open cards; index 10 is the stock picture and index 11 is the
        ' discard picture.
        For i = 0 To 9
            Tipp.SetToolTip(ZeichneKarte(i), "Klicken um die Karte zu markieren")
        Next
    End Sub

    ''' <summary>
    ''' Only shows a message; this click never marks a card or changes the sum.
    ''' </summary>
    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        LblInfo.ForeColor = Color.DarkRed
        LblInfo.Text = "Diese Karte liegt in der Ablage." + vbNewLine & "Sie kann nicht gewählt werden."
    End Sub 'PictureBox10_Click

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        SpielBeenden()
    End Sub 'CmdEnde_Click

    Private Sub PictureBox0_Click(sender As Object, e As EventArgs) Handles PictureBox0.Click
        ' Each card handler passes its own position, and the returned value becomes the text that
        ' CmdAblegen_Click later parses.
        LblWa.Text = SummeErmitteln(0)
    End Sub 'PictureBox0_Click

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        LblWa.Text = SummeErmitteln(1)
    End Sub 'PictureBox1_Click


    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        LblWa.Text = SummeErmitteln(2)
    End Sub 'PictureBox2_Click

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        LblWa.Text = SummeErmitteln(3)
    End Sub 'PictureBox3_Click

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblWa.Text = SummeErmitteln(4)
    End Sub 'PictureBox4_Click

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        LblWa.Text = SummeErmitteln(5)
    End Sub 'PictureBox5_Click

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        LblWa.Text = SummeErmitteln(6)
    End Sub 'PictureBox6_Click

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        LblWa.Text = SummeErmitteln(7)
    End Sub 'PictureBox7_Click

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        LblWa.Text = SummeErmitteln(8)
    End Sub 'PictureBox8_Click

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblWa.Text = SummeErmitteln(9)
    End Sub 'PictureBox9_Click

    ''' <summary>
    ''' intPos is a position in LstOffen, not a card number. The card at that position is drawn on
    ''' the discard picture and then replaced in place by the top stock card.
    ''' </summary>
    Private Sub EineKarteAblegen(intPos As Integer)

        ' With no stock left, this card is discarded without a replacement.
        If LstTalon.Items.Count = 0 Then
            ZeichneKarte(11).Image = KartenNr(Convert.ToInt32(LstOffen.Items(intPos))).Image
            ' Removing shifts every later position down by one, so callers must handle higher
            ' positions first.
            LstOffen.Items.RemoveAt(intPos)
            Exit Sub
        End If
        ' Ausgewählte Karte ziehen
        Dim intKarte As Integer = Convert.ToInt32(LstOffen.Items(intPos))
        ZeichneKarte(11).Image = KartenNr(intKarte).Image
        ' Aus dem Talon eine neue Karte ziehen
        Dim intKarte2 = Convert.ToInt32(LstTalon.Items(0))
        ZeichneKarte(intPos).Image = KartenNr(intKarte2).Image
        ' RemoveAt followed by Insert at the same index leaves all other positions unchanged, so
        ' the marked positions that remain still point at their cards.
        LstOffen.Items.RemoveAt(intPos)
        LstOffen.Items.Insert(intPos, CStr(intKarte2))
        LstTalon.Items.RemoveAt(0)
        LstOffen.Refresh()
        LstTalon.Refresh()
        ' Runs after every single card, so a group discard clears the marks once per card.
        MarkierungenAufheben()
        LblTalon.Text = CStr(LstTalon.Items.Count)
    End Sub
    ''' <summary>
    ''' Once the game is finished, the player only gets a notice, both in the label and in a message
    ''' box.
    ''' </summary>
    Private Sub CmdAblegen_Click(sender As Object, e As EventArgs) Handles CmdAblegen.Click
        If booSpielIstBeendet Then
            Dim s As String = "Die aktuelle Patience ist beendet."
            LblInfo.ForeColor = Color.DarkGreen
            LblInfo.Text = s + vbNewLine & "Klicke auf &Neues Spiel oder > B&eendet <."
            MessageBox.Show(s, "Gute 13", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Summenwert ermitteln und prüfen
        Dim intSumme As Integer = CInt(LblWa.Text)
        If intSumme <> 13 Then
            SpieleSound_Fehler()
            LblInfo.ForeColor = Color.DarkRed
            LblInfo.Text = "Die Summe der markierten Karten" + vbNewLine & "entspricht nicht 13."
            Exit Sub
        End If
        ' The branch is chosen by the stock as it was before the discard. A group discard can
        ' empty the stock midway, and EineKarteAblegen handles that card by card.
        If LstTalon.Items.Count <> 0 Then
            ' Karten mit Talon ersetzen
            MarkierteKartenAblegen()
        Else
            AblegenOhneTalon()
        End If

        ' TALON
        If LstTalon.Items.Count = 0 Then
            'Es ist kein Talon vorhanden
            ZeichneKarte(10).Visible = False
            LblTalon.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Used while stock remains; each marked position goes through EineKarteAblegen.
    ''' </summary>
    Private Sub MarkierteKartenAblegen()
        If LstAblegen.Items.Count = 0 Then
            LblInfo.Text = "Es wurden keine Karten zur Ablage markiert."
            Exit Sub
        End If
        ' The count is kept for the message below, because the list is cleared afterwards.
        Dim intAnzahl As Integer = LstAblegen.Items.Count
        Dim intKarte As Integer = 0
        ' The loop runs backwards. Example: marks 2 and 7 with one stock card left. Position 7 is
        ' refilled, then position 2 is removed without replacement. Going forwards would have
        ' shifted the card at 7 down to 6 before it was handled.
        For i = LstAblegen.Items.Count - 1 To 0 Step -1
            intKarte = Convert.ToInt32(LstAblegen.Items(i))
            EineKarteAblegen(intKarte)
        Next i

        LblInfo.ForeColor = Color.DarkGreen
        ' A single card can only sum to 13 if it is a King, hence this wording.
        If intAnzahl = 1 Then
            LblInfo.Text = "Ein König wurde abgelegt."
        Else
            LblInfo.Text = CStr(intAnzahl) + " Karten wurden erfolgreich abgelegt."
        End If
        LstAblegen.Items.Clear()
        ' Karten ohne Ersatz hinterlassen Lücken: Spielfeld neu zeichnen.
        If LstOffen.Items.Count < 10 Then SpielfeldNeueZeichnung()
        SpieleSound_Blip()

        ' TALON
        If LstTalon.Items.Count = 0 Then
            'Es ist kein Talon vorhanden
            ZeichneKarte(10).Visible = False
            LblTalon.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs when the stock was already empty; cards are only removed, so fewer than ten stay open.
    ''' </summary>
    Private Sub AblegenOhneTalon()
        ' Kein Talon
        If LstAblegen.Items.Count = 0 Then
            LblInfo.Text = "Es sind keine Karten markiert."
            Exit Sub
        End If

        Dim intItem As Integer
        ' Only the lowest marked position, which comes first in the sorted list, is looked up, so
        ' the discard picture shows that one card of the group.
        Dim intNrLstFromOld As Integer = CInt(LstAblegen.Items(0))
        ' Hole ein Exemplar der markierten Kartennummer aus der Liste
        intNrLstFromOld = LstOffen.Items.Item(intNrLstFromOld)
        ' Zeichne das Image direkt als Kopie auf die Ablage
        ZeichneKarte(11).Image = KartenNr(intNrLstFromOld).Image
        ' Entferne die markierten Kartennummern von hinten
        For i = LstAblegen.Items.Count - 1 To 0 Step -1
            intItem = Convert.ToInt32(LstAblegen.Items(i))
            ' Highest position first, so the earlier entries in LstAblegen still point at the same
            ' cards; marks 1 and 4 remove index 4 and then index 1.
            LstOffen.Items.RemoveAt(intItem)
            LstOffen.Refresh()
        Next i
        ' Schreibe die finalle Infomeldung raus
        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Text = "Karten wurden erfolgreich abgelegt."
        ' Lösche die Liste der Ablagemarkierungen
        LstAblegen.Items.Clear()
        ' Spielfeld neu zeichnen
        SpielfeldNeueZeichnung()
        SpieleSound_Blip()
    End Sub
    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        StarteNeuePatience()
    End Sub
    ''' <summary>
    ''' Shared by the button and the menu. It shows the stock picture again after it was hidden,
    ''' resets the finished flag and disables both new-game commands.
    ''' </summary>
    Private Sub StarteNeuePatience()
        CmdNeu.Enabled = False
        MnuSpiel_Neu.Enabled = False
        ZeichneKarte(10).Visible = True
        booSpielIstBeendet = False
        SpieleSound_Blip()
        AlleKartenZiehen()
        ZeichneDasSpielfeld()
        MarkierungenAufheben()
        CmdAblegen.Enabled = True
        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Text = strStartInfo
    End Sub 'StarteNeuePatience

    ''' <summary>
    ''' A finished game closes at once. Otherwise the player is asked, and No is the default button,
    ''' so pressing Enter does not close the window.
    ''' </summary>
    Private Sub SpielBeenden()
        If booSpielIstBeendet Then
            Close()
            Exit Sub
        Else
            SpieleSound_Frage()
            Dim strMessage As String = "Bist du sicher," + vbNewLine & "dass du das Spiel beenden möchtest?"
            Dim strTitle As String = "Spiel beenden"
            Dim msgBoxbuttons As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2
            Dim msgBoxicon As MessageBoxIcon = MessageBoxIcon.Question
            Dim dlgResult As DialogResult = MessageBox.Show(strMessage, strTitle, msgBoxbuttons, msgBoxicon, defaultButton)
            If dlgResult = DialogResult.Yes Then Close()
        End If
    End Sub 'SpielBeenden

    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        StarteNeuePatience()
    End Sub 'MnuSpiel_Neu_Click
    Private Sub MnuSpiel_Ende_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Ende.Click
        SpielBeenden()
    End Sub 'MnuSpiel_Ende_Click

    Private Sub MnuSound_An_Click(sender As Object, e As EventArgs) Handles MnuSound_An.Click
        SoundEinstellungen()
    End Sub
    Private Sub MnuSound_Aus_Click(sender As Object, e As EventArgs) Handles MnuSound_Aus.Click
        SoundEinstellungen()
    End Sub
    ''' <summary>
    ''' Both menu items call this toggle, so every click flips the pair no matter which item was
    ''' clicked.
    ''' </summary>
    Private Sub SoundEinstellungen()
        ' Genau einer der beiden Menüpunkte ist angehakt.
        If MnuSound_An.Checked Then
            MnuSound_An.Checked = False
            MnuSound_Aus.Checked = True
        Else
            MnuSound_An.Checked = True
            MnuSound_Aus.Checked = False
        End If
    End Sub

    Private Sub MnuInfo_allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_allgemein.Click
        ' Shown modally, so the game window waits until the dialog is closed.
        FrmAbout.ShowDialog()
    End Sub 'MnuInfo_allgemein_Click
    Private Sub MnuInfo_Statistik_Click(sender As Object, e As EventArgs) Handles MnuInfo_Statistik.Click
        FrmStatistik.ShowDialog()
    End Sub

    ' Zeige das Spielanleitung (XPS Datei)
    Private Sub ZeigeSpielAnleitung()
        ' A relative path, resolved against the process's current working directory.
        Dim strPfad As String = "gute13_2026.xps"

        Try
            ' "UseShellExecute = True" stellt sicher, dass die Standard-App genutzt wird
            Dim startInfo As New ProcessStartInfo(strPfad) With {
                .UseShellExecute = True
            }
            ' With UseShellExecute the file opens in whatever application the system associates
            ' with .xps. A missing file or a missing association raises an exception, which is
            ' shown below.
            Process.Start(startInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Gute 13", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CmdAnleitung_Click(sender As Object, e As EventArgs) Handles CmdAnleitung.Click
        ZeigeSpielAnleitung()
    End Sub


    Private Sub MnuInfo_Anleitung_Click(sender As Object, e As EventArgs) Handles MnuInfo_Anleitung.Click
        ZeigeSpielAnleitung()
    End Sub


    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' Works from any control on the form because KeyPreview is set in Form1_Load.
            Case Keys.F1
                ' Start der Spielanleitung
                ZeigeSpielAnleitung()
        End Select
    End Sub 'Form1_KeyDown

End Class
