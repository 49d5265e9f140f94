Public Class Form1
    Dim strSpielanleitung As String = "quiz_2026.xps"

#Region "Start / Ende"
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The order of the Add calls sets the indexes. 0 is the question, 1 to 4 are the answers,
        ' and 5 is TxtA5, whose text holds the number of the correct answer.
        Antworten.Add(TxtA0)
        Antworten.Add(TxtA1)
        Antworten.Add(TxtA2)
        Antworten.Add(TxtA3)
        Antworten.Add(TxtA4)
        Antworten.Add(TxtA5)

        ' Cmd0 takes index 0 so that the button indexes match the answer numbers 1 to 4.
        Auswahl.Add(Cmd0)
        Auswahl.Add(CmdA1)
        Auswahl.Add(CmdA2)
        Auswahl.Add(CmdA3)
        Auswahl.Add(CmdA4)


        Text = "Quiz"
        CmdFrage.Text = "Erste &Frage"
        CmdAusblenden.Text = "Eine Antwort aus&blenden"
        CmdEnde.Text = "Quiz b&eenden"
        GroupBox1.Text = "Frage"
        GroupBox2.Text = "Mögliche Antworten"
        CmdA1.Text = "&A"
        CmdA2.Text = "&B"
        CmdA3.Text = "&C"
        CmdA4.Text = "&D"

        ' Beste Spieler initialisieren:
        iniArrays()

        ' lese die Fragen und Antworten aus der Text-Datei:
        LeseDatenAusDatei()

        ' initialisiert nur für dieses Spiel wichtige Variablen:
        GrundEinstellung()

        LblInfo.Text = "Klicken Sie auf die Schaltfläche > Frage stellen <," & vbNewLine &
            " um den Quiz zu beginnen."

        LeseDatenBesterSpieler()

    End Sub
#End Region

#Region "Neues Spiel"
    Private Sub EinNeuesSpiel()
        ' With fewer than 20 questions left, a new game would run out of questions before its end.
        If LstAlleFragen.Items.Count < intMAXFRAGEN Then Exit Sub

        intAllePunkte = 0
        LblPunkte.Text = intAllePunkte

        intAnzahlFragen = 0
        LblNr.Text = intAnzahlFragen

        FrageStellen()

    End Sub
#End Region

#Region "Neue Frage"
    Private Sub CmdFrage_Click(sender As Object, e As EventArgs) Handles CmdFrage.Click

        ' The text is compared with its mnemonic "&". Wherever the caption is set to "&Neues
        ' Spiel", it must match exactly, or a new game never starts from this button.
        If CmdFrage.Text = "&Neues Spiel" Then
            EinNeuesSpiel()
            Exit Sub
        End If

        FrageStellen()

    End Sub

    Private Sub FrageStellen()
        CmdAusblenden.Enabled = True
        FrageAuswaehlen()


        GroupBox2.Enabled = True

        intAusblenden = 0

        ' This includes Cmd0 and turns back on the buttons disabled by hiding in the previous
        ' question.
        For x = 0 To 4
            Auswahl(x).Enabled = True
        Next
    End Sub
#End Region

#Region "Eine Antwort ausblenden"
    Private Sub CmdAusblenden_Click(sender As Object, e As EventArgs) Handles CmdAusblenden.Click
        ' es werden Antworten per Zufall ausgeblendet
        ' in der Variablen intAusblenden wird mitgezählt,
        ' wie viele Antworten in der aktuellen Frage
        ' entfernt wurden

        ' array-Index in TxtA5 --> Nummer der richtigen Antwort
        ' der Inhalt des Arrays in TxtA5,
        ' ist der Index des Arrays booAusgeblendet (1 bis 4)

        ' die Nummer der richtigen Antwort wird
        ' einer der vier möglichen Antworten
        ' zugeordnet. Wenn die richtige Antwort
        ' diesen Wert/Index/Nummer hat,
        ' wird das Element des ButtonArrays
        ' deaktiviert, also ausgeblendet

        ' die restlichen wählbaren Antworten bleiben aktiv

        booAusgeblendet(Convert.ToInt32(TxtA5.Text)) = True
        ' Counts hidden answers for this question only. FrageStellen sets it back to 0, and the
        ' check below stops at two.
        intAusblenden = intAusblenden + 1

        Dim zufall As New Random
        Dim wert As Integer

        Do
            ' Next(1, 5) returns 1 to 4, so only answer slots are picked. The correct answer was
            ' marked just above, so it is never hidden. At least one of indexes 1 to 4 must still
            ' be False, or this loop never exits.
            wert = zufall.Next(1, 5)
            If booAusgeblendet(wert) = False Then
                booAusgeblendet(wert) = True
                Exit Do
            End If
        Loop

        ' The same wert indexes both lists. Auswahl(0) is Cmd0 and Antworten(0) is the question
        ' box, so wert 1 to 4 lands on CmdA1 to CmdA4 and TxtA1 to TxtA4.
        Auswahl(wert).Enabled = False
        Antworten(wert).BackColor = Color.LightGray

        LblInfo.Text = "Eine Antwort wurde ausgeblendet." & vbNewLine &
            "Wählen Sie eine Antwort oder" & vbNewLine &
            " blenden Sie eine weitere Antwort aus."

        If intAusblenden >= 2 Then
            CmdAusblenden.Enabled = False
            LblInfo.Text = "Zwei Antworten wurden ausgeblendet." & vbNewLine &
                "Wählen Sie eine Antwort aus."
        End If


    End Sub
