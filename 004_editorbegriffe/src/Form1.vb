Public Class Form1
    ' Attribute
    Private strInfo(3) As String
    Private strBegriff As String = ""

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ------------------------------------------------
        ' beim Start
        ' ------------------------------------------------

        ' Steuer-Elemente
        CmdOk.Text = "Ü&bernehmen"
        CmdOk.Enabled = False
        CmdAbbruch.Text = "&Löschen"
        CmdAbbruch.Enabled = False
        CmdAlt.Text = "&Neuer Katalog"
        CmdAlt.Text = "Katalog ö&ffnen"
        CmdEnde.Text = "B&eenden"
        CmdKatalog.Text = "Katalog s&uchen"
        CmdNeu.Text = "&Neuer Katalog"
        CmdNext.Text = "Nächster >"
        CmdSuchen.Text = "Suchen"
        CmdSpeichern.Text = "&Katalog speichern"
        CmdSpeichern.Enabled = False
        CmdLoeschen.Text = "Eintra&g löschen"
        CmdBearbeiten.Text = "Eintrag be&arbeiten"
        TxtEingabe.Text = ""
        TxtEingabe.BackColor = Color.LightGray
        TextBox1.Text = ""
        TextBox1.BackColor = Color.LightGray
        TextBox1.Enabled = False
        ' Setting TextBox1.Text above raises TextChanged, which enables CmdNext and CmdSuchen.
        ' Both must be disabled after that assignment, not before it.
        CmdNext.Enabled = False

        ' Rahmen-Elemente
        GroupBox1.Text = "Begriff eingeben"
        GroupBox2.Text = "Begriffe im Katalog"
        GroupBox2.Enabled = False
        TxtEingabe.Enabled = False
        GroupBox1.Enabled = False

        ' Info-Felder
        strInfo(0) = "Gib einen Begriff mit min. 9" & vbCrLf & "max. 15 Buchstaben ein."
        strInfo(1) = "Klicke auf > Neuer Katolog <," & vbCrLf & "oder > Katalog öffnen <," & vbCrLf & "oder > Katalog suchen <,"
        strInfo(2) = ""
        strInfo(3) = ""
        ' The start hint is strInfo(1). strInfo(0) is shown once input is opened or cleared.
        LblInfo.Text = strInfo(1)
        LblListe.Text = strInfo(2)

        InfoZurListe()
        LblPfad.Text = strApplicationPath

        ' Such-Maske noch inaktiv
        CmdSuchen.Enabled = False

        ProbeExistiertOrdner()
    End Sub

    Private Sub CmdOk_Click(sender As Object, e As EventArgs) Handles CmdOk.Click
        Dim strEintrag As String = TxtEingabe.Text
        Dim intGefunden As Integer = 0

        ' Prüfen ob die Liste den Textinhalt der Textbox schon enthält
        ' bzw. exakt selektierbar ist:
        Try
            intGefunden = ListBox1.FindStringExact(strEintrag)
            ' When FindStringExact finds nothing it returns -1, and SetSelected(-1) throws. The
            ' empty Catch swallows that, so intGefunden stays -1 and the new entry is added below.
            ' A match is selected instead, which also fires SelectedIndexChanged.
            ListBox1.SetSelected(intGefunden, True)
        Catch ex As Exception
        End Try

        If intGefunden = -1 Then
            ' Falls kein Eintrag gefunden wird, wird
            ' die Textbox- in die Listen-Anzeige übernommen
            ' dann wird Text-Inhalt der Textbox-Anzeige gelöscht:
            ListBox1.Items.Add(TxtEingabe.Text)
            ' Anzeige aktualisieren:
            ListBox1.Refresh()
            'Gruppe-2 und CmdBearbeiten mit CmdLoeschen aktivieren:
            BearbeitenAktivieren()
            CmdOk.Enabled = False
            ' Saving is possible only once at least one entry has been added.
            CmdSpeichern.Enabled = True
            ' Text in die Text-Box löschen:
            TxtEingabe.Text = ""
            ' Info-Texte ausgeben:
            LblInfo.Text = "Der Begriff " & strEintrag & vbCrLf & " wurde in die Liste verschoben."
            TxtEingabe.Select()
            InfoZurListe()
        Else
            ' Der Eintrag ist schon vorhanden:
            LblInfo.Text = "Der Begriff " & strEintrag & vbCrLf & " existiert bereits in der Liste."
            TxtEingabe.Text = ""
            TxtEingabe.Select()
        End If
    End Sub
    ''' <summary>
    ''' Picks the wording for zero, one or several entries, e.g. 3 gives "Die Liste hat 3 Einträge."
    ''' </summary>
    Private Sub InfoZurListe()
        ' Fest-legen ob keiner, ein count einträge in der listbox

        If ListBox1.Items.Count = 0 Then
            ' keine
            LblListe.Text = "Die Liste enthält keine Einträge."
        ElseIf ListBox1.Items.Count = 1 Then
            ' einen
            LblListe.Text = "Die Liste enthält einen Eintrag."
        Else
            ' mehrere
            LblListe.Text = "Die Liste hat " & ListBox1.Items.Count & " Einträge."
        End If

    End Sub
    ''' <summary>
    ''' Delete, edit and search are switched off here. They come back only through a new list
    ''' selection or a change in TextBox1.
    ''' </summary>
    Public Sub BearbeitenAktivieren()
        ' aktualisiert die Gruppen-Elemente ' enabeld=true

        ' Gruppe-2 selektieren
        GroupBox2.Enabled = True
        InfoZurListe()
        ' Such-Maske nur inaktiv
        CmdSuchen.Enabled = False
        CmdNext.Enabled = False
        ' Aktivierung der Bearbeitung
        CmdLoeschen.Enabled = False
        CmdBearbeiten.Enabled = False

    End Sub

    ''' <summary>
    ''' Accepts 9 to 15 characters: 8 keeps Übernehmen off, 9 and 15 turn it on, 16 turns it off
    ''' again. Each call also goes through BearbeitenAktivieren, so delete and edit stay off until a
    ''' list entry is selected again.
    ''' </summary>
    Private Sub Uebernehmen()
        ' Prüfen:

        ' Löschen aktivieren
        CmdAbbruch.Enabled = True
        ' Erlaubte Anzahl der Buchstaben prüfen:
        If Len(TxtEingabe.Text) >= 9 And Len(TxtEingabe.Text) < 16 Then
            ' Übernahme aktivieren
            CmdOk.Enabled = True
        Else
            'Übernahme inaktiv halten
            CmdOk.Enabled = False
        End If
        ' Prüfung der Anzahl der Buchstaben
        ' Grenze:
        Call BearbeitenAktivieren()


    End Sub

    ''' <summary>
    ''' Only clears the input field. Entries already in the list stay.
    ''' </summary>
    Private Sub CmdAbbruch_Click(sender As Object, e As EventArgs) Handles CmdAbbruch.Click
        TxtEingabe.Text = ""
        CmdAbbruch.Enabled = False
        LblInfo.Text = strInfo(0)
        LblListe.Text = strInfo(2)
        TxtEingabe.Select()
        CmdOk.Enabled = False
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

    Private Sub MnuDatei_Ende_Click(sender As Object, e As EventArgs) Handles MnuDatei_Ende.Click
        Me.Close()
    End Sub

    Private Sub TxtEingabe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtEingabe.KeyPress
        ' nur Buchstaben einlesen
        Call NurGrosse(e)
    End Sub

    ''' <summary>
    ''' KeyUp comes after the text box has taken the key, so Len already counts the character just
    ''' typed.
    ''' </summary>
    Private Sub TxtEingabe_KeyUp(sender As Object, e As KeyEventArgs) Handles TxtEingabe.KeyUp
        ' Eingabe prüfen und aktivieren
        ' oder nicht aktivieren
        LblInfo.Text = "Der Begriff hat " & Len(TxtEingabe.Text) & " Buchstaben."
        ' Übernahme prüfen
        Call Uebernehmen()

    End Sub

    Private Sub CmdAlt_Click(sender As Object, e As EventArgs) Handles CmdAlt.Click
        Call OeffneVorhandenKatalog()
    End Sub

    Private Sub OeffneVorhandenKatalog()
        ' öffnet Dialog, liest Inhalt
        ' der Datei in Liste ein

        If ListBox1.Items.Count = 0 Then
            ' Warnungen bei vorhandenem Inhalt:
        Else
            ' The question is only asked when the list already has entries. An empty list is
            ' replaced without asking.
            If Warnung() = 0 Then
                Exit Sub
            End If

        End If

        ' Dialog öffnen:
        Call DatenLesen()

    End Sub

    Private Sub CmdSpeichern_Click(sender As Object, e As EventArgs) Handles CmdSpeichern.Click

        Call SpeichereBegriffeKatalog()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        Call EingabeFreigeben()

    End Sub
    ''' <summary>
    ''' New, open and search are disabled in both the buttons and the menu, so no other catalogue
    ''' can be loaded while words are being entered.
    ''' </summary>
    Private Sub EingabeFreigeben()
        GroupBox1.Enabled = True
        TxtEingabe.Enabled = True
        ' Eingabe aktivieren und Zugriffe auf Menüs nicht mehr aktivieren
        CmdNeu.Enabled = False
        MnuDatei_Neu.Enabled = False
        CmdAlt.Enabled = False
        MnuDatei_open.Enabled = False
        CmdKatalog.Enabled = False
        MnuDatei_Suchen.Enabled = False
        TxtEingabe.BackColor = Color.LightGreen
        LblInfo.Text = strInfo(0)

    End Sub

    Private Sub MnuDatei_Neu_Click(sender As Object, e As EventArgs) Handles MnuDatei_Neu.Click
        Call EingabeFreigeben()
    End Sub

    Private Sub MnuDatei_open_Click(sender As Object, e As EventArgs) Handles MnuDatei_open.Click
        Call OeffneVorhandenKatalog()
    End Sub

    Private Sub MnuDatei_Suchen_Click(sender As Object, e As EventArgs) Handles MnuDatei_Suchen.Click
        Call OeffneKatalogBegriffe()
    End Sub

    Private Sub CmdKatalog_Click(sender As Object, e As EventArgs) Handles CmdKatalog.Click
        Call OeffneKatalogBegriffe()
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        NurGrosse(e)
    End Sub

    ''' <summary>
    ''' Codes 65 to 90 (A to Z) and 8 (backspace) pass unchanged. Lower-case letters are turned into
    ''' capitals. Setting Handled drops any other key before it reaches the text box.
    ''' </summary>
    Private Sub NurGrosse(e)
        ' ----------------------------------------------
        ' Nur Großbuchstaben und die Rücktaste einlesen,
        ' Kleinbuchstaben werden umgewandelt
        ' Rückgabe = Großbuchstaben
        ' ----------------------------------------------
        Dim intkeyAsc As Object

        Try
            ' Einlesen des Zeichen-Codes:
            intkeyAsc = Asc(e.KeyChar)
            'Prüfung:
            If (intkeyAsc >= 65 AndAlso intkeyAsc <= 90) OrElse (intkeyAsc = 8) Then
            ElseIf Char.IsLower(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            Else
                e.Handled = True
            End If
        Catch ex As Exception
            ' If reading the key fails, the key is dropped rather than let through.
            e.Handled = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 only when the user answers Yes, otherwise 0. No is the default button, so pressing
    ''' Enter keeps the list.
    ''' </summary>
    Private Function Warnung() As Integer
        Dim ret As Integer = 0
        ' ----------------------------------------
        ' bei vorhandenem Text in ListBox1
        ' wird eine Abfrage zu Jas oder Nein getätigt
        ' ----------------------------------------

        ' Warnung nur, wenn in der Liste Text vorhanden
        Dim strMsg As String = "Die Liste hat bereits Einträge." & vbCrLf &
        "Wenn Sie einen Katalog öffnen" & vbCrLf &
            "wird der Inhalt der Liste gelöscht!" & vbCrLf &
            vbCrLf &
            "Möchten Sie einen Katalog öffnen?"
        Dim stitel As String = "Inhalt der Liste löschen"
        Dim smode As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim drück2 As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2
        Dim ikon As MessageBoxIcon = MessageBoxIcon.Exclamation

        Dim drück As DialogResult = MessageBox.Show(strMsg, stitel, smode, ikon, drück2)

        If (drück = Windows.Forms.DialogResult.Yes) Then
            ' Keine Rückgabe, nur löschen und weiter
            'return-code = 1
            ret = 1

        Else
            ' return-Code = 0
            'Warnung abbrechen
        End If
        Warnung = ret
    End Function

    ''' <summary>
    ''' This also fires when CmdOk_Click or the search selects an entry in code, so those selections
    ''' enable delete and edit as well.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' nur wirksam wenn ein Eintrag in der Liste vorhanden ist!!
        If ListBox1.SelectedItem IsNot Nothing Then
            ' Wenn Eintrag vorhanden, wird dessen Text-Inhalt
            ' in der Label-Liste angezeigt

            LblListe.Text = ListBox1.SelectedItem.ToString & " selektiert"
            ' Buttons aktivieren:
            CmdLoeschen.Enabled = True
            CmdBearbeiten.Enabled = True
        Else
            LblListe.Text = "Klicken Sie auf einen Eintrag," & vbCrLf & "um diesen zu selektieren"
        End If
    End Sub

    Private Sub CmdBearbeiten_Click(sender As Object, e As EventArgs) Handles CmdBearbeiten.Click

        ' Auswahlbox einsehen, wenn ein Listeneintrag
        ' selektiert ist,
        ' Glöschte Version:
        Try
            ' The text is copied out before RemoveAt, because removing the item clears the
            ' selection. Until Übernehmen is clicked, the entry exists only in TxtEingabe.
            If ListBox1.SelectedItem IsNot Nothing Then
                ' Löscht die Anzeige:
                TxtEingabe.Text = ""
                ' Überträgt den Text wieder in die Text-Box,
                ' sodass er hier bearbeitet werden kann:
                TxtEingabe.Text = ListBox1.SelectedItem.ToString
                TxtEingabe.Select()
                ' Löscht den Listeneintrag (der zur Bearbeitung geöffnet wurde):
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
                ' Info zur Liste aktuallisieren:
                LblListe.Text = "Ein Listeneintrag wurde gelöscht."
                ' Ant Eingabestellen der Textbox wird die Manipulation, OK übernommen:
                CmdOk.Enabled = True
                LblInfo.Text = "Text bearbeiten"
            Else
                LblListe.Text = "Keinen Eintrag gewählt."
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim Lesen der Auswahl")
        End Try
    End Sub

    Private Sub StarteEineSuche()
        Dim strTmp As String
        Dim intGefunden As Integer

        ' An empty search text is refused before FindString is called.
        If TextBox1.Text = "" Then
            MessageBox.Show("Geben Sie einen Text für die Suche ein.", "Keine Vorgabe ")
        Else
            ' Einlesen des selektierten Eintrags:
            intGefunden = ListBox1.SelectedIndex
            ' Text ab dem selektierten Eintrag suchen:
            strTmp = TextBox1.Text
            Try
                If intGefunden <> -1 Then
                    ' FindString starts looking after the given index and wraps to the top. So
                    ' repeated clicks on Suchen or Nächster step to the next entry that begins
                    ' with the search text. A single match is found again. The search ignores
                    ' case.
                    intGefunden = ListBox1.FindString(strTmp, intGefunden)
                    ' With no match, FindString returns -1 and SetSelected throws. The Catch below
                    ' turns that into the "kein Eintrag gefunden" message, and the current
                    ' selection stays.
                    ListBox1.SetSelected(intGefunden, True)
                Else
                    intGefunden = ListBox1.FindString(strTmp)
                    ListBox1.SetSelected(intGefunden, True)
                End If
                ' Abhängig von denm Such-Ergebnis wird der selektierte Eintrag
                ' angezeigt oder nicht:

                ListBox1.SetSelected(intGefunden, True)
            Catch ex As Exception
                LblListe.Text = "Es wurde kein Eintrag gefunden."
            End Try
        End If
    End Sub

    Private Sub CmdSuchen_Click(sender As Object, e As EventArgs) Handles CmdSuchen.Click
        Call StarteEineSuche()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Start der Suchfunktion aktivieren:
        CmdSuchen.Enabled = True
        CmdNext.Enabled = True


    End Sub

    Private Sub CmdLoeschen_Click(sender As Object, e As EventArgs) Handles CmdLoeschen.Click
        ' Kann nur ausgeführt werden, wenn ein Eintrag
        ' selektiert ist:

        Try
            ' The count line below is written even when nothing was selected or the removal
            ' failed.
            If ListBox1.SelectedItem IsNot Nothing Then
                ' Löschen des selektierten Eintrags
                ' via index entfernen:
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
                LblInfo.Text = "Ein Listeneintrag wurde gelöscht."
            Else
                LblInfo.Text = "Keinen Eintrag gewählt."
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim Löschen der Auswahl")
        End Try
        ' Anzeige der Gesamtanzahl
        ' der Einträge anzeigen
        LblListe.Text = "Die Liste hat noch " & ListBox1.Items.Count & " Einträge."

    End Sub

    Private Sub CmdNext_Click(sender As Object, e As EventArgs) Handles CmdNext.Click
        StarteEineSuche()

    End Sub

    Private Sub MnuDatei_Speichern_Click(sender As Object, e As EventArgs) Handles MnuDatei_Speichern.Click
        Call SpeichereBegriffeKatalog()
    End Sub
End Class
