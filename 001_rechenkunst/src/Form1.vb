''' <summary>
''' Runs the main window of a dice game. The player rolls six dice, picks them one at a time into a
''' chain, and places arithmetic signs between them. NeuesSpiel resets the controls. Each roll
''' through CmdWuerfeln unlocks die selection, and CmdOK checks the result and locks the dice again
''' until the next roll. The shared flag booGesperrt and the text of CmdWuerfeln together control
''' which clicks take effect.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Die Listen der Steuerelemente werden nur einmal beim Start gefüllt.
        IniArrays()
        iniArraysSpieler()
        ' Legt auch den Speicherort (Laufwerk:\cylafen) für die Spielstände fest.
        LeseDatenBesterSpieler()
        ' Runs last, because starting a game needs the control lists filled and the best-player
        ' data already read.
        NeuesSpiel()

    End Sub 'Form1_Load

    Private Sub NeuesSpiel()

        CmdWuerfeln.Text = "&Würfeln"
        GrundEinstellung()
        StarteDasSpiel()

        ' Until the first roll, the sign buttons, OK, restarting and saving are off.
        ' CmdWuerfeln_Click turns GroupBox3 back on.
        GroupBox3.Enabled = False
        CmdOK.Enabled = False
        MnuSpiel_Neu.Enabled = False
        MnuSpiel_Speichern.Enabled = False

    End Sub 'Neues Spiel

    Private Sub CmdWuerfeln_Click(sender As Object, e As EventArgs) Handles CmdWuerfeln.Click

        ' Am Spielende steht hier > Neues Spiel < (ProbeSpielEnde).
        If CmdWuerfeln.Text = "&Neues Spiel" Then
            NeuesSpiel()
            Exit Sub
        End If

        SpieleSound_Rattle()
        NeuWuerfeln()
        BilderZuweisen()

        ' The round counter goes up once per roll, not once per answer. For example, the third
        ' roll shows 3 in LblRu.
        intSpielRunde += 1
        LblRu.Text = intSpielRunde.ToString

        ' This is the same reset that CmdNeuerVersuch uses. After it, the round's points label is
        ' set back to 0.
        WuerfelZuruecklegen()
        LblRuPu.Text = "0"

        GroupBox1.Enabled = True
        GroupBox3.Enabled = True
        ' Clearing the lock is what lets the picture handlers move dice into the chain for this
        ' roll.
        booGesperrt = False
        CmdOK.Enabled = False

    End Sub 'CmdWuerfeln_Click

    '-------------------------------
    'Würfel auswählen
    '-------------------------------
    Private Sub WuerfelWaehlen(ByVal intWuerfelNr As Integer)

        ' A die passes only while the dice are unlocked and that die has not already been chosen,
        ' so clicking the same die twice does nothing. The indexes 0 to 5 come from Pic0 to Pic5.
        If Not booGesperrt And Not booGewaehlt(intWuerfelNr) Then
            VerschiebeWuerfel(intWuerfelNr)
        End If

    End Sub 'Wuerfel Waehlen

    Private Sub Pic0_Click(sender As Object, e As EventArgs) Handles Pic0.Click
        WuerfelWaehlen(0)
    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        WuerfelWaehlen(1)
    End Sub

    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        WuerfelWaehlen(2)
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        WuerfelWaehlen(3)
    End Sub

    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        WuerfelWaehlen(4)
    End Sub

    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        WuerfelWaehlen(5)
    End Sub

    '-------------------------------
    'Rechenzeichen wählen
    '-------------------------------
    Private Sub RechenzeichenSetzen(ByVal intModus As Integer, ByVal strZeichen As String)

        ' Vor dem ersten Würfel der Kette gibt es kein Rechenzeichen (Index -1).
        If intPosRechenzeichen >= 0 Then
            ' Das Zeichen zuerst eintragen: BerechneZwischenergebnis liest die Zeichen.
            RechenZeichen(intPosRechenzeichen).Text = strZeichen
            ' The mode number matches the sign: 1 is plus, 2 is minus, 3 is times and 4 is
            ' divided, as set by the four button handlers.
            BerechneZwischenergebnis(intModus)
        End If

    End Sub 'Rechenzeichen Setzen

    Private Sub CmdPlus_Click(sender As Object, e As EventArgs) Handles CmdPlus.Click
        RechenzeichenSetzen(1, "+")
    End Sub

    Private Sub CmdMinus_Click(sender As Object, e As EventArgs) Handles CmdMinus.Click
        RechenzeichenSetzen(2, "-")
    End Sub

    Private Sub CmdMal_Click(sender As Object, e As EventArgs) Handles CmdMal.Click
        RechenzeichenSetzen(3, "x")
    End Sub

    Private Sub CmdGeteilt_Click(sender As Object, e As EventArgs) Handles CmdGeteilt.Click
        RechenzeichenSetzen(4, ":")
    End Sub

    Private Sub CmdNeuerVersuch_Click(sender As Object, e As EventArgs) Handles CmdNeuerVersuch.Click
        WuerfelZuruecklegen()
    End Sub

    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click

        ' The result is checked before the dice are locked, so the check still sees the current
        ' chain.
        ProbeIstZahlVorhanden()

        ' Bis zum nächsten Wurf (auch am Spielende) bleiben die Würfel gesperrt.
        booGesperrt = True
        GroupBox3.Enabled = False

    End Sub 'CmdOK_Click

    '-------------------------------
    'Menü Spiel
    '-------------------------------
    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        NeuesSpiel()
    End Sub

    Private Sub MnuSpiel_Laden_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Laden.Click
        OeffneSpielstand()
    End Sub

    Private Sub MnuSpiel_Speichern_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Speichern.Click
        SpeichereSpielstand()
    End Sub

    Private Sub MnuSpiel_Ende_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Ende.Click
        SpielBeenden()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        SpielBeenden()
    End Sub

    Private Sub SpielBeenden()

        SpieleSound_Frage()
        ' Button2 is the default, so pressing Enter answers No and keeps the game open.
        If MessageBox.Show("Bist du sicher," & vbCrLf & "dass du das Spiel beenden möchtest?",
                           "Spiel beenden", MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Me.Close()
        End If

    End Sub 'Spiel Beenden

    '-------------------------------
    'Menü Sound
    '-------------------------------
    Private Sub MnuSound_an_Click(sender As Object, e As EventArgs) Handles MnuSound_an.Click
        SoundEinstellungen()
    End Sub

    Private Sub MnuSound_aus_Click(sender As Object, e As EventArgs) Handles MnuSound_aus.Click
        SoundEinstellungen()
    End Sub

    ''' <summary>
    ''' Both menu items call this method, so clicking either one flips the state, even the item that
    ''' is already checked.
    ''' </summary>
    Private Sub SoundEinstellungen()

        ' Beide Einträge werden umgeschaltet, so ist immer genau einer markiert.
        If MnuSound_an.Checked Then
            MnuSound_an.Checked = False
            MnuSound_aus.Checked = True
        Else
            MnuSound_an.Checked = True
            MnuSound_aus.Checked = False
        End If

    End Sub 'Sound Einstellungen

    '-------------------------------
    'Menü Informationen
    '-------------------------------
    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub MnuInfo_Beste_Click(sender As Object, e As EventArgs) Handles MnuInfo_Beste.Click
        ' The flag is set to True before the shared dialog routine is called, so the list is
        ' opened only for viewing.
        booNurAnsehen = True
        ZeigeBesteSpielerDialog()
    End Sub

End Class