#End Region

#Region "Spiel beenden"
    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        BeendeDasSpiel()
    End Sub

    Private Sub BeendeDasSpiel()

        ModSound.SpieleSound_Frage()


        Dim message As String = "Sind Sie sicher," & vbNewLine &
            "dass Sie das Spiel beenden möchten?"
        Dim title As String = "Spiel beenden"
        Dim buttons As MessageBoxButtons =
            MessageBoxButtons.YesNo
        Dim icon As MessageBoxIcon = MessageBoxIcon.Question
        ' Button2 is "No", so pressing Enter does not close the game.
        Dim defaultButton As MessageBoxDefaultButton =
            MessageBoxDefaultButton.Button2

        ' Display a MessageBox
        Dim res As DialogResult =
            MessageBox.Show(message, title, buttons, icon, defaultButton)
        If res = vbYes Then

            Me.Close()

        End If


    End Sub
#End Region

#Region "Sound"
    Private Sub SoundEinstellungen()
        ' Keeps exactly one of the two sound items checked. Each menu item calls this toggle only
        ' when it is not checked yet, so choosing the state that is on keeps it.
        If MnuSound_An.Checked Then
            MnuSound_An.Checked = False
            MnuSound_Aus.Checked = True
        Else
            MnuSound_An.Checked = True
            MnuSound_Aus.Checked = False
        End If
    End Sub
#End Region

#Region "Antwort wählen - Testen ob Antwort richtig ist"
    Private Sub CmdA1_Click(sender As Object, e As EventArgs) Handles CmdA1.Click
        ProbeIstAntwortRichtig(1)
    End Sub
    Private Sub CmdA2_Click(sender As Object, e As EventArgs) Handles CmdA2.Click
        ProbeIstAntwortRichtig(2)
    End Sub
    Private Sub CmdA3_Click(sender As Object, e As EventArgs) Handles CmdA3.Click
        ProbeIstAntwortRichtig(3)
    End Sub
    Private Sub CmdA4_Click(sender As Object, e As EventArgs) Handles CmdA4.Click
        ProbeIstAntwortRichtig(4)
    End Sub
#End Region

#Region "Menü-Ereignisse"
    Private Sub MnuSpiel_Frage_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Frage.Click
        FrageStellen()
    End Sub

    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        EinNeuesSpiel()
    End Sub

    Private Sub MnuSpiel_Ende_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Ende.Click
        BeendeDasSpiel()
    End Sub

    Private Sub MnuSound_An_Click(sender As Object, e As EventArgs) Handles MnuSound_An.Click
        If Not MnuSound_An.Checked Then SoundEinstellungen()
    End Sub
    Private Sub MnuSound_Aus_Click(sender As Object, e As EventArgs) Handles MnuSound_Aus.Click
        If Not MnuSound_Aus.Checked Then SoundEinstellungen()
    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub MnuInfo_Beste_Click(sender As Object, e As EventArgs) Handles MnuInfo_Beste.Click
        booNurAnsehen = True
        ZeigeBesteSpielerDialog()
    End Sub
    Private Sub MnuInfo_Anleitung_Click(sender As Object, e As EventArgs) Handles MnuInfo_Anleitung.Click
        ZeigeSpielanleitung()

    End Sub
#End Region

#Region "Beste Spieler anzeigen"
    Public Sub ZeigeBesteSpielerDialog()
        With FrmBeste
            ' This reads items 0 to 4 of both lists. Each must hold at least five entries, or the
            ' index is out of range.
            For i As Integer = 0 To 4
                ' Die Ansicht im Dialog-Fenster
                ' wieder so herstellen, wie die Namen
                ' im Array angeordnet sind:
                ' der Index 0 ist der BESTE Spieler !
                NameSpieler(i).Text = .LstName.Items(i)
                BesteWerte(i).Text = .LstPunkte.Items(i)
                NameSpieler(i).Enabled = False

            Next


            .LblInfo.Text = "Klicken Sie auf > OK <" & vbNewLine &
                " um das Fenster zu schließen."

            ' Löschen-Schaltfläche deaktivieren
            .CmdLoeschen.Enabled = False


            .ShowDialog()
        End With
    End Sub
#End Region

#Region "Spielanleitung anzeigen"
    Private Sub ZeigeSpielanleitung()
        Try
            Dim psi As New System.Diagnostics.ProcessStartInfo(strSpielanleitung)
            ' Shell execute opens the file with its associated program. The relative name is
            ' resolved against the current working directory.
            psi.UseShellExecute = True
            System.Diagnostics.Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' This works while a child control has focus only because the form's KeyPreview is True.
        If e.KeyCode = Keys.F1 Then ZeigeSpielanleitung()
    End Sub
#End Region

End Class
