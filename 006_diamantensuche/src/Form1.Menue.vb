' Handles the main window's menu, picture-box and key events for the diamond game, mostly by
' passing them to routines elsewhere in the partial class. Loading a saved game runs in two steps:
' OeffneSpielstand is called first, and then AlterSpielstand reads ListBox2, checks its header and
' copies points and round count into the labels and intAnzahlRunden. Several actions share one
' pattern: they play the question sound, show a Yes/No box with No as the default, and act only on
' Yes. booNurAnsehen is set before the manual or the best-players list is shown, and it is cleared
' only when the player confirms a best-player entry.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A right click goes to ClickRechts; any other button goes to ClickLinks. Both get this box's
    ''' number, 63.
    ''' </summary>
    Private Sub PictureBox63_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox63.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ClickRechts(63)
        Else
            ClickLinks(63)
        End If
    End Sub

    Private Sub MnuSpiel_Neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Neu.Click
        NeueRunde()

    End Sub

    Private Sub MnuSpiel_beenden_Click(sender As Object, e As EventArgs) Handles MnuSpiel_beenden.Click
        SpielBeenden()
    End Sub

    Private Sub MnuSpiel_Save_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Save.Click
        Call SpeichereSpielstand()
    End Sub

    Private Sub MnuSpiel_open_Click(sender As Object, e As EventArgs) Handles MnuSpiel_open.Click
        Dim strText As String
        Dim strTitel As String
        Dim inButtons As MessageBoxButtons
        Dim inDefaultButton As MessageBoxDefaultButton
        Dim inIcon As MessageBoxIcon
        Dim inResult As DialogResult

        ' With no rounds played there are no points to lose, so the file loads without asking.
        ' Otherwise the player must confirm, and No is the default so Enter keeps the current
        ' game.
        If intAnzahlRunden = 0 Then
            OeffneSpielstand()
            AlterSpielstand()
        Else
            SpieleSound_Frage()
            strText = "Bist du sicher," & vbNewLine & "dass du einen Spielstand laden möchtest?" & vbNewLine & vbNewLine &
                      "Wichtiger Hinweis:" & vbNewLine & "Alle bisher erzielten Punkte werden gelöscht," & vbNewLine & "wenn du dich für Ja entscheidest."
            strTitel = "Spielstand laden"
            inButtons = MessageBoxButtons.YesNo
            inDefaultButton = MessageBoxDefaultButton.Button2
            inIcon = MessageBoxIcon.Question

            inResult = MessageBox.Show(strText, strTitel, inButtons, inIcon, inDefaultButton)

            If inResult = DialogResult.Yes Then
                OeffneSpielstand()
                AlterSpielstand()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Expects ListBox2 to hold the loaded lines in order: the header text at index 0, the points
    ''' at index 1 and the round count at index 2.
    ''' </summary>
    Private Sub AlterSpielstand()

        ' An empty list means nothing was read, so the labels and menus are left unchanged.
        If ListBox2.Items.Count = 0 Then
            LblInfo.ForeColor = Color.DarkRed
            LblInfo.Text = "Der Spielstand konnte nicht geladen werden."
            Exit Sub
        End If

        Dim strPruefung As String = "diamanten"
        Dim strKopfTest As String = 0

        Try
            strKopfTest = ListBox2.Items.Item(0)
        Catch ex As Exception
            MessageBox.Show("Die gewählte Dateienthält keinen gültigen Spielstand.", "Diamantensuche")
            LblInfo.ForeColor = Color.DarkRed
            LblInfo.Text = "Kein gültiger Spielstand"
        End Try

        ' The first line must equal "diamanten", and any other file is rejected before its values
        ' are used.
        If strKopfTest <> strPruefung Then
            MessageBox.Show("Die gewählte Dateienthält keinen gültigen Spielstand.", "DiamantenSuche")
            LblInfo.ForeColor = Color.DarkRed
            LblInfo.Text = "Kein gültiger Spielstand"
            Exit Sub
        End If

        LblPu.Text = ListBox2.Items.Item(1)
        LblRu.Text = ListBox2.Items.Item(2)

        ' The round counter comes from the same line as the round label, so a later load takes the
        ' confirmation path when the restored round count is not zero.
        intAnzahlRunden = ListBox2.Items.Item(2)

        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Text = "Der Spielstand wurde geladen!" & vbNewLine & "Klicke auf > Weiter <."

        CmdOK.Text = "Weiter"
        CmdOK.Select()

        ' After a successful load, opening and saving are blocked, and only Weiter continues the
        ' restored game.
        MnuSpiel_Weiter.Text = "Weiter"
        MnuSpiel_Weiter.Enabled = True
        MnuSpiel_open.Enabled = False
        MnuSpiel_Save.Enabled = False
    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub MnuInfo_Beste_Click(sender As Object, e As EventArgs) Handles MnuInfo_Beste.Click
        ZeigeBesteSpielerDialog()

    End Sub

    Private Sub MnuInfo_Anleitung_Click(sender As Object, e As EventArgs) Handles MnuInfo_Anleitung.Click
        ZeigeSpielanleitung()
    End Sub

    Private Sub ZeigeSpielanleitung()

        booNurAnsehen = True

        ' With UseShellExecute the system opens the .xps file in its registered viewer. The
        ' relative name is resolved against the current working directory, and any failure is
        ' shown as a message.
        Try
            Dim processStartInfo As New ProcessStartInfo("diamantensuche_2026.xps") With {
                .UseShellExecute = True
            }
            Process.Start(processStartInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Diamantensuche")
        End Try

    End Sub

    Private Sub SpielBeenden()
        Dim strText As String
        Dim strTitel As String
        Dim inButtons As MessageBoxButtons
        Dim inDefaultButton As MessageBoxDefaultButton
        Dim inIcon As MessageBoxIcon
        Dim inResult As DialogResult

        SpieleSound_Frage()
        strText = "Bist du sicher," & vbNewLine & "dass du das Spiel beenden möchtest?"
        strTitel = "Spiel beenden"
        inButtons = MessageBoxButtons.YesNo
        inDefaultButton = MessageBoxDefaultButton.Button2
        inIcon = MessageBoxIcon.Question
        inResult = MessageBox.Show(strText, strTitel, inButtons, inIcon, inDefaultButton)

        ' Choosing No or closing the box leaves the game open.
        If inResult = DialogResult.Yes Then Me.Close()

        Exit Sub

    End Sub

    Private Sub MnuSound_An_Click(sender As Object, e As EventArgs) Handles MnuSound_An.Click

        SoundEinstellungen()
    End Sub

    ''' <summary>
    ''' Flips both items together so that exactly one of An and Aus is checked. Because both menu
    ''' items call this, clicking either one switches the setting, even the one already checked.
    ''' </summary>
    Private Sub SoundEinstellungen()

        If MnuSound_An.Checked = True Then
            MnuSound_An.Checked = False
            MnuSound_Aus.Checked = True
        Else
            MnuSound_An.Checked = True
            MnuSound_Aus.Checked = False
        End If
    End Sub

    Private Sub MnuSound_Aus_Click(sender As Object, e As EventArgs) Handles MnuSound_Aus.Click
        SoundEinstellungen()
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ZeigeSpielanleitung()
        End If

    End Sub

    Public Sub ZeigeBesteSpielerDialog()
        booNurAnsehen = True
        With FrmBeste
            Dim inC As Integer = 0

            ' Copies the first five entries (indices 0 to 4) of FrmBeste's name and point lists
            ' into NameSpieler and BesteWerte, and disables each name.
            Do
                NameSpieler(inC).Text = .LstName.Items(inC)
                BesteWerte(inC).Text = .LstPunkte.Items(inC)
                NameSpieler(inC).Enabled = False
                inC = inC + 1
            Loop Until inC > 4

            .LblInfo.Text = "Klicke auf OK" & vbNewLine & "um das Fenster zu schließen."
            ' Deleting is disabled in this view-only display.
            .CmdLoeschen.Enabled = False
            .ShowDialog()

        End With
    End Sub

    Private Sub PicBest_Click(sender As Object, e As EventArgs) Handles PicBest.Click
        ' Hidden before asking, so it stays hidden even if the player answers No.
        PicBest.Visible = False
        AlsBesterSpielerEintragen()

    End Sub

    Private Sub MnuSpiel_Weiter_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Weiter.Click
        ' The caption chooses the action: "Spiel wiederholen" repeats the round, and any other
        ' caption starts a new one.
        If MnuSpiel_Weiter.Text = "Spiel wiederholen" Then
            SpielRundeWiederHolen()
            Exit Sub
        End If
        NeueRunde()

    End Sub

    Private Sub AlsBesterSpielerEintragen()

        Dim strText As String
        Dim strTitel As String
        Dim inButtons As MessageBoxButtons
        Dim inDefaultButton As MessageBoxDefaultButton
        Dim inIcon As MessageBoxIcon
        Dim inResult As DialogResult

        SpieleSound_Frage()
        ' For example, with LblRu showing 7, the next entry is possible from round 10. This value
        ' is stored before the player answers, so it is set even on No.
        Dim intNaechsteEintragsrunde As Integer = CInt(LblRu.Text) + 3
        intSpeichernWiederholen = intNaechsteEintragsrunde

        strText = "Bist du sicher," & vbNewLine & "dass du dich in die Liste der besten Spieler eintragen möchtest?" & vbNewLine & vbNewLine &
                  "Hinweis:" & vbNewLine & "Der nächste Eintrag ist erst wieder nach der " & vbNewLine & intNaechsteEintragsrunde & "'ten Spielrunde möglich?"
        strTitel = "Eintrag möglich"
        inButtons = MessageBoxButtons.YesNo
        inDefaultButton = MessageBoxDefaultButton.Button2
        inIcon = MessageBoxIcon.Question

        inResult = MessageBox.Show(strText, strTitel, inButtons, inIcon, inDefaultButton)

        If inResult = DialogResult.Yes Then
            ' Clearing booNurAnsehen switches from view mode to entry mode before the player is
            ' sorted into the list.
            booNurAnsehen = False
            BestenSpielerEinsortieren()
        End If
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        SpeichernInBekanntemPfad()

    End Sub
End Class
