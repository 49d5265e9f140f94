Imports System.Linq
Imports quiz

Public Class Test005
    ' The quiz keeps its best list on "<first letter of the start path>:\klausspiele\quiz.bst".
    Private ReadOnly strBst As String = Left(Application.StartupPath, 1) & ":\klausspiele\quiz.bst"

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' A fresh main window as at program start, with the given best list (none: the default one).
    ' The modules hold the controls of the forms and the counters, so they start empty, too.
    Private Function Fenster(Optional bst As String = Nothing) As quiz.Form1
        If bst Is Nothing Then File.Delete(strBst) Else File.WriteAllText(strBst, bst.Replace(" ", vbCrLf) & vbCrLf)
        Antworten.Clear() : Auswahl.Clear() : NameSpieler.Clear() : BesteWerte.Clear()
        intAnzahlFragen = 0 : intAllePunkte = 0 : booNurAnsehen = True
        quiz.My.MyProject.Forms.Form1 = Nothing : quiz.My.MyProject.Forms.FrmBeste = Nothing
        Dim f = quiz.My.MyProject.Forms.Form1
        f.Show()
        f.MnuSound_Aus.PerformClick()
        Return f
    End Function

    ' Asks a question and presses the right answer (or a wrong one).
    Private Sub Frage(f As quiz.Form1, richtig As Boolean)
        f.CmdFrage.PerformClick()
        Dim r = CInt(f.TxtA5.Text)
        Dim knoepfe = {f.CmdA1, f.CmdA2, f.CmdA3, f.CmdA4}
        knoepfe(If(richtig, r, r Mod 4 + 1) - 1).PerformClick()
    End Sub

    Private Function Eintragen(name As String) As Action(Of Form)
        Return Sub(d)
                   Dim b = CType(d, FrmBeste)
                   b.TxtSpieler0.Text = name
                   b.CmdOK.PerformClick()
               End Sub
    End Function

    <Fact>
    Sub StartLiestFragenUndBesteListe()
        Dim f = Fenster()
        Assert.Equal(File.ReadAllLines("fragen.qui").Length, f.LstAlleFragen.Items.Count)
        Assert.Equal({"Lena", "Zenvobex", "Sophie", "Jonas", "Mia"}, quiz.My.MyProject.Forms.FrmBeste.LstName.Items.Cast(Of String)())
        Assert.NotNull(f.PictureBox1.Image)
    End Sub

    ' The catalogue is opened for reading only, so one that may only be read (here: one
    ' that another reader shares for reading only) is read.
    <Fact>
    Sub SchreibgeschuetzterKatalogWirdGelesen()
        Using leser As New FileStream("fragen.qui", FileMode.Open, FileAccess.Read, FileShare.Read)
            Dialoge.Antworte()
            Assert.Equal(File.ReadAllLines("fragen.qui").Length, Fenster().LstAlleFragen.Items.Count)
        End Using
    End Sub

    <Fact>
    Sub FrageStellenZeigtEineZeileDesKatalogs()
        Dim f = Fenster()
        f.CmdFrage.PerformClick()
        Assert.Contains(String.Join(";", f.TxtA0.Text, f.TxtA1.Text, f.TxtA2.Text, f.TxtA3.Text, f.TxtA4.Text, f.TxtA5.Text), File.ReadAllLines("fragen.qui"))
        Assert.Equal("1", f.LblNr.Text)
        f.CmdA1.PerformClick()
        f.MnuSpiel_Frage.PerformClick()
        Assert.Equal("2", f.LblNr.Text)
    End Sub

    <Fact>
    Sub AusblendenHoechstensZweiFalscheAntworten()
        Dim f = Fenster()
        f.CmdFrage.PerformClick()
        f.CmdAusblenden.PerformClick()
        f.CmdAusblenden.PerformClick()
        Dim knoepfe = {f.CmdA1, f.CmdA2, f.CmdA3, f.CmdA4}
        Assert.Equal(2, knoepfe.Count(Function(k) Not k.Enabled))
        Assert.True(knoepfe(CInt(f.TxtA5.Text) - 1).Enabled)
        Assert.False(f.CmdAusblenden.Enabled)
        knoepfe(CInt(f.TxtA5.Text) - 1).PerformClick()
        Assert.Equal("10", f.LblPunkte.Text)
    End Sub

    <Fact>
    Sub AntwortRichtigGruenFalschRot()
        Dim f = Fenster()
        Frage(f, False)
        Dim r = CInt(f.TxtA5.Text)
        Dim felder = {f.TxtA1, f.TxtA2, f.TxtA3, f.TxtA4}
        Assert.Equal(Color.LightGreen, felder(r - 1).BackColor)
        Assert.Equal(Color.Red, felder(r Mod 4).BackColor)
        Assert.Equal("0", f.LblPunkte.Text)
        Frage(f, True)
        Assert.Equal("40", f.LblPunkte.Text)
    End Sub

    <Fact>
    Sub NachZwanzigFragenEintragInDieBesteListe()
        Dim f = Fenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Eintragen("Tester"))
        For n = 1 To 20 : Frage(f, True) : Next
        Dim zeilen = File.ReadAllLines(strBst)
        Assert.Equal({"Tester", "Lena"}, zeilen.Take(2))
        Assert.Equal("800", zeilen(5))
        Assert.Equal("&Neues Spiel", f.CmdFrage.Text)
    End Sub

    <Fact>
    Sub NeuesSpielNachSpielende()
        Dim f = Fenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))   ' 80 points: no place in the list
        For n = 1 To 20 : Frage(f, n <= 2) : Next
        Assert.Equal("80", f.LblPunkte.Text)
        f.CmdFrage.PerformClick()
        Assert.Equal("0", f.LblPunkte.Text)
        Assert.Equal("1", f.LblNr.Text)
    End Sub

    <Fact>
    Sub MenueFrageNurZwischenDenFragen()
        Dim f = Fenster()
        f.CmdFrage.PerformClick()
        Assert.False(f.MnuSpiel_Frage.Enabled)
        f.CmdA1.PerformClick()
        Assert.True(f.MnuSpiel_Frage.Enabled)
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        For n = 2 To 20 : Frage(f, False) : Next
        Assert.False(f.MnuSpiel_Frage.Enabled)
    End Sub

    ' The fifth game, which leaves fewer than 20 questions, comes to its end; a sixth
    ' game from the menu does not start.
    <Fact>
    Sub KatalogReichtFuerFuenfSpiele()
        Dim f = Fenster()
        For s = 1 To 5
            Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))   ' 0 points: no place in the list
            For n = 1 To 20 : Frage(f, False) : Next
            Assert.StartsWith("Das Spiel ist beendet", f.LblInfo.Text)
        Next
        Assert.False(f.CmdFrage.Enabled)
        f.MnuSpiel_Neu.PerformClick()
        For n = 1 To 6 : Frage(f, False) : Next
        Assert.Equal("20", f.LblNr.Text)
    End Sub

    <Fact>
    Sub BesteListeNurAnsehen()
        Dim f = Fenster()
        Dim name As String = "", loeschen As Boolean = True, aendern As Boolean = True
        Dialoge.Antworte(Sub(d)
                             Dim b = CType(d, FrmBeste)
                             name = b.TxtSpieler0.Text : loeschen = b.CmdLoeschen.Enabled : aendern = b.TxtSpieler0.Enabled
                             b.CmdOK.PerformClick()
                         End Sub)
        f.MnuInfo_Beste.PerformClick()
        Assert.Equal("Lena", name)
        Assert.False(loeschen)
        Assert.False(aendern)
    End Sub

    ' A best list cut short after the names: the list shows them, with empty places below.
    <Fact>
    Sub KurzeBesteListeHatLeerePlaetze()
        Dim f = Fenster("A B C")
        Dim gesehen As String = ""
        Dialoge.Antworte(Sub(d)
                             Dim b = CType(d, FrmBeste)
                             gesehen = b.TxtSpieler0.Text & "|" & b.TxtSpieler4.Text & "|" & b.Lbl4.Text
                             b.CmdOK.PerformClick()
                         End Sub)
        f.MnuInfo_Beste.PerformClick()
        Assert.Equal("A|Spieler|0", gesehen)
    End Sub

    <Fact>
    Sub BesteListeZuruecksetzen()
        Dim f = Fenster("A B C D E 900 800 700 600 500")
        ' Nach dem Spiel: Eintrag ja, im Eintragsfenster "Alle Einträge löschen", Rückfrage ja.
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes),
                         Sub(d) d.BeginInvoke(Sub() CType(d, FrmBeste).CmdLoeschen.PerformClick()),
                         Dialoge.Mit(DialogResult.Yes))
        For n = 1 To 20 : Frage(f, True) : Next
        Assert.Equal({"Lena", "Zenvobex", "Sophie", "Jonas", "Mia", "640", "500", "400", "320", "280"}, File.ReadAllLines(strBst))
    End Sub

    <Fact>
    Sub SoundAnUndAus()
        Dim f = Fenster()   ' schaltet den Ton über MnuSound_Aus aus
        Assert.False(f.MnuSound_An.Checked)
        Assert.True(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()
        Assert.True(f.MnuSound_An.Checked)
        Assert.False(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()   ' Ton ist schon an: bleibt an
        Assert.True(f.MnuSound_An.Checked)
    End Sub

    <Fact>
    Sub UeberDasSpiel()
        Dim f = Fenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.MnuInfo_Allgemein.PerformClick()
        Assert.StartsWith("Allgemeine Informationen:", Dialoge.Gesehen.Last())
    End Sub

    <Fact>
    Sub SpielanleitungOeffnen()
        ' Mono here cannot hand a document to the desktop: it tries to run the file it found, and
        ' the code shows that error in a MessageBox without caption.
        Dim f = Fenster()
        Dim text = ""
        Dialoge.Gesehen.Clear()
        Dialoge.Antworte(Sub(m)
                             text = Dialoge.MeldungsText(m)
                             Dialoge.Mit(DialogResult.OK)(m)
                         End Sub)
        f.MnuInfo_Anleitung.PerformClick()
        Assert.Equal(": OK", Dialoge.Gesehen.Single())
        Assert.Equal("Access denied", text)
    End Sub

    <Fact>
    Sub BeendenFragtErst()
        Dim f = Fenster()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.No), Dialoge.Mit(DialogResult.Yes))
        f.CmdEnde.PerformClick()
        Assert.False(f.IsDisposed)
        f.MnuSpiel_Ende.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' The fifth place's score is taken again after a save, not only when the list is read.
    <Fact>
    Sub SchwelleFolgtDerGespeichertenListe()
        Dim f = Fenster()   ' 640 500 400 320 280
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes), Eintragen("Tester"),
                         Sub(d) Dialoge.Mit(If(d.Text = "Eintrag möglich", DialogResult.No, DialogResult.OK))(d))
        For n = 1 To 20 : Frage(f, True) : Next   ' 800: the fifth place is now 320
        ' 300 points: below the fifth place. Pressing "No" keeps the list if a place is offered anyway.
        f.CmdFrage.PerformClick()
        f.CmdAusblenden.PerformClick()
        CType(f.Controls.Find("CmdA" & f.TxtA5.Text, True)(0), Button).PerformClick()
        For n = 2 To 20 : Frage(f, n <= 8) : Next
        Assert.Equal("300", f.LblPunkte.Text)
        Assert.StartsWith("Eintrag nicht möglich:", Dialoge.Gesehen.Last())
    End Sub
End Class
