''' <summary>
''' Edits a quiz catalogue held as lines in LstAlleFragen, each line being the six texts of
''' Antworten joined with semicolons, the sixth being the digit written by the checked radio button.
''' Opening a catalogue, by button or menu, goes through EinenKatalogOeffnen, which asks before
''' replacing a non-empty list. CmdOK checks the six fields and KopiereInListe appends them as a new
''' line and empties the form. CmdBearbeiten does the reverse: it splits the selected line back into
''' the fields and removes it, so an edited entry returns at the end of the list once accepted.
''' ZeigeAnzahl refreshes the count label and enables saving after each change.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupBox1.Text = "Frage"
        GroupBox2.Text = "Mögliche Anworten"
        GroupBox3.Text = "Fragen und Anwoten im Katalog"

        'Buttons
        CmdEnde.Text = "B&eenden"
        ' The character after & becomes the button's Alt access key, so "Katalog ö&ffnen" responds
        ' to Alt+F; each button here uses a different letter.
        CmdAlt.Text = "Katalog ö&ffnen"
        CmdNeu.Text = "&Neuer Katalog"
        CmdSuchen.Text = "Katalog &suchen"
        CmdSpeichern.Text = "Katalog s&peichern"
        CmdLoeschen.Text = "Eintrag &löschen"
        CmdBearbeiten.Text = "Eintrag be&arbeiten"
        LblList.Text = "Die Liste hat keine Einträge."
        CmdOK.Text = "Ü&bernehmen"
        Me.Text = "Quiz Editor"

        LblInfo.Text = "Klicke auf < Neuer Katalog <," & vbCrLf & "oder > Katalog öffnen <." & vbCrLf & "oder > Katalog suchen <."
        RadioButton0.Visible = False

        ' Saving stays off until ZeigeAnzahl sees at least one entry.
        CmdSpeichern.Enabled = False

        'Initialisiere und lese alle Fragen des Katalogs in ein Array.
        IniArray()
        LblPfad.Text = strApplicationPath

        'Welchen Weg hat die Auswendung zur Verfügung.
        ProbeExistiertOrdner()
    End Sub

    Private Sub CmdAlt_Click(sender As Object, e As EventArgs) Handles CmdAlt.Click
        'Warnung verbunden mit der Möglichkeit das Öffnen zu verhindern, da die Liste Einträge hat.
        EinenKatalogOeffnen(0)
    End Sub

    Private Sub CmdSuchen_Click(sender As Object, e As EventArgs) Handles CmdSuchen.Click
        'Warnung verbunden mit der Möglichkeit das Öffnen zu verhindern, da die Liste Einträge hat.
        EinenKatalogOeffnen(1)
    End Sub

    ''' <summary>
    ''' 0 reads through LeseDatenAusDatei, any other value through OeffneFragenKatalog. A non-empty
    ''' list first needs a Yes in Warnung, otherwise nothing happens. After either call, editing is
    ''' enabled and the count shown.
    ''' </summary>
    Private Sub EinenKatalogOeffnen(intAuswahl As Integer)
        If LstAlleFragen.Items.Count <> 0 Then
            If Warnung() = 0 Then
                Exit Sub
            End If
        End If

        'Öffne den Katalog.
        If intAuswahl = 0 Then
            'Den Ordner Quizdaten öffnen.
            LeseDatenAusDatei()
        Else
            'Einen durch Durchsuchen des PC.
            OeffneFragenKatalog()
        End If

        BearbeitenAktivieren()
        ZeigeAnzahl()
    End Sub

    ''' <summary>
    ''' Example: 3 entries give "Die List enthält 3 Einträge."; one entry has its own singular text.
    ''' Any count above zero enables saving, while zero leaves the save button as it was.
    ''' </summary>
    Private Sub ZeigeAnzahl()
        Dim intI As Integer = LstAlleFragen.Items.Count

        Dim strAnzahl As String
        Select Case intI
            Case 0
                strAnzahl = "Die List enthält keine Einträge."
            Case 1
                strAnzahl = "Die List enthält einen Eintrag."
                CmdSpeichern.Enabled = True
            Case Else
                strAnzahl = "Die List enthält " & intI & " Einträge."
                CmdSpeichern.Enabled = True
        End Select

        LblList.Text = strAnzahl
    End Sub

    Private Sub MnuDatei_Suchen_Click(sender As Object, e As EventArgs) Handles MnuDatei_Suchen.Click
        'Warnung verbunden mit der Möglichkeit das Öffnen zu verhindern, da die Liste Einträge hat.
        EinenKatalogOeffnen(1)
    End Sub

    Private Sub MnuDatei_Open_Click(sender As Object, e As EventArgs) Handles MnuDatei_Open.Click
        EinenKatalogOeffnen(0)
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click, MnuDatei_Beenden.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns 1 only for Yes and 0 for any other result. No is the default button, so pressing
    ''' Enter keeps the list.
    ''' </summary>
    Private Function Warnung() As Integer
        Dim intAntwort As Integer = 0
        Dim strFrage = "Die Liste hat bereits Einträge." & vbCrLf & "Wenn Sie einen Katalog öffnen" & vbCrLf & _
                       "wird der Inhalt der Liste gelöscht!" & vbCrLf & vbCrLf & _
                       "Möchten Sie einen Katalog öffnen?"
        Dim strTitel = "Inhalt der Liste löschen"
        Dim eSchaltflaechen = MessageBoxButtons.YesNo
        Dim eDefaultknopf = MessageBoxDefaultButton.Button2
        Dim eSymbol = MessageBoxIcon.Exclamation

        Dim eAntwort = MessageBox.Show(strFrage, strTitel, eSchaltflaechen, eSymbol, eDefaultknopf)
        If eAntwort = DialogResult.Yes Then
            intAntwort = 1
        End If

        Return intAntwort
    End Function

    ''' <summary>
    ''' Both "new" commands are disabled together; no code in this class turns them back on.
    ''' </summary>
    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        BearbeitenAktivieren()
        CmdNeu.Enabled = False
        MnuDatei_neu.Enabled = False
    End Sub

    Private Sub MnuDatei_neu_Click(sender As Object, e As EventArgs) Handles MnuDatei_neu.Click
        BearbeitenAktivieren()
        CmdNeu.Enabled = False
        MnuDatei_neu.Enabled = False
    End Sub

    Private Sub CmdSpeichern_Click(sender As Object, e As EventArgs) Handles CmdSpeichern.Click, MnuDatei_Speichern.Click
        SpeichereFragenKatalog()
    End Sub

    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click
        '1. Prüfen ob kein leerer Text vorhanden ist?
        Dim intI As Integer
        ' All six fields must be filled, the sixth included, so an entry without a checked radio
        ' button is refused as well.
        Dim blnAntwort As Boolean = False
        For intI = 0 To 5
            If Antworten(intI).Text = "" Then
                blnAntwort = True
            End If
        Next

        If blnAntwort Then
            MessageBox.Show("Sie haben nicht alle erforderlichen" & vbCrLf & _
                            "Texte eingegeben!", "Fehler")
            Exit Sub
        End If

        KopiereInListe()
    End Sub

    Private Sub KopiereInListe()
        Dim arrText(5) As String
        '2. Alle Texte in Listenelement augabe.
        Dim intI As Integer
        For intI = 0 To 5
            arrText(intI) = Antworten(intI).Text
        Next
        ' Example: the fields "Q", "A", "B", "C", "D", "2" give the line "Q;A;B;C;D;2". A
        ' semicolon typed into a field adds an extra part when the line is split again for
        ' editing.
        Dim strText As String = String.Join(";", arrText)
        LstAlleFragen.Items.Add(strText)

        '3. Alle Text-Boxen auf leere Texte zurücksetzen.
        For intI = 0 To 4
            Antworten(intI).Text = ""
            Auswahl(intI).Checked = False
        Next
        ' Cleared after the radio buttons, whose unchecking writes their number again: the next
        ' entry needs a correct answer of its own.
        Antworten(5).Text = ""

        'Zeige die aktuelle Anzahl der Listeneinträge.
        ZeigeAnzahl()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' The handler does not test Checked, so it writes its digit both when the button is set
        ' and when it is cleared.
        Antworten(5).Text = "1"
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Antworten(5).Text = "2"
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        Antworten(5).Text = "3"
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        Antworten(5).Text = "4"
    End Sub

    Private Sub CmdBearbeiten_Click(sender As Object, e As EventArgs) Handles CmdBearbeiten.Click
        If LstAlleFragen.Items.Count = 0 Then
            MessageBox.Show("Die Liste ist leer.", "Fehler")
            Exit Sub
        End If

        Try
            If LstAlleFragen.SelectedItem IsNot Nothing Then
                'Wenn es einen selektierten Eintrag gibt.
                Dim strListe As String = LstAlleFragen.SelectedItem.ToString()
                ' Split yields one part more than there are semicolons, and the parts go to
                ' Antworten in order, so a six-part line refills all six fields.
                Dim arrListe() As String = strListe.Split(";")

                Dim intI As Integer
                LstAlleFragen.Text = ""

                For intI = 0 To arrListe.Count - 1
                    Antworten(intI).Text = arrListe(intI)
                Next

                'Lösche den Listeeintrag
                LstAlleFragen.Items.RemoveAt(LstAlleFragen.SelectedIndex)
                LblList.Text = "Ein Listeneintrag wurde gelöscht."

                'Aktiviere den CmdOK.
                CmdOK.Enabled = True

                LblInfo.Text = "Text bearbeiten"

                'Den richtigen Radio-Button wählen.
                Dim intIndex As Integer = Antworten(5).Text
                Auswahl(intIndex).Checked = True
            Else
                'Wenn kein Listeneeintrag selektiert wurde.
                MessageBox.Show("Sie haben keinen Listeneintrag selektiert!", "Fehler")
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim Lesen der Auswahl.", "Fehler")
        End Try
        ' Runs whether the edit succeeded or failed, and replaces the LblList text set above with
        ' the current count.
        ZeigeAnzahl()
    End Sub

    Private Sub CmdLoeschen_Click(sender As Object, e As EventArgs) Handles CmdLoeschen.Click
        Try
            ' Removes without asking. With nothing selected, only the label changes and the count
            ' is left untouched.
            If LstAlleFragen.SelectedItem IsNot Nothing Then
                LstAlleFragen.Items.RemoveAt(LstAlleFragen.SelectedIndex)
                LblInfo.Text = "Ein Listeneintrag wurde gelöscht."
                ZeigeAnzahl()
            Else
                LblList.Text = "Keinen Eintrag gewählt."
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim Löschen der Auswahl")
        End Try

    End Sub

End Class
