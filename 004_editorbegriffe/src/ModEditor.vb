Imports System.IO
Imports editor_begriffe.ModWinDialoge


Module ModEditor
    Public strPfadMitOrdner As String

    ''' <summary>
    ''' Builds the data folder at the root of the drive the program starts from, so a start path of
    ''' C:\Spiele\Editor gives C:\cylafen.
    ''' </summary>
    Public Sub ProbeExistiertOrdner()
        'Pfad bereitstellen mit Ordnernamen
        ' Only the first character is taken as the drive letter.
        Dim strLaufwerk As String = Left(strApplicationPath, 1) & ":\"
        strPfadMitOrdner = strLaufwerk & "cylafen"

        'Prüfen, ob Ordner vorhanden ist: Wenn False(Ordner ist nicht vorhanden), dann Ordner erstellen
        If Not Directory.Exists(strPfadMitOrdner) Then
            Directory.CreateDirectory(strPfadMitOrdner)     'Ordner erstellen
        End If
    End Sub

    ''' <summary>
    ''' Reads the catalog that sits next to the program, or lets the user pick one if it is missing.
    ''' </summary>
    Public Sub DatenLesen()
        'Speicher den Pfad + Dateiname in einer Variablen
        Dim strPfadDatei As String = strApplicationPath & "\begriffe_1.beg"

        If Not File.Exists(strPfadDatei) Then 'True, wenn Katalog nicht gefunden
            If HinweisListe() = 1 Then
                OeffneKatalogBegriffe()
            End If
            ' The dialog has already loaded the chosen catalog, or the user declined: either way
            ' the missing default path must not be read afterwards.
            Exit Sub
        End If

        LeseDatenAusKatalog(strPfadDatei)
    End Sub

    ''' <summary>
    ''' Returns 1 only for Yes. Every other answer gives 0.
    ''' </summary>
    Public Function HinweisListe() As Integer
        Dim lngKatalog As Integer = 0 'Rückgabewert: 1 = selbst nach dem Katalog suchen; 0 = nicht suchen

        Dim strMsg As String = "Der Katalog wurde nicht gefunden." & vbCrLf & "Er wurde gelöscht oder verschoben" & vbCrLf & vbCrLf &
            "Möchten Sie selbst danach suchen?"
        Dim strTitel As String = "Katalog nicht gefunden"

        Dim strButtons As MessageBoxButtons = MessageBoxButtons.YesNo
        ' Button2 is the default, so pressing Enter answers No.
        Dim strDefault As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2
        Dim strIcon As MessageBoxIcon = MessageBoxIcon.Question

        Dim strResult As DialogResult = MessageBox.Show(strMsg, strTitel, strButtons, strIcon, strDefault)

        If strResult = DialogResult.Yes Then
            lngKatalog = 1
        End If

        Return lngKatalog
    End Function

    ''' <summary>
    ''' Unlocks the input controls only when the list has entries. An empty list leaves every
    ''' control as it was.
    ''' </summary>
    Public Sub KatalogWurdeGeladen()
        With Form1
            If Not .ListBox1.Items.Count = 0 Then
                'Controls zum Schreiben aktivieren
                .GroupBox2.Enabled = True  'Gruppbox mit Label für Listenanzahl
                .LblListe.Text = "Die Listen hat " & .ListBox1.Items.Count & " Einträge."

                '1. Controls für Eingabe aktivieren
                .GroupBox1.Enabled = True  'Gruppbox mit Gültig/ungültig
                .TxtEingabe.Enabled = True  'Textbox für Begriff eingeben
                .TxtEingabe.Select() 'Cursor in TxtEingabe im Form1 setzen

                ' Once a catalog is loaded, it cannot be swapped for a new or different list.
                .CmdNeu.Enabled = False 'Neue leere Liste soll nicht möglich sein
                .CmdAlt.Enabled = False 'Katalog im Newsschreiber erstellen soll nicht möglich sein

                'Farben setzen
                .TxtEingabe.BackColor = Color.LightGreen 'Hintergrundfarbe hellgrün setzen
                .TextBox1.BackColor = Color.Yellow 'Hintergrundfarbe gelb setzen
                .TextBox1.Enabled = True 'TextBox1 aktiv setzen

                'Label für mehrzeiligen Info setzen
                .LblInfo.Text = "Gib einen Begriff mit min. 9" & vbCrLf & "max. 15 Buchstaben ein."

                'Controls deaktivieren
                .CmdKatalog.Enabled = False 'Support-Katalog in Listbox anzeigen

                'Menüelemente deaktivieren
                .MnuDatei_Suchen.Enabled = False
                .MnuDatei_open.Enabled = False
            End If
        End With
    End Sub


End Module
