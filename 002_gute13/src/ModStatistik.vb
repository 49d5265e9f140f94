Module ModStatistik
    Private strApplicationPath As String = Application.StartupPath
    Private strOrdner As String
    Private strDateiStatistik As String

    Public intVerloren As Integer = 0
    Public intGewonnen As Integer = 0

    ''' <summary>
    ''' Keeps the tally in the folder cylafen at the root of the drive the program starts from.
    ''' Creates the folder and a 0/0 file if absent, then loads the file into FrmStatistik.ListBox1.
    ''' </summary>
    Public Sub LeseDatenStatistik()
        '...Diese Anweisung holt den Laufwerksbuchstaben in einen String mit der Funktion Left():
        Dim Unit As String = Left(strApplicationPath, 1) + ":\"
        strOrdner = Unit + "cylafen"
        ' File format: line one holds wins, line two losses.
        strDateiStatistik = strOrdner & "\gute_13.sta"

        Dim dir1 As String = strOrdner
        If (Not System.IO.Directory.Exists(dir1)) Then
            System.IO.Directory.CreateDirectory(dir1)
        End If
        If (Not System.IO.File.Exists(strDateiStatistik)) Then
            ErzeugeNeueDateiStatistik()
        End If
        Dim Zeile As String
        With FrmStatistik
            .ListBox1.Items.Clear()
            'Die vorhandenen Zeilen einlesen, bis die letzte Zeile erreicht ist
            Try
                Dim FileOpenInput As New System.IO.FileStream(strDateiStatistik, IO.FileMode.Open, IO.FileAccess.Read)
                Dim FileReader As New System.IO.StreamReader(FileOpenInput)

                While (FileReader.Peek <> -1)
                    '...Zeile für Zeile wird hinzugefügt
                    Zeile = FileReader.ReadLine
                    '...Hier wird die Zeile auf der Liste der Bestenliste ergänzt
                    .ListBox1.Items.Add(Zeile)
                End While

                FileReader.Close()
            Catch ex As Exception
                MessageBox.Show("Fehler:" & vbCrLf & ex.Message, "Gute 13", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' Needs at least two numeric lines, or CInt throws.
            intGewonnen = CInt(.ListBox1.Items.Item(0))
            intVerloren = CInt(.ListBox1.Items.Item(1))

        End With
    End Sub

    ''' <summary>
    ''' FileMode.Create overwrites any existing file with a 0/0 tally.
    ''' </summary>
    Public Sub ErzeugeNeueDateiStatistik()
        Dim i As Integer
        'Neue Bestenlistendatei erstellen
        Try
            Dim dateiOeffnungAusgabe As New System.IO.FileStream(strDateiStatistik, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
            Dim DateiWriter As New System.IO.StreamWriter(dateiOeffnungAusgabe)
            For i = 0 To 1
                DateiWriter.WriteLine("0")
            Next i

            DateiWriter.Close() 'Die Zeile 'dateiOeffnungAusgabe.Close()' wird nicht benötigt, 
            'weil dies im DateiWriter.Close() bereits enthalten ist
            '...das Statistikfile erfolgreich erzeugt
        Catch ex As Exception
            MessageBox.Show("Fehler:" & vbCrLf & ex.Message, "Gute 13", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Relies on LeseDatenStatistik having set the file path. Re-reads afterwards so the list shows
    ''' the new tally. If writing fails, the file is reset and read again, which sets both counters
    ''' to 0.
    ''' </summary>
    Public Sub SpeichereDatenStatistik()

        'Die erzeiten Ergebnisse der Spiele werden gespeichert:

        With FrmStatistik
            .ListBox1.Items.Clear()

            'Neue Bestenliste verschreiben
            Try
                Dim dateiAusgabe As New System.IO.FileStream(strDateiStatistik, IO.FileMode.Create)
                Dim FileWriter As New System.IO.StreamWriter(dateiAusgabe)
                '...Speichern des Wertes für die Liste
                FileWriter.WriteLine(CStr(intGewonnen))
                FileWriter.WriteLine(CStr(intVerloren))
                'Statistiken schließen
                FileWriter.Close()

                'Leseformular für Statistiken starten und auffüllen
                LeseDatenStatistik()

            Catch ex As Exception

                MessageBox.Show("Das Speichern der aktuellen Daten ist fehlgeschlagen.", "Beste Spieler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                'Statistikdatei neu anlegen und hinzufügen
                ErzeugeNeueDateiStatistik()
                'Leseformular für Statistiken starten und auffüllen
                LeseDatenStatistik()

            End Try
        End With
    End Sub
End Module
