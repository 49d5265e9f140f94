' Keeps a high-score table of five names and five scores in the text file quiz.bst, in a fixed
' folder on the program's drive, and shows and edits it on FrmBeste. iniArrays must run first,
' since the other methods index NameSpieler and BesteWerte from 0 to 4. LeseDatenBesterSpieler
' loads the file into the two list boxes and notes the lowest score in intKleinsterWert. At game
' end ProbeEintragAlsBesterSpieler compares the total with that score, and on a new record
' BestenSpielerEinsortieren fills the edit fields and opens the form. SpeichereDatenBesteSpieler
' writes the edit fields back to the lists and the file, as five name lines followed by five score
' lines.
Imports System.IO
Imports quiz.ModSound

Module ModBesteSpieler

    ''' <summary>
    ''' Holds the five name text boxes of FrmBeste in rank order, as added by iniArrays; the items
    ''' are Objects, so .Text on them is late-bound.
    ''' </summary>
    Public NameSpieler As New ArrayList
    ''' <summary>
    ''' Holds the five score labels, with index 0 the highest rank.
    ''' </summary>
    Public BesteWerte As New ArrayList
    Dim strOrdner As String
    Dim strDateiBeste As String
    Dim strApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' This is the lowest score in the table, taken from the last score entry; a new total must be
    ''' strictly greater to get in.
    ''' </summary>
    Public intKleinsterWert As Integer = 0
    ''' <summary>
    ''' This is the last total read from Form1.LblPunkte; if that text is not a number, the previous
    ''' total stays.
    ''' </summary>
    Public intGesamtergebnis As Integer = 0
    Public booNurAnsehen As Boolean = True

    ''' <summary>
    ''' Each call appends five more controls, so it must run once before any index is used.
    ''' </summary>
    Public Sub iniArrays()
        Dim frm = FrmBeste
        NameSpieler.Add(frm.TxtSpieler0) : NameSpieler.Add(frm.TxtSpieler1)
        NameSpieler.Add(frm.TxtSpieler2) : NameSpieler.Add(frm.TxtSpieler3)
        NameSpieler.Add(frm.TxtSpieler4)
        BesteWerte.Add(frm.Lbl0) : BesteWerte.Add(frm.Lbl1)
        BesteWerte.Add(frm.Lbl2) : BesteWerte.Add(frm.Lbl3)
        BesteWerte.Add(frm.Lbl4)
        frm = Nothing
    End Sub


    '---------------------------------------------------------
    'Liest  Name und erreichte Punkte  der fünf Besten Spieler
    Public Sub LeseDatenBesterSpieler()
        Dim strDateiPfad As String = strApplicationPath
        ' The first character of the startup path is taken as the drive letter, e.g.
        ' C:\Programme\quiz gives C:\.
        Dim Laufwerk As String = Left(strDateiPfad, 1) + ":\"
        strOrdner = Laufwerk & "klausspiele"
        strDateiBeste = strOrdner & "\quiz.bst"
        If Directory.Exists(strOrdner) = False Then
            Directory.CreateDirectory(strOrdner)
        End If
        ' A missing file is first created with the default table, so a first run still finds ten
        ' lines to read.
        If File.Exists(strDateiBeste) = False Then
            ErzeugeNeueDateiBesteSpieler()
        End If
        Dim i As Integer
        Dim strTextZeile As String
        With FrmBeste
            .LstName.Items.Clear() : .LstPunkte.Items.Clear()
            Try
                Dim fstr As New System.IO.FileStream(strDateiBeste, FileMode.Open, FileAccess.Read)
                Dim strr As New System.IO.StreamReader(fstr)
                ' Peek returns -1 at the end of the stream and True compares as -1, so the loop
                ' stops after the last line.
                Do Until strr.Peek = True
                    strTextZeile = strr.ReadLine
                    ' The first five lines go to the names and every later line to the scores, so
                    ' a longer file puts more than five items into LstPunkte.
                    If i <= 4 Then
                        .LstName.Items.Add(strTextZeile)
                    Else
                        .LstPunkte.Items.Add(strTextZeile)
                    End If
                    i += 1
                Loop
                strr.Close()
            Catch exp As Exception
                MessageBox.Show(exp.Message)
            End Try
            ' A file that is cut short or could not be read gets empty places, so all five are there.
            While .LstName.Items.Count < 5
                .LstName.Items.Add("Spieler")
            End While
            While .LstPunkte.Items.Count < 5
                .LstPunkte.Items.Add("0")
            End While
            'Den geringsten Punktewert fürs Eintragesverfahren merken
            intKleinsterWert = Convert.ToInt32(.LstPunkte.Items(.LstPunkte.Items.Count - 1))
        End With
    End Sub

    '-----------------------------------------------------------
    'Legt im Verzeichnis "KLAUSSPIELE" des Programmlaufwerks die Datei "quiz.bst" an
    'Erdacht als erster Vorschlag des Autors der die Punktetabelle
    'spielerisch aufzubessern beabsichtigt.
    Public Sub ErzeugeNeueDateiBesteSpieler()
        ' Ten lines: five default names, then their scores in falling order, the layout
        ' LeseDatenBesterSpieler expects.
        Dim Bester(9) As String
        Bester(0) = "Lena" : Bester(1) = "Zenvobex" : Bester(2) = "Sophie"
        Bester(3) = "Jonas" : Bester(4) = "Mia" : Bester(5) = "640"
        Bester(6) = "500" : Bester(7) = "400" : Bester(8) = "320" : Bester(9) = "280"
        Dim i As Integer
        Try
            ' FileMode.Create overwrites any existing table.
            Dim fstr As New System.IO.FileStream(strDateiBeste, FileMode.Create, FileAccess.Write, FileShare.None)
            Dim strw As New System.IO.StreamWriter(fstr)
            For i = 0 To 9
                strw.WriteLine(Bester(i))
            Next
            strw.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
        End Try
    End Sub


    '-------------------------------------------------------------
    'Speichert in der Datei "quiz.bst" Name und Punktewert der
    'fünf besten Spieler
    Public Sub SpeichereDatenBesteSpieler()
        Dim frm = FrmBeste
        ' Both lists are rebuilt from the edit fields, so the edits on the form become the new
        ' table.
        frm.LstPunkte.Items.Clear() : frm.LstName.Items.Clear()
        Dim i As Integer
        For i = 0 To 4
            frm.LstPunkte.Items.Add(BesteWerte(i).Text)
            ' An empty name is stored as Spieler, so the file always gets five name lines.
            If NameSpieler(i).Text = "" Then NameSpieler(i).Text = "Spieler"
            frm.LstName.Items.Add(NameSpieler(i).Text)
        Next
        'Den geringsten Punktewert der neuen Liste fürs Eintragesverfahren merken
        intKleinsterWert = Convert.ToInt32(frm.LstPunkte.Items(4))
        Try
            Dim fstr As New System.IO.FileStream(strDateiBeste, FileMode.Create)
            Dim strw As New System.IO.StreamWriter(fstr)
            For i = 0 To 4
                strw.WriteLine(frm.LstName.Items(i))
            Next
            For i = 0 To 4
                strw.WriteLine(frm.LstPunkte.Items(i))
            Next
            strw.Close()
        Catch exp As Exception
            SpieleSound_Fehler()
            MessageBox.Show("Das Speichern der aktuellen Daten ist fehlgeschlagen.", "Beste Spieler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' After a failed save the file is replaced by the default table and read again, so the
            ' lists and intKleinsterWert match the file.
            ErzeugeNeueDateiBesteSpieler() : LeseDatenBesterSpieler()
        End Try
        frm = Nothing
    End Sub

    '--------------------------------------------------------------------------------------------------
    'Testet ob erreichtes Ergebnis für den Eintrag in die Liste der besten Spieler tauglich ist und ob
    'der Benutzer one oder abläht.
    '--------------------------------------------------------------------------------------------------
    Public Sub ProbeEintragAlsBesterSpieler()
        Try
            ' An unreadable score label is ignored and the previous total is used.
            intGesamtergebnis = Convert.ToInt32(Form1.LblPunkte.Text)
        Catch ex As Exception
        End Try
        ' The test is strictly greater: a total equal to the lowest score, e.g. 280 against 280,
        ' does not qualify.
        If intGesamtergebnis > intKleinsterWert Then
            SpieleSound_Tada()
            Dim dr As DialogResult
            dr = MessageBox.Show("20 Fragen wurden gestellt." & vbNewLine &
                      "Das Spiel ist beendet" & vbNewLine &
                      "Möchten Sie sich in die Liste der Besten Spieler eintragen?",
                      "Eintrag möglich", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dr = Windows.Forms.DialogResult.Yes Then BestenSpielerEinsortieren()
        Else
            SpieleSound_Blipp()
            MessageBox.Show("20 Fragen wurden gestellt." & vbNewLine &
                  "Das Spiel ist beendet" & vbNewLine &
                  "Sie können sich nicht in die Liste der Besten Spieler eintragen!" & vbNewLine & vbNewLine &
                  "Mehr Erfolg im nächsten Spiel.",
                  "Eintrag nicht möglich", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If
    End Sub

    ''' <summary>
    ''' Copies the table into the edit fields and inserts the new total at the first rank it beats.
    ''' Lower rows shift down one and the last drops out. With 640, 500, 400, 320, 280 and a total
    ''' of 450, ranks 0 and 1 stay, rank 2 becomes Spieler 450, rank 3 takes 400, rank 4 takes 320,
    ''' and 280 is gone.
    ''' </summary>
    Private Sub BestenSpielerEinsortieren()
        Dim intListenWert As Integer
        Dim frm = FrmBeste
        Dim i As Integer
        Dim intNeuerRangplatz As Integer = 0
        Dim booNeuerEintragEinfuegen As Boolean = False
        For i = 0 To 4
            intListenWert = Convert.ToInt32(frm.LstPunkte.Items(i))
            NameSpieler(i).Text = frm.LstName.Items(i)
            BesteWerte(i).Text = frm.LstPunkte.Items(i)
            ' This runs before the insert test, so the row that receives the new entry is not
            ' shifted; only the rows after it take the row above.
            If (booNeuerEintragEinfuegen = True) Then
                NameSpieler(i).Text = frm.LstName.Items(i - 1)
                BesteWerte(i).Text = frm.LstPunkte.Items(i - 1)
            End If
            If intGesamtergebnis > intListenWert And booNeuerEintragEinfuegen = False Then
                NameSpieler(i).Text = "Spieler"
                BesteWerte(i).Text = intGesamtergebnis.ToString
                intNeuerRangplatz = i
                booNeuerEintragEinfuegen = True
            End If
        Next
        ' Only the new row's name field stays editable, and it gets the focus.
        For i = 0 To 4
            NameSpieler(i).Enabled = False
        Next
        frm.LblInfo.Text = "Gib deinen Namen im" & vbNewLine &
                            "markierten Feld ein." & vbNewLine &
                            "Klicke danach auf >OK<."
        NameSpieler(intNeuerRangplatz).Enabled = True : NameSpieler(intNeuerRangplatz).Select()
        ' The form is shown modally, so this returns only after FrmBeste closes.
        frm.ShowDialog()
        frm = Nothing
    End Sub
End Module
