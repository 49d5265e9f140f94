Imports System.Linq
Imports System.Reflection
Imports buchstaben

Public Class Test011
    ' The best list lives where the program puts it: <drive of the start folder>:\klausspiele.
    Private ReadOnly strBeste As String = Left(Application.StartupPath, 1) & ":\klausspiele\buchstaben.bst"

    Public Sub New()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ' Every test starts as the program does: fresh forms, the module state of a fresh start,
    ' and the best list as given (Nothing = the program writes its default list).
    Private Function NeuesSpiel(Optional besteListe As String() = Nothing) As Form1
        ModBuchstaben.AlleBuchstaben.Clear()
        ModBuchstaben.AlleEingabeFelder.Clear()
        ModBuchstaben.intSpielRunde = 0
        ModBesteSpieler.NameSpieler.Clear()
        ModBesteSpieler.BesteWerte.Clear()
        ModBesteSpieler.booNurAnsehen = True
        buchstaben.My.MyProject.Forms.Form1 = Nothing
        buchstaben.My.MyProject.Forms.FrmBeste = Nothing
        File.Delete(strBeste)
        If besteListe IsNot Nothing Then File.WriteAllLines(strBeste, besteListe)
        Dim f = buchstaben.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    Private Function Feld(f As Form1, n As Integer) As TextBox
        Return CType(f.GroupBox2.Controls("TextBox" & n), TextBox)
    End Function

    ' One term: CmdBuch1 places all but `getippt` letters, the rest is typed (right or as X), then CmdOK.
    Private Sub Runde(f As Form1, Optional getippt As Integer = 99, Optional richtig As Boolean = True)
        f.CmdBegriff.PerformClick()
        Dim wort = f.TxtBegriff.Text
        For i = getippt + 1 To wort.Length
            f.CmdBuch1.PerformClick()
        Next
        f.CmdEingabe.PerformClick()
        For i = 0 To wort.Length - 1
            If Feld(f, i).Text = "" Then Feld(f, i).Text = If(richtig, wort(i), "X"c)
        Next
        f.CmdOK.PerformClick()
    End Sub

    Private Sub Spiel(f As Form1, ParamArray antworten() As Action(Of Form))
        Dialoge.Antworte(antworten)
        For r = 1 To 20
            Runde(f)
        Next
    End Sub

    Private Function Eintragen(name As String) As Action(Of Form)
        Return Sub(d)
                   Dim b = CType(d, FrmBeste)
                   b.TxtSpieler0.Text = name
                   b.CmdOk.PerformClick()
               End Sub
    End Function

    <Fact>
    Sub BegriffAnzeigenZeigtDieBuchstabenSortiert()
        Dim f = NeuesSpiel()
        f.CmdBegriff.PerformClick()
        Dim wort = f.TxtBegriff.Text
        Assert.Contains(wort, File.ReadAllLines("begriffe_1.beg"))
        Assert.Equal("1", f.LblBe.Text)
        Assert.Equal("Der gesucht Begriff hat " & wort.Length & " Buchstaben.", f.LblInfo.Text)
        Dim gezeigt = String.Concat(Enumerable.Range(0, 15).Select(Function(i) f.GroupBox1.Controls("Lbl" & i).Text))
        Assert.Equal(String.Concat(wort.OrderBy(Function(c) c)), gezeigt)
    End Sub

    <Fact>
    Sub GezeigterBegriffKommtImSpielNichtWieder()
        Dim f = NeuesSpiel()
        f.CmdBegriff.PerformClick()
        Assert.Equal(File.ReadAllLines("begriffe_1.beg").Length - 1, f.LstAlle.Items.Count)
        Assert.DoesNotContain(f.TxtBegriff.Text, f.LstAlle.Items.Cast(Of String)())
    End Sub

    <Fact>
    Sub KatalogOeffnenLiestDieGewaehlteDatei()
        Dim f = NeuesSpiel()
        Dim katalog = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "test011.beg")
        File.WriteAllLines(katalog, {"APFEL", "BIRNE"})
        Dialoge.Antworte(Dialoge.Datei(katalog), Dialoge.Mit(DialogResult.OK))   ' then the code's "Daten lesen aus Pfad" note
        f.MnuSpiel_Katalog.PerformClick()
        Assert.Equal({"APFEL", "BIRNE"}, f.LstAlle.Items.Cast(Of String)().ToArray())
    End Sub

    ' Both catalogues are opened for reading only, so a file that may only be read (here one
    ' that a reader holds open for reading only) is loaded for the round and from the menu.
    <Fact>
    Sub KatalogeDieNurGelesenWerdenDuerfen()
        Dim f = NeuesSpiel()
        Using leser As New FileStream("begriffe_1.beg", FileMode.Open, FileAccess.Read, FileShare.Read)
            f.CmdBegriff.PerformClick()
        End Using
        Assert.Contains(f.TxtBegriff.Text, File.ReadAllLines("begriffe_1.beg"))
        f = NeuesSpiel()
        Dim katalog = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "test011.beg")
        File.WriteAllLines(katalog, {"APFEL"})
        ' The last OK would answer a read error, so the test ends either way.
        Dialoge.Antworte(Dialoge.Datei(katalog), Dialoge.Mit(DialogResult.OK), Dialoge.Mit(DialogResult.OK))
        Using leser As New FileStream(katalog, FileMode.Open, FileAccess.Read, FileShare.Read)
            f.MnuSpiel_Katalog.PerformClick()
        End Using
        Assert.Equal({"APFEL"}, f.LstAlle.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Sub DreiBuchstabenWerdenEinsortiert()
        Dim f = NeuesSpiel()
        f.CmdBegriff.PerformClick()
        Dim wort = f.TxtBegriff.Text
        f.CmdBuch3.PerformClick()
        Dim gesetzt = Enumerable.Range(0, wort.Length).Where(Function(i) Feld(f, i).Text <> "").ToList()
        Assert.Equal(3, gesetzt.Count)
        Assert.All(gesetzt, Sub(i) Assert.Equal(wort(i).ToString(), Feld(f, i).Text))
        Assert.Equal(wort.Length - 3, f.LstBuch.Items.Count)
    End Sub

    ' The three-letter button stops when no letter is left.
    <Fact>
    Sub DreiBuchstabenBeiEinemKurzenBegriff()
        Dim f = NeuesSpiel()
        f.LstAlle.Items.Add("JA")
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))      ' "Alle Buchstaben wurden über Schaltflächen eingesetzt."
        f.CmdBegriff.PerformClick()
        f.CmdBuch3.PerformClick()
        f.CmdBuch3.PerformClick()
        Assert.Equal("JA", Feld(f, 0).Text & Feld(f, 1).Text)
        Assert.Empty(f.LstBuch.Items)
    End Sub

    <Fact>
    Sub EingabeMachtGrossbuchstabenUndSpringtWeiter()
        Dim f = NeuesSpiel()
        f.CmdBegriff.PerformClick()
        f.CmdEingabe.PerformClick()
        Assert.Equal("Gib die fehlenden Buchstaben ein.", f.LblInfo.Text)
        Assert.Equal(Color.Yellow, f.TextBox0.BackColor)
        Dim taste As New KeyPressEventArgs("a"c)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TextBox0, {taste})
        Assert.Equal("A"c, taste.KeyChar)
        Assert.Same(f.TextBox1, f.ActiveControl)
    End Sub

    <Fact>
    Sub RichtigerBegriffBringtPunkteUndBonus()
        Dim f = NeuesSpiel()
        Runde(f)
        Dim n = f.TxtBegriff.Text.Length
        Assert.Equal(f.TxtBegriff.Text & " ist der gesuchte Begriff.", f.LblInfo.Text)
        Assert.Equal((n * 10).ToString(), f.LblRu.Text)
        Assert.Equal("100", f.LblBo.Text)
        Assert.Equal((n * 10 + 100).ToString(), f.LblPu.Text)
    End Sub

    ' booNurAnsehen starts True; the entry clears it, so the first entry after the start is saved.
    <Fact>
    Sub NachDemZwanzigstenBegriffWirdDerEintragGespeichert()
        Dim f = NeuesSpiel()
        Spiel(f, Dialoge.Mit(DialogResult.Yes), Eintragen("Tester"))
        Dim zeilen = File.ReadAllLines(strBeste)
        Assert.Equal("Tester", zeilen(0))
        Assert.Equal(f.LblPu.Text, zeilen(5))
    End Sub

    <Fact>
    Sub BesteListeAnsehen()
        Dim f = NeuesSpiel()
        Dim gesehen As String = ""
        Dialoge.Antworte(Sub(d)
                             Dim b = CType(d, FrmBeste)
                             gesehen = b.TxtSpieler0.Text & " " & b.Lbl0.Text & " " & b.TxtSpieler0.Enabled & " " & b.CmdLoeschen.Enabled
                             b.CmdOk.PerformClick()
                         End Sub)
        f.MnuInfo_Beste.PerformClick()
        Assert.Equal("Mira 900 False False", gesehen)
    End Sub

    ' A list file of fewer than six lines gets empty places, so the lists can be read.
    <Fact>
    Sub KurzeBesteListeHatLeerePlaetze()
        Dim f = NeuesSpiel({"A", "B", "C"})
        Dim gesehen As String = ""
        Dialoge.Antworte(Sub(d)
                             Dim b = CType(d, FrmBeste)
                             gesehen = b.TxtSpieler0.Text & "|" & b.TxtSpieler4.Text & "|" & b.Lbl4.Text
                             b.CmdOk.PerformClick()
                         End Sub)
        f.MnuInfo_Beste.PerformClick()
        Assert.Equal("A|Spieler|0", gesehen)
    End Sub

    <Fact>
    Sub BesteListeZuruecksetzen()
        Dim f = NeuesSpiel({"A", "B", "C", "D", "E", "500", "400", "300", "200", "100"})
        Spiel(f, Dialoge.Mit(DialogResult.Yes),
              Sub(d) d.BeginInvoke(Sub() CType(d, FrmBeste).CmdLoeschen.PerformClick()),   ' outside the answering tick, so its question gets answered
              Dialoge.Mit(DialogResult.Yes))
        Assert.Equal({"Mira", "Bodo", "Lena", "Timo", "Nora", "900", "800", "700", "650", "600"}, File.ReadAllLines(strBeste))
    End Sub

    <Fact>
    Sub UeberDasSpiel()
        Dim f = NeuesSpiel()
        f.MnuInfo_Allgemeines.PerformClick()
        Dim about = buchstaben.My.MyProject.Forms.FrmAbout
        Assert.True(about.Visible)
        Assert.Equal("Allgemeine Information", about.Text)
        Assert.NotNull(about.PictureBox1.Image)
        about.Close()
    End Sub

    <Fact>
    Sub AnleitungOeffnetDasDokument()
        Dim f = NeuesSpiel()
        Dialoge.Gesehen.Clear()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.OK))
        f.MnuInfo_Anleitung.PerformClick()
        Assert.True(File.Exists("buchstaben_2026.xps"))
        ' Mono cannot hand a document to the desktop: the code's own error note is what shows.
        Assert.StartsWith("Buchstabensuppe", Dialoge.Gesehen.Single())
    End Sub

    <Fact>
    Sub SoundAusUndWiederAn()
        Dim f = NeuesSpiel()
        f.MnuSound_Aus.PerformClick()
        Assert.False(f.MnuSound_An.Checked)
        Assert.True(f.MnuSound_Aus.Checked)
        f.MnuSound_An.PerformClick()
        Assert.True(f.MnuSound_An.Checked)
        Assert.False(f.MnuSound_Aus.Checked)
    End Sub

    ' StarteNeuesSpiel resets intSpielRunde, so the second game counts from 1 again.
    <Fact>
    Sub NachZwanzigBegriffenBeginntEinNeuesSpiel()
        Dim f = NeuesSpiel()
        Spiel(f, Dialoge.Mit(DialogResult.No))
        f.CmdBegriff.PerformClick()
        Assert.Equal("1", f.LblBe.Text)
        Assert.Equal("0", f.LblPu.Text)
    End Sub

    <Fact>
    Sub BeendenSchliesstNachRueckfrage()
        Dim f = NeuesSpiel()
        Dialoge.Antworte(Dialoge.Mit(DialogResult.Yes))
        f.CmdBeenden.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' The fifth place's score is taken again after a save, not only when the list is read.
    <Fact>
    Sub NachEinemEintragGiltDerNeueFuenftePlatz()
        Dim f = NeuesSpiel()
        Spiel(f, Dialoge.Mit(DialogResult.Yes), Eintragen("Tester"))     ' list now ends with 650
        Dialoge.Gesehen.Clear()
        Dialoge.Antworte(Sub(d) Dialoge.Mit(If(Dialoge.Alle(d).Any(Function(c) c.Text.Replace("&", "") = "No"), DialogResult.No, DialogResult.OK))(d))
        ' 3 x 180 for eight typed letters, 16 wrong terms, 80 for six typed letters: 620
        For r = 1 To 20
            Runde(f, If(r <= 3, 8, 6), r <= 3 OrElse r = 20)
        Next
        Assert.Equal("620", f.LblPu.Text)
        Assert.StartsWith("Eintrag nicht möglich", Dialoge.Gesehen.Single())
    End Sub
End Class
