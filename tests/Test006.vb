Imports System.Linq
Imports System.Reflection
Imports diamantensuche

Public Class Test006
    Private ReadOnly Spielstand As String = Path.Combine(Path.GetTempPath(), "p006_test.dia")

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        File.Delete(Spielstand)
    End Sub

    ' Frischer Programmstart mit der Standard-Bestenliste.
    Private Function Start() As Form1
        diamantensuche.My.MyProject.Forms.Form1 = Nothing
        NameSpieler.Clear() : BesteWerte.Clear()
        booNurAnsehen = True : intSpeichernWiederholen = 0
        Dim f = diamantensuche.My.MyProject.Forms.Form1
        f.Show()
        ErzeugeNeueDateiBesteSpieler() : LeseDatenBesterSpieler()
        Return f
    End Function

    Private Function Beste() As FrmBeste
        Return diamantensuche.My.MyProject.Forms.FrmBeste
    End Function

    Private Function Dia() As FrmDiamanten
        Return diamantensuche.My.MyProject.Forms.FrmDiamanten
    End Function

    ' Ein Klick wie mit der Maus (PictureBox und Form haben keinen öffentlichen Weg).
    Private Sub Ereignis(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Sub Feld(f As Form1, i As Integer, Optional knopf As MouseButtons = MouseButtons.Left)
        Ereignis(f.Controls("PictureBox" & i), "OnMouseClick", New MouseEventArgs(knopf, 1, 1, 1, 0))
    End Sub

    Private Function Suche(diamant As Boolean) As Integer
        Return Enumerable.Range(0, 64).First(Function(i) booEinDiamant(i) = diamant AndAlso Not booGefunden(i) AndAlso Not booFehler(i))
    End Function

    Private Sub SpieleRundeZuEnde(f As Form1)
        For i = 0 To 63
            If booEinDiamant(i) Then Feld(f, i)
        Next
    End Sub

    Private Function Zahlen(f As Form1, von As Integer) As Integer
        Return Enumerable.Range(von, 32).Sum(Function(i) Val(f.Controls("L" & i).Text))
    End Function

    <Fact>
    Sub StartetRundeUndSpieltSieZuEnde()
        Dim f = Start()
        f.CmdOK.PerformClick()
        Assert.Equal("1", f.LblRu.Text)
        Assert.Equal("16", f.LblDi.Text)
        Assert.False(f.CmdOK.Enabled)
        Assert.Equal(20, Zahlen(f, 0))      ' die Ketten jeder Zeile ...
        Assert.Equal(20, Zahlen(f, 32))     ' ... und jeder Spalte zählen alle Diamanten
        SpieleRundeZuEnde(f)
        Assert.Equal("0", f.LblDi.Text)
        Assert.Equal("2400", f.LblPu.Text)
        Feld(f, Array.IndexOf(booEinDiamant, False))    ' nach dem Gewinn zählt kein Klick mehr
        Assert.Equal("2400", f.LblPu.Text)
        Assert.Equal("0", f.LblDi.Text)
        Assert.True(f.CmdOK.Enabled And f.MnuSpiel_Weiter.Enabled And f.MnuSpiel_Save.Enabled)
        f.MnuSpiel_Weiter.PerformClick()
        Assert.Equal("2", f.LblRu.Text)
    End Sub

    <Fact>
    Sub ZehnFehlversucheVerlierenDieRundeUndSieWirdWiederholt()
        Dim f = Start()
        f.CmdOK.PerformClick()
        Dim diamanten = booEinDiamant.ToArray()
        For n = 1 To 10
            Feld(f, Suche(False))
        Next
        Assert.Equal("Wiederholen", f.CmdOK.Text)
        Assert.Equal("Spiel wiederholen", f.MnuSpiel_Weiter.Text)
        f.CmdOK.PerformClick()
        Assert.Equal(diamanten, booEinDiamant)
        Assert.Equal("16", f.LblDi.Text)
        Assert.Equal("1", f.LblRu.Text)
    End Sub

    <Fact>
    Sub NeuesSpielFragtUndSetztDiePunkteZurueck()
        Dim f = Start()
        f.CmdOK.PerformClick()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes))
        f.CmdNeu.PerformClick()
        Assert.Equal("0", f.LblPu.Text)
        Assert.Equal("1", f.LblRu.Text)
        Assert.StartsWith("Neues Spiel beginnen", Dialoge.Gesehen.Last())
        f.MnuSpiel_Neu.PerformClick()
        Assert.Equal("2", f.LblRu.Text)
    End Sub

    <Fact>
    Sub LinksklickDecktEinFeldAuf()
        Dim f = Start()
        f.CmdOK.PerformClick()
        Dim i = Suche(True)
        Feld(f, i)
        Assert.Equal("Einen Diamanten gefunden.", f.LblInfo.Text)
        Assert.Same(Dia().PictureBox1.Image, CType(f.Controls("PictureBox" & i), PictureBox).Image)
        Assert.Equal("15", f.LblDi.Text)
        i = Suche(False)
        Feld(f, i)
        Assert.Equal("Das ist der 1'te Fehlversuch.", f.LblInfo.Text)
        Assert.Same(Dia().PictureBox5.Image, CType(f.Controls("PictureBox" & i), PictureBox).Image)
    End Sub

    <Fact>
    Sub RechtsklickSperrtUndEntsperrt()
        Dim f = Start()
        f.CmdOK.PerformClick()
        Dim i = Suche(True)
        Feld(f, i, MouseButtons.Right)
        Assert.Same(Dia().PictureBox4.Image, CType(f.Controls("PictureBox" & i), PictureBox).Image)
        Feld(f, i)
        Assert.Equal("Das gewählte Feld ist blockiert.", f.LblInfo.Text)
        Assert.Equal("16", f.LblDi.Text)
        Feld(f, i, MouseButtons.Right)
        Assert.Equal("Eine Sperrung wurde aufgehoben.", f.LblInfo.Text)
        Assert.Same(Dia().PictureBox3.Image, CType(f.Controls("PictureBox" & i), PictureBox).Image)
    End Sub

    <Fact>
    Sub VierDiamantenAlsStarthilfe()
        Dim f = Start()
        f.CmdOK.PerformClick()
        Assert.Equal("16", f.LblDi.Text)
        f.CheckBox1.Checked = False
        f.MnuSpiel_Neu.PerformClick()
        Assert.Equal("20", f.LblDi.Text)
    End Sub

    <Fact>
    Sub SpeichertDenSpielstand()
        Dim f = Start()
        f.CmdOK.PerformClick()
        SpieleRundeZuEnde(f)
        Dialoge.Antworte(Dialoge.Datei(Spielstand))
        f.MnuSpiel_Save.PerformClick()
        Assert.Equal({"diamanten", "2400", "1"}, File.ReadAllLines(Spielstand))
        Assert.True(f.PicSave.Visible)
    End Sub

    <Fact>
    Sub SpeichertErneutImBekanntenPfad()
        Dim f = Start()
        f.CmdOK.PerformClick()
        SpieleRundeZuEnde(f)
        Dialoge.Antworte(Dialoge.Datei(Spielstand))
        f.MnuSpiel_Save.PerformClick()
        f.CmdOK.PerformClick()
        SpieleRundeZuEnde(f)
        Klick(f.PicSave)
        Assert.Equal({"diamanten", "2500", "2"}, File.ReadAllLines(Spielstand))
    End Sub

    <Fact>
    Sub LaedtDenSpielstandNachRueckfrage()
        File.WriteAllLines(Spielstand, {"diamanten", "999", "7"})
        Dim f = Start()
        f.CmdOK.PerformClick()
        SpieleRundeZuEnde(f)
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Dialoge.Datei(Spielstand))
        f.MnuSpiel_open.PerformClick()
        Assert.StartsWith("Spielstand laden", Dialoge.Gesehen(Dialoge.Gesehen.Count - 2))
        Assert.Equal("999", f.LblPu.Text)
        Assert.Equal("7", f.LblRu.Text)
        f.MnuSpiel_Weiter.PerformClick()
        Assert.Equal("8", f.LblRu.Text)
    End Sub

    <Fact>
    Sub TraegtDenErstenBestenSpielerEin()
        Dim f = Start()
        f.CmdOK.PerformClick()
        SpieleRundeZuEnde(f)
        Assert.True(f.PicBest.Visible)
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Sub(d)
                                                            Beste().TxtSpieler0.Text = "Ada"
                                                            Beste().CmdOK.PerformClick()
                                                        End Sub)
        Klick(f.PicBest)
        Assert.Equal({"Ada", "Mia", "Zenvobex", "Lea", "Jonas"}, File.ReadAllLines(strDateiBeste).Take(5))
        Assert.Equal("2400", File.ReadAllLines(strDateiBeste)(5))
        Assert.Equal(CInt(File.ReadAllLines(strDateiBeste)(9)), intKleinsterWert)   ' der neue 5. Platz
    End Sub

    <Fact>
    Sub ZeigtDieBestenlisteNurAn()
        Dim f = Start()
        Dim gesehen = ""
        Dialoge.Antworte(Sub(d)
                             gesehen = Beste().TxtSpieler0.Text & Beste().CmdLoeschen.Enabled
                             Dialoge.Mit(DialogResult.OK)(d)
                         End Sub)
        f.MnuInfo_Beste.PerformClick()
        Assert.Equal("MiaFalse", gesehen)
        ' ein zweites Ansehen schreibt die Datei nicht neu
        File.SetLastWriteTime(strDateiBeste, New Date(2000, 1, 1))
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.MnuInfo_Beste.PerformClick()
        Assert.Equal(New Date(2000, 1, 1), File.GetLastWriteTime(strDateiBeste))
    End Sub

    <Fact>
    Sub LoeschtDieBestenliste()
        Dim f = Start()
        File.WriteAllLines(strDateiBeste, {"A", "B", "C", "D", "E", "900", "800", "700", "600", "500"})
        LeseDatenBesterSpieler()
        f.CmdOK.PerformClick()
        SpieleRundeZuEnde(f)
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Sub(d) d.BeginInvoke(Sub() Beste().CmdLoeschen.PerformClick()), Dialoge.Mit(DialogResult.Yes))
        Klick(f.PicBest)
        Assert.Equal("Mia", File.ReadAllLines(strDateiBeste)(0))
        Assert.Equal("Mia", Beste().LstName.Items(0))
    End Sub

    <Fact>
    Sub SchaltetDenTonAusUndAn()
        Dim f = Start()
        f.MnuSound_Aus.PerformClick()
        Assert.False(f.MnuSound_An.Checked)
        Assert.True(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()
        Assert.True(f.MnuSound_An.Checked)
    End Sub

    <Fact>
    Sub OeffnetDieAnleitungMitMenueUndF1()
        Dim f = Start()
        Assert.True(File.Exists("diamantensuche_2026.xps"))
        Dialoge.Gesehen.Clear()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.MnuInfo_Anleitung.PerformClick()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        Ereignis(f, "OnKeyDown", New KeyEventArgs(Keys.F1))
        ' Mono kann hier kein Dokument an den Desktop geben: der Fehlerweg des Codes zeigt eine Meldung
        Assert.Equal(2, Dialoge.Gesehen.Where(Function(g) g.StartsWith("Diamantensuche")).Count())
    End Sub

    <Fact>
    Sub ZeigtAllgemeineInformation()
        Dim f = Start()
        Dialoge.Antworte(Sub(d) CType(d, FrmAbout).CmdEnde.PerformClick())
        f.MnuInfo_Allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Information", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub BeendetNachRueckfrage()
        Dim f = Start()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No))
        f.CmdEnde.PerformClick()
        Assert.True(f.Visible)
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes))
        f.MnuSpiel_beenden.PerformClick()
        Assert.False(f.Visible)
    End Sub
End Class
