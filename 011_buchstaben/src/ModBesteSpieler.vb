' Keeps a table of the five best players (five names and five point values) in a text file in a
' folder at the root of the drive the program starts from. It moves that table between the file,
' two list boxes on FrmBeste and the dialog's text boxes and labels. IniBesteSpieler must run
' first so that both ArrayLists reach the dialog controls by rank 0 to 4. LeseDatenBesterSpieler
' sets the file path that the writers use and the entry threshold intKleinsterWert. At game end,
' ProbeEintragAlsBesterSpieler compares the score with that threshold and, when the score is
' higher, shows the dialog with the new row slotted in; SpeichereDatenBesteSpieler copies the
' controls back into the lists and the file.
Imports System.IO

Module ModBesteSpieler

    ''' <summary>
    ''' Points of the last listed place, set after each read and each successful save; a result must
    ''' be strictly greater to qualify.
    ''' </summary>
    Public intKleinsterWert As Integer = 0
    ''' <summary>
    ''' Final score parsed from Form1.LblPu; it starts at 0 and keeps its previous value when
    ''' parsing fails.
    ''' </summary>
    Public intGesamtergebnis As Integer = 0
    ''' <summary>
    ''' Cleared once a qualifying score has been offered an entry.
    ''' </summary>
    Public booNurAnsehen As Boolean = True
    ''' <summary>
    ''' Index n holds the name text box of rank n+1; its members are reached late-bound as Object,
    ''' so .Text and .Enabled are resolved at run time.
    ''' </summary>
    Public NameSpieler As New ArrayList            ' Namen der Besten Spieler
    Public BesteWerte As New ArrayList           ' Beste Punkte

    ''' <summary>
    ''' Only the first character, the drive letter, is used to build the folder path.
    ''' </summary>
    Dim strApplicationPath As String = Application.StartupPath
    Dim strOrdner As String
    Dim strDateiBeste As String

    ''' <summary>
    ''' Call once before any other routine here; a second call appends five more controls, while
    ''' indices 0 to 4 keep pointing at the first set.
    ''' </summary>
    Public Sub IniBesteSpieler()
        With FrmBeste
            NameSpieler.Add(.TxtSpieler0)                ' Namen der Besten Spieler
            NameSpieler.Add(.TxtSpieler1)
            NameSpieler.Add(.TxtSpieler2)
            NameSpieler.Add(.TxtSpieler3)
            NameSpieler.Add(.TxtSpieler4)
            BesteWerte.Add(.Lbl0)           ' Beste Punkte
            BesteWerte.Add(.Lbl1)
            BesteWerte.Add(.Lbl2)
            BesteWerte.Add(.Lbl3)
            BesteWerte.Add(.Lbl4)
        End With


    End Sub

    Public Sub ErzeugeNeueDateiBesteSpieler()
        Dim strSieger(9) As String

        strSieger(0) = "Mira"
        strSieger(1) = "Bodo"
        strSieger(2) = "Lena"
        strSieger(3) = "Timo"
        strSieger(4) = "Nora"
        strSieger(5) = "900"
        strSieger(6) = "800"
        strSieger(7) = "700"
        strSieger(8) = "650"
        strSieger(9) = "600"

        Try
            ' FileMode.Create truncates an existing file, so this replaces whatever table was
            ' there; it needs strDateiBeste already set by LeseDatenBesterSpieler.
            Dim fs As New FileStream(strDateiBeste, FileMode.Create, FileAccess.Write, FileShare.None)
            Dim sw As New StreamWriter(fs)

            For n As Integer = 0 To 9
                sw.WriteLine(strSieger(n))
            Next

            ' Closing the writer flushes the buffered lines and also closes fs.
            sw.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub 'ErzeugeNeueDateiBesteSpieler

    Public Sub LeseDatenBesterSpieler()
        Dim strArbeitsDatei As String
        Dim strLaufwerk As String

        strArbeitsDatei = strApplicationPath
        ' For example, a startup path "D:\Games\App" gives "D:\" as the root for the game folder.
        strLaufwerk = Left(strArbeitsDatei, 1) & ":\"
        strOrdner = strLaufwerk + "klausspiele"
        strDateiBeste = strOrdner & "\" & "buchstaben.bst"

        If IO.Directory.Exists(strOrdner) = False Then          ' prüfe, ob Verzeichnis noch nicht vorhanden ist
            System.IO.Directory.CreateDirectory(strOrdner)
        End If

        If File.Exists(strDateiBeste) = False Then
            ErzeugeNeueDateiBesteSpieler()
        End If

        Dim intZeile As Integer
        Dim strSieger As String
        With FrmBeste
            .LstNamen.Items.Clear()
            .LstPunkte.Items.Clear()

            Try
                Dim fs As New FileStream(strDateiBeste, FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)

                While sr.Peek <> -1
                    strSieger = sr.ReadLine
                    If intZeile <= 4 Then
                        .LstNamen.Items.Add(strSieger)
                    Else
                        .LstPunkte.Items.Add(strSieger)
                    End If
                    intZeile = intZeile + 1
                End While

                sr.Close()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' A file that is cut short or could not be read gets empty places, so all five are there.
            While .LstNamen.Items.Count < 5
                .LstNamen.Items.Add("Spieler")
            End While
            While .LstPunkte.Items.Count < 5
                .LstPunkte.Items.Add("0")
            End While
            ' The last point entry is the threshold; with the default table that is the fifth
            ' score, 600.
            intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(.LstPunkte.Items.Count - 1))

        End With
    End Sub 'LeseDatenBesterSpieler

    ''' <summary>
    ''' The controls are the source: blank names become "Spieler", both lists are rebuilt from the
    ''' five rows, and the file is rewritten in the same ten-line layout.
    ''' </summary>
    Public Sub SpeichereDatenBesteSpieler()
        With FrmBeste
            .LstPunkte.Items.Clear()            ' Punkte leeren
            .LstNamen.Items.Clear()             ' Namen leeren

            For n As Integer = 0 To 4
                .LstPunkte.Items.Add(BesteWerte(n).Text)        ' Die besten Werte übertragen

                If NameSpieler(n).Text = "" Then                ' Spieler-Namen
                    NameSpieler(n).Text = "Spieler"             ' auffüllen
                End If
                .LstNamen.Items.Add(NameSpieler(n).Text)        ' die Namen übertragen
            Next

            ' speichern
            Try
                ' Create truncates the file, so no lines from an older, longer file remain.
                Dim fs As New FileStream(strDateiBeste, FileMode.Create)
                Dim sw As New StreamWriter(fs)

                For n As Integer = 0 To 4
                    sw.WriteLine(.LstNamen.Items(n))        ' Namen schreiben
                Next
                For n As Integer = 0 To 4
                    sw.WriteLine(.LstPunkte.Items(n))       ' Punkte schreiben
                Next

                sw.Close()
                ' The threshold moves only after the write succeeded, to the new fifth score.
                intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(4))


            Catch ex As Exception
                MessageBox.Show("Das Speichern der aktuellen Daten ist fehlgeschlagen.", "Beste Spieler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' On failure the default table is written and read back, which resets the lists
                ' and the threshold and drops the new entry.
                ErzeugeNeueDateiBesteSpieler()          ' versuchen, den Backup zu erstellen
                LeseDatenBesterSpieler()                ' versuchen, ohne Fehlermeldung zu lesen
            End Try
        End With
    End Sub 'SpeichereDatenBesteSpieler

    ''' <summary>
    ''' Read-only view: the lists fill the controls, and the name fields and the delete button are
    ''' disabled before the modal dialog opens.
    ''' </summary>
    Public Sub ZeigeBesteSpielerDialog()
        With FrmBeste
            For n As Integer = 0 To 4
                NameSpieler(n).Text = .LstNamen.Items(n)
                BesteWerte(n).Text = .LstPunkte.Items(n)            ' anzeigen
                NameSpieler(n).Enabled = False
            Next
            .LblInfo.Text = "Klicke auf OK" & vbCrLf & "um das Fenster zu schließen."
            .CmdLoeschen.Enabled = False
            .ShowDialog()
        End With
    End Sub ' ZeigeBesteSpielerDialog

    Public Sub ProbeEintragAlsBesterSpieler()
        ' Festststellen, ob der Spieler einen der Besten Punktewerte erreicht hat
        Try
            ' The empty Catch means non-numeric score text leaves intGesamtergebnis at its last
            ' value.
            intGesamtergebnis = Convert.ToInt32(Form1.LblPu.Text)
        Catch ex As Exception
        End Try


        ' A strict comparison, so with a threshold of 600 a score of 600 is refused and 610 is
        ' offered an entry.
        If intGesamtergebnis > intKleinsterWert Then

            Dim Ergebnis As DialogResult
            Ergebnis = MessageBox.Show("Möchtest Du Dich in die Liste der Besten Spieler eintragen?", "Eintrag möglich", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            booNurAnsehen = False
            If Ergebnis = DialogResult.Yes Then

                '  eintragen in die Besten-Liste
                BestenSpielerEinsortieren()

            End If
        Else
            ' nicht ausreichend viele Punkte
            MessageBox.Show("Du kannst Dich nicht in die Liste" &
                            "der Besten Spieler eintragen!" & vbCrLf & vbCrLf &
                            "Mehr Glück im nächsten Spiel.", "Eintrag nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub 'ProbeEintragAlsBesterSpieler

    ''' <summary>
    ''' Rebuilds the five rows from the lists: rows above the insertion point stay, the first row
    ''' whose score is beaten gets the new score, and every row below shows the entry one place
    ''' higher, so the old fifth place drops out. With 900, 800, 700, 650, 600 and a result of 750,
    ''' the rows become 900, 800, 750, 700, 650. A tie goes below the equal existing score.
    ''' </summary>
    Private Sub BestenSpielerEinsortieren()
        ' einsortieren in die vorhandenen Werte
        Dim intWert As Integer
        Dim intPlatzFrei As Integer = 0
        Dim booGefunden As Boolean = False

        With FrmBeste
            For n As Integer = 0 To 4
                ' The point entries must be numeric text, or Convert.ToInt32 throws.
                intWert = Convert.ToInt32(.LstPunkte.Items(n))
                NameSpieler(n).Text = .LstNamen.Items(n)
                BesteWerte(n).Text = .LstPunkte.Items(n)

                If booGefunden Then
                    ' The index n-1 is valid because booGefunden can first be True only after row
                    ' 0 was handled.
                    NameSpieler(n).Text = .LstNamen.Items(n - 1)
                    BesteWerte(n).Text = .LstPunkte.Items(n - 1)
                End If

                If intGesamtergebnis > intWert And booGefunden = False Then
                    NameSpieler(n).Text = "Spieler"
                    BesteWerte(n).Text = intGesamtergebnis.ToString
                    intPlatzFrei = n
                    booGefunden = True
                End If

            Next
            For n As Integer = 0 To 4
                NameSpieler(n).Enabled = False
            Next

            .LblInfo.Text = "Gib deinen Namen im" & vbCrLf &
                        "markierten Feld ein." & vbCrLf &
                        "Klicke danach auf >OK<."
            ' Only the new row is editable, and it gets the focus so the player can type a name
            ' straight away.
            NameSpieler(intPlatzFrei).Enabled = True
            NameSpieler(intPlatzFrei).Select()
            .ShowDialog()

        End With

    End Sub 'BestenSpielerEinsortieren

End Module
