Imports System.Linq
Imports rechenkunst

''' <summary>
''' The tests drive rechenkunst's Form1 through PerformClick, Klick and the Dialoge helpers. Modal
''' dialogs must be queued with Antworte before the click that opens them.
''' </summary>
Public Class Test001
    ' The best list lies on "<drive>:\cylafen": under Mono with MONO_IOMAP the drive of "/..." is "/:".
    Private Const Beste As String = "/:/cylafen/rechenkunst.bst"

    Public Sub New()
        ' Setting the current directory to the test output folder makes relative paths resolve
        ' there, wherever the runner started.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A fresh window, loaded as at program start. The modules keep the old window's controls in
    ' their lists (filled once per start), so those are emptied first.
    Private Function NeuesFenster(ParamArray bestenListe() As String) As Form1
        ' The folder must exist before WriteAllLines; File.Delete does not fail on a missing file.
        Directory.CreateDirectory("/:/cylafen")
        ' With no names given, the list file is removed. StartRichtetEinSpielEin then expects the
        ' program to have written a list starting with "Lena".
        If bestenListe.Length = 0 Then File.Delete(Beste) Else File.WriteAllLines(Beste, bestenListe)
        AlleZahlen.Clear() : ZeichneWuerfel.Clear() : RechenZeichen.Clear() : BildNr.Clear()
        ' Setting the My.Forms default instance to Nothing makes the next access build a new
        ' Form1.
        rechenkunst.My.MyProject.Forms.Form1 = Nothing
        Dim f = rechenkunst.My.MyProject.Forms.Form1
        ' Show raises Load, which fills the module lists again.
        f.Show()
        Return f
    End Function

    Private Function Tafel(f As Form1) As List(Of String)
        ' Label0 to Label19 form the board, and a cleared label is a used number. Each round, hit
        ' or miss, uses one, so Count is 20 minus the rounds played, e.g. 15 after round 5.
        Return Enumerable.Range(0, 20).Select(Function(i) f.GroupBox2.Controls("Label" & i).Text).Where(Function(t) t <> "").ToList()
    End Function

    Private Function Kette(f As Form1) As Integer
        ' This counts the dice moved into the chain; after three chosen dice it is 3.
        Return {f.Pic6, f.Pic7, f.Pic8, f.Pic9, f.Pic10, f.Pic11}.Count(Function(p) p.Image IsNot Nothing)
    End Function

    ' A round as a player plays it: the first three dice, trying the signs until the result is on the board.
    Private Sub SpieleRunde(f As Form1)
        f.CmdWuerfeln.PerformClick()
        Dim zeichen = {f.CmdPlus, f.CmdMinus, f.CmdMal, f.CmdGeteilt}
        For Each z1 In zeichen
            ' Before each first sign, the chosen dice are put back so the chain starts empty.
            f.CmdNeuerVersuch.PerformClick()
            ' The round takes dice 0 and 1, the first sign, then die 2; the inner loop swaps the
            ' second sign, which replaces the one before.
            Klick(f.Pic0) : Klick(f.Pic1) : z1.PerformClick() : Klick(f.Pic2)
            For Each z2 In zeichen
                z2.PerformClick()
                If Tafel(f).Contains(f.LblZ.Text) Then Exit For
            Next
            ' This stops at the first of the 16 sign pairs whose result is on the board.
            If Tafel(f).Contains(f.LblZ.Text) Then Exit For
        Next
        ' OK is pressed even if no pair hit, so the round still ends, as a miss.
        f.CmdOK.PerformClick()
    End Sub

    ' A sure miss: the smallest die minus two others is below zero.
    Private Sub Fehlwurf(f As Form1)
        f.CmdWuerfeln.PerformClick()
        Dim pics = {f.Pic0, f.Pic1, f.Pic2, f.Pic3, f.Pic4, f.Pic5}
        ' The dice values are read straight from the module array, whose indices match Pic0 to
        ' Pic5.
        Dim n = Array.IndexOf(intAugenZahlen, intAugenZahlen.Min())
        Klick(pics(n))
        ' The helper skips the smallest die by index and subtracts the next two, e.g. 2 - 3 - 5 =
        ' -6.
        For Each p In pics.Where(Function(x, i) i <> n).Take(2).ToList()
            Klick(p) : f.CmdMinus.PerformClick()
        Next
        f.CmdOK.PerformClick()
    End Sub

    <Fact>
    Sub StartRichtetEinSpielEin()
        Dim f = NeuesFenster()
        Dim zahlen = Tafel(f).Select(Function(t) CInt(t)).ToList()
        Assert.Equal(20, zahlen.Count)
        Assert.Equal(zahlen.OrderBy(Function(z) z), zahlen)
        Assert.Equal(4, Enumerable.Range(0, 20).Count(Function(i) f.GroupBox2.Controls("Label" & i).ForeColor = Color.Red))
        Assert.StartsWith("Klicke auf > Würfeln <", f.LblInfo.Text)
        Assert.False(f.MnuSpiel_Neu.Enabled Or f.MnuSpiel_Speichern.Enabled Or f.GroupBox1.Enabled)
        ' With no list file at start, the program writes a list whose first name is Lena.
        Assert.Equal("Lena", File.ReadAllLines(Beste)(0))
    End Sub

    <Fact>
    Sub WuerfelnZaehltDieRundeUndRaeumtDieKette()
        Dim f = NeuesFenster()
        Fehlwurf(f)
        ' The three dice of the miss stay in the chain until the next roll.
        Assert.Equal(3, Kette(f))
        f.CmdWuerfeln.PerformClick()
        ' The next roll starts round 2 with its round points reset to 0.
        Assert.Equal("2", f.LblRu.Text)
        Assert.Equal("0", f.LblRuPu.Text)
        Assert.Equal(0, Kette(f))
        Assert.NotNull(f.Pic0.Image)
        Assert.True(f.GroupBox1.Enabled And f.GroupBox3.Enabled)
        Assert.False(f.CmdOK.Enabled)
    End Sub

    <Fact>
    Sub WuerfelWaehlenNurFreieUndUngesperrte()
        Dim f = NeuesFenster()
        f.CmdWuerfeln.PerformClick()
        Klick(f.Pic2)
        ' A chosen die's picture moves into the chain and its own image is cleared.
        Assert.Null(f.Pic2.Image)
        Assert.Equal(1, Kette(f))
        Klick(f.Pic2)                       ' already chosen
        Assert.Equal(1, Kette(f))
        Klick(f.Pic0)
        Assert.True(f.GroupBox4.Enabled)
        Klick(f.Pic1)                       ' locked until a sign is chosen
        Assert.Equal(2, Kette(f))
    End Sub

    <Fact>
    Sub RechenzeichenRechnetUndLaesstUebernehmen()
        Dim f = NeuesFenster()
        f.CmdWuerfeln.PerformClick()
        Dim w = intAugenZahlen
        Klick(f.Pic0) : Klick(f.Pic1)
        f.CmdPlus.PerformClick()
        Assert.Equal("+", f.LblR0.Text)
        ' A sign applies to the two chosen dice; a later sign replaces it, and die 2 is then
        ' worked left to right: (w0*w1)-w2.
        Assert.Equal(CStr(w(0) + w(1)), f.LblZ.Text)
        f.CmdMal.PerformClick()             ' another sign replaces the first
        Assert.Equal("x", f.LblR0.Text)
        Assert.Equal(CStr(w(0) * w(1)), f.LblZ.Text)
        Assert.False(f.CmdOK.Enabled)
        Klick(f.Pic2)
        f.CmdMinus.PerformClick()
        Assert.Equal("-", f.LblR1.Text)
        Assert.Equal(CStr(w(0) * w(1) - w(2)), f.LblZ.Text)
        Assert.True(f.CmdOK.Enabled)
    End Sub

    <Fact>
    Sub NeuerVersuchLegtDieWuerfelZurueck()
        Dim f = NeuesFenster()
        f.CmdWuerfeln.PerformClick()
        Klick(f.Pic0) : Klick(f.Pic1) : f.CmdPlus.PerformClick()
        f.CmdNeuerVersuch.PerformClick()
        ' Neuer Versuch empties the chain, resets the result to 0 and disables the sign group
        ' until dice are chosen again.
        Assert.Equal(0, Kette(f))
        Assert.Equal("0", f.LblZ.Text)
        Assert.Equal("", f.LblR0.Text)
        Assert.False(f.GroupBox4.Enabled)
        Klick(f.Pic0)
        Assert.Equal(1, Kette(f))
    End Sub

    <Fact>
    Sub UebernehmenWertetDieRundeAus()
        Dim f = NeuesFenster()
        Fehlwurf(f)
        Assert.Contains("ist als Zahl nicht vorhanden", f.LblInfo.Text)
        ' A miss still uses up a board number and scores 0.
        Assert.Equal(19, Tafel(f).Count)
        Assert.Equal("0", f.LblAlle.Text)
        Do
            Dim vorher = Tafel(f)
            SpieleRunde(f)
            If vorher.Contains(f.LblZ.Text) Then
                Assert.DoesNotContain(f.LblZ.Text, Tafel(f))
                ' The test accepts 8 or 16 as round points; the total equals them because the
                ' earlier miss added 0.
                Assert.Contains(f.LblRuPu.Text, {"8", "16"})
                Assert.Equal(f.LblRuPu.Text, f.LblAlle.Text)
                Exit Do
            End If
        Loop While Tafel(f).Count > 1
        Assert.NotEqual("0", f.LblAlle.Text)
    End Sub

    <Fact>
    Sub GanzesSpielBisZumEintragInDieBestenliste()
        ' The fifth place has 0 points, so any positive total earns an entry.
        Dim f = NeuesFenster("Lena", "Max", "Paula", "Jonas", "Mia", "50", "40", "30", "20", "0")
        Do While Tafel(f).Count > 1
            SpieleRunde(f)
        Loop
        ' The dialogs are queued before Fehlwurf plays round 20: first the question, answered Yes,
        ' then FrmBeste, where "Tester" is typed.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes),
                         Sub(d)
                             Dialoge.Alle(d).OfType(Of TextBox)().First(Function(t) t.Enabled).Text = "Tester"
                             CType(d, FrmBeste).CmdOK.PerformClick()
                         End Sub)
        Fehlwurf(f)
        Assert.Equal("&Neues Spiel", f.CmdWuerfeln.Text)
        Dim zeilen = File.ReadAllLines(Beste)
        Dim i = Array.IndexOf(zeilen, "Tester")
        ' The list holds five names followed by their five scores in the same order, so name i's
        ' score is at line i+5.
        Assert.InRange(i, 0, 4)
        Assert.Equal(f.LblAlle.Text, zeilen(i + 5))
        ' The dice left over at the end stay locked: a click must not block > Neues Spiel <.
        Dim rest = {f.Pic0, f.Pic1, f.Pic2, f.Pic3, f.Pic4, f.Pic5}.First(Function(p) p.Image IsNot Nothing)
        Klick(rest)
        Assert.Equal(3, Kette(f))
        Assert.True(f.CmdWuerfeln.Enabled)
    End Sub

    <Fact>
    Sub NeuesSpielNachDemSpielende()
        Dim f = NeuesFenster()
        Do While Tafel(f).Count > 1
            Fehlwurf(f)
        Loop
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))   ' the note that 0 points make no entry
        Fehlwurf(f)
        ' A Gesehen entry is the caption plus the control texts; Mono's message text is in no
        ' control, so only the button "OK" shows.
        Assert.Equal("Rechenkünstler: OK", Dialoge.Gesehen.Last())
        ' The first click starts a new game, and the second rolls round 1.
        f.CmdWuerfeln.PerformClick()
        Assert.Equal("&Würfeln", f.CmdWuerfeln.Text)
        Assert.Equal(20, Tafel(f).Count)
        Assert.Equal("0", f.LblAlle.Text)
        f.CmdWuerfeln.PerformClick()
        Assert.Equal("1", f.LblRu.Text)
    End Sub

    <Fact>
    Sub SpielstandSpeichern()
        Dim f = NeuesFenster()
        Dim datei = Path.Combine(Path.GetTempPath(), "test001.rec")
        File.Delete(datei)
        Fehlwurf(f)
        Dialoge.Antworte(Dialoge.Datei(datei))
        f.MnuSpiel_Speichern.PerformClick()
        ' The saved file holds the tag "kunst", the round and the total: after one miss, round 1
        ' and 0 points.
        Assert.Equal({"kunst", "1", "0"}, File.ReadAllLines(datei))
    End Sub

    Private Sub LadeSpielstand(f As Form1, runde As String, punkte As String)
        Dim datei = Path.Combine(Path.GetTempPath(), "test001.rec")
        File.WriteAllLines(datei, {"kunst", runde, punkte})
        Dialoge.Antworte(Dialoge.Datei(datei), Dialoge.Mit(DialogResult.OK))   ' then the code's "ansehen" note
        f.MnuSpiel_Laden.PerformClick()
    End Sub

    <Fact>
    Sub SpielstandLaden()
        Dim f = NeuesFenster()
        LadeSpielstand(f, "5", "40")
        Assert.Equal("5", f.LblRu.Text)
        Assert.Equal("40", f.LblAlle.Text)
        ' Loading round 5 leaves 15 numbers on the board.
        Assert.Equal(15, Tafel(f).Count)
    End Sub

    <Fact>
    Sub SpielstandLadenNachDemSpielende()
        Dim f = NeuesFenster()
        ' At round 19, one Fehlwurf plays the last round and ends the game.
        LadeSpielstand(f, "19", "0")
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))   ' the note that 0 points make no entry
        Fehlwurf(f)
        Assert.Equal("&Neues Spiel", f.CmdWuerfeln.Text)
        LadeSpielstand(f, "5", "40")
        f.CmdWuerfeln.PerformClick()
        ' Loading after the end resumes the game, so the next roll is round 6.
        Assert.Equal("6", f.LblRu.Text)
        Assert.Equal("40", f.LblAlle.Text)
    End Sub

    ' An empty file, and one whose round is no number, are refused with a message; the game goes on.
    <Fact>
    Sub SpielstandLadenLehntKaputteDateienAb()
        Dim f = NeuesFenster()
        Dim datei = Path.Combine(Path.GetTempPath(), "test001.rec")
        For Each zeilen In {New String() {}, New String() {"kunst", "fünf", "40"}}
            File.WriteAllLines(datei, zeilen)
            Dim vorher = Dialoge.Gesehen.Count
            Dialoge.Antworte(Dialoge.Datei(datei), Dialoge.Mit(DialogResult.OK))
            f.MnuSpiel_Laden.PerformClick()
            ' Entry vorher is the file dialog, and vorher+1 is the refusal message.
            Assert.StartsWith("Rechenk", Dialoge.Gesehen(vorher + 1))
            Assert.Equal("0", f.LblAlle.Text)
        Next
    End Sub

    <Fact>
    Sub NachDemEintragGiltDerNeueFuenftePlatz()
        Dim f = NeuesFenster("A", "B", "C", "D", "E", "50", "40", "30", "20", "0")
        ' The list is then rewritten with 25 as a new fourth place.
        LadeSpielstand(f, "19", "25")
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Sub(d) CType(d, FrmBeste).CmdOK.PerformClick())
        Fehlwurf(f)
        f.CmdWuerfeln.PerformClick()   ' > Neues Spiel <
        LadeSpielstand(f, "19", "15")
        ' 15 is not above the new fifth place (20): the note, not the question (its first button, then the entry dialog).
        Dialoge.Antworte(Sub(d) Dialoge.Alle(d).OfType(Of Button)().First(Function(b) b.Visible).PerformClick(), Dialoge.Mit(DialogResult.Cancel))
        Fehlwurf(f)
        Assert.Equal("Rechenkünstler: OK", Dialoge.Gesehen.Last())
        ' The 25 sits fourth under the default name "Spieler" because OK was pressed without
        ' typing; D and its 20 move down, and E drops out.
        Assert.Equal({"A", "B", "C", "Spieler", "D", "50", "40", "30", "25", "20"}, File.ReadAllLines(Beste))
    End Sub

    <Fact>
    Sub BestenlisteAnsehen()
        Dim f = NeuesFenster()
        Dim loeschen As Boolean = True
        Dialoge.Antworte(Sub(d)
                             ' Opened from the menu only for viewing, the list's delete button is
                             ' disabled.
                             loeschen = CType(d, FrmBeste).CmdLoeschen.Enabled
                             Dialoge.Mit(DialogResult.OK)(d)
                         End Sub)
        f.MnuInfo_Beste.PerformClick()
        Assert.StartsWith("Beste Spieler", Dialoge.Gesehen.Last())
        Assert.Contains("Lena", Dialoge.Gesehen.Last())
        Assert.Contains("1000", Dialoge.Gesehen.Last())
        Assert.False(loeschen)
    End Sub

    ' A best list cut short after the names: the program starts and shows the names with empty scores.
    <Fact>
    Sub BestenlisteAusKurzerDatei()
        Dim f = NeuesFenster("A", "B", "C", "D", "E")
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.MnuInfo_Beste.PerformClick()
        Dim beste = rechenkunst.My.MyProject.Forms.FrmBeste
        Assert.Equal({"A", "E", "0"}, {beste.TxtSpieler0.Text, beste.TxtSpieler4.Text, beste.Lbl4.Text})
    End Sub

    <Fact>
    Sub EintraegeLoeschenSetztDieBestenlisteZurueck()
        Dim f = NeuesFenster("A", "B", "C", "D", "E", "50", "40", "30", "20", "0")
        Do While Tafel(f).Count > 1
            SpieleRunde(f)
        Loop
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes),
                         Sub(d)
                             ' Deleting asks for confirmation in a further modal dialog. This
                             ' inner Antworte answers it and stops the outer timer, whose queue is
                             ' empty by now.
                             Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes))
                             CType(d, FrmBeste).CmdLoeschen.PerformClick()
                         End Sub)
        Fehlwurf(f)
        ' After deletion the file holds the starting list, without the new entry.
        Assert.Equal({"Lena", "Max", "Paula", "Jonas", "Mia", "1000", "900", "800", "700", "600"}, File.ReadAllLines(Beste))
    End Sub

    <Fact>
    Sub SoundAnUndAus()
        Dim f = NeuesFenster()
        ' Sound starts switched on.
        Assert.True(f.MnuSound_an.Checked)
        f.MnuSound_aus.PerformClick()
        Assert.False(f.MnuSound_an.Checked)
        Assert.True(f.MnuSound_aus.Checked)
        f.MnuSound_an.PerformClick()
        Assert.True(f.MnuSound_an.Checked)
    End Sub

    <Fact>
    Sub AllgemeineInformation()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Sub(d) CType(d, FrmAbout).CmdEnde.PerformClick())
        f.MnuInfo_Allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub SpielBeenden()
        Dim f = NeuesFenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes))
        f.CmdEnde.PerformClick()
        ' Closing a shown, non-modal form disposes it, so IsDisposed shows the Yes answer closed
        ' the game.
        Assert.True(f.IsDisposed)
    End Sub
End Class
